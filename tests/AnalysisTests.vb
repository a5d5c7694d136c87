''' <summary>
''' The analysis as the program runs it: a speech sample in Form1, Form1.Analysis(), and the figures
''' read back from the grids of Analysis_Form.
''' </summary>
<TestFixture>
Public Class AnalysisTests
    Private Shared ReadOnly Property Main() As PAL.Form1
        Get
            Return PAL.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Shared ReadOnly Property Analysis() As PAL.Analysis_Form
        Get
            Return PAL.My.MyProject.Forms.Analysis_Form
        End Get
    End Property

    ''' <summary>Puts the (utterance, target) pairs into Form1's speech sample and analyses it.</summary>
    Private Shared Sub Analyse(ByVal ParamArray pairs As String())
        Main.Show()
        Dim sample As DataTable = Main.IPAdefsDataSet.Tables("Speech_Sample")
        sample.Clear()
        For i As Integer = 0 To pairs.Length - 1 Step 2
            sample.Rows.Add(pairs(i), pairs(i + 1))
        Next
        Main.Analysis()
    End Sub

    <TearDown>
    Public Sub EmptyTheSample()
        Main.NewSample()
    End Sub

    ''' <summary>Column col of the first row of grid whose column 0 holds key.</summary>
    Private Shared Function Cell(ByVal grid As DataGridView, ByVal key As String, ByVal col As Integer) As String
        For Each row As DataGridViewRow In grid.Rows
            If Convert.ToString(row.Cells(0).Value) = key Then Return Convert.ToString(row.Cells(col).Value)
        Next
        Return Nothing
    End Function

    ''' <summary>Column col of word row of Form1's speech sample.</summary>
    Private Shared Function Word(ByVal row As Integer, ByVal col As Integer) As String
        Return Convert.ToString(Main.DataGridView1.Rows(row).Cells(col).Value)
    End Function

    <Test>
    Public Sub PhonemesAreCountedByPositionApartFromTheClustersTheyStandIn()
        Analyse("tat", "tat", "stɑp", "stɑp", "ba.ta", "ba.ta")
        Dim ipa As DataGridView = Analysis.IPA_DefsDataGridView
        ' t: initial in tat; medial in stɑp and ba.ta less the one in the initial cluster st;
        ' final in tat; 4 in all less that one.
        Assert.AreEqual({"1", "1", "1", "3"}, {Cell(ipa, "t", 3), Cell(ipa, "t", 4), Cell(ipa, "t", 5), Cell(ipa, "t", 6)})
        Assert.AreEqual("0", Cell(ipa, "s", 3))
        Assert.AreEqual("1", Cell(ipa, "p", 5))
        Assert.AreEqual({"1", "0"}, {Cell(Analysis.ClustersDataGridView, "st", 3), Cell(Analysis.ClustersDataGridView, "st", 4)})
        ' A final cluster is not counted again under its ending (ks) nor taken from its beginning (ŋk).
        ' A symbol longer than an utterance is not looked for at its end.
        Dim defs As DataTable = Analysis.IPAdefsDataSet.Tables("IPA Defs")
        Dim longer As DataRow = defs.NewRow()
        longer.ItemArray = defs.Rows(0).ItemArray
        longer("IPA") = "t͡ʃ"
        longer("ID") = 999
        defs.Rows.Add(longer)
        Try
            Analyse("θɪŋks", "θɪŋks", "ba", "ba", "ba.na", "ba.na")
            Assert.AreEqual({"0", "0", "1"}, {Cell(Analysis.ClustersDataGridView, "ks", 4), Cell(Analysis.ClustersDataGridView, "ŋk", 4), Cell(Analysis.ClustersDataGridView, "ŋks", 4)})
            Assert.AreEqual("0", Cell(ipa, "t͡ʃ", 5))
        Finally
            longer.Delete()
        End Try
    End Sub

    <Test>
    Public Sub SyllableBoundariesSyllableCountsShapesAndStatistics()
        Analyse("kata", "kata", "ɛkstɹə", "ɛkstɹə", "sɪŋəɹi", "sɪŋəɹi", "baɪti", "baɪti", "ba.na.na", "ba.na.na")
        ' Boundaries: ka.ta, ɛk.stɹə (listed onset kept whole), sɪŋ.ə.ɹi (ŋ begins no syllable),
        ' baɪ.ti (a diphthong stays in one syllable); a word with a boundary keeps it.
        Dim shapes() As String = {"CV.CV", "VC.CCCV", "CVC.V.CV", "CVV.CV", "CV.CV.CV"}
        Dim counts() As String = {"2", "2", "3", "2", "3"}
        For i As Integer = 0 To 4
            Assert.AreEqual(shapes(i), Word(i, 2), "CV's of word " & i)
            Assert.AreEqual(counts(i), Word(i, 3), "syllables of word " & i)
        Next
        Assert.AreEqual("kata", Word(0, 0), "the word list is given back as it was typed")
        ' The substitution list: one row per syllable, a diphthong one V in its shape.
        Assert.AreEqual({"CV", "CV", "I"}, {Cell(Analysis.Substitutions, "baɪ", 2), Cell(Analysis.Substitutions, "baɪ", 3), Cell(Analysis.Substitutions, "baɪ", 4)})
        Assert.AreEqual("F", Cell(Analysis.Substitutions, "ɹi", 4))
        ' 12 syllables: 8 CV (stɹə among them), 1 V, 1 VC, 1 CVC, 1 other (baɪ is CVV).
        Dim stats As DataGridView = Analysis.StatisticsDataGridView
        Assert.AreEqual({"8", "66.67%", "Predominant"}, {Cell(stats, "CV", 1), Cell(stats, "CV", 2), Cell(stats, "CV", 3)})
        Assert.AreEqual({"1", "8.33%", "Rare"}, {Cell(stats, "V", 1), Cell(stats, "V", 2), Cell(stats, "V", 3)})
        Assert.AreEqual({"12", "1", "1"}, {Cell(stats, "Total Syllables", 1), Cell(stats, "Other Syllable Shapes", 1), Cell(stats, "CVC", 1)})
        Assert.AreEqual({"3", "60.00%", "Frequent"}, {Cell(stats, "Two-Syllable Words", 1), Cell(stats, "Two-Syllable Words", 2), Cell(stats, "Two-Syllable Words", 3)})
        Assert.AreEqual({"5", "0", "Absent"}, {Cell(stats, "Multisyllabic Words", 1), Cell(stats, "Monosyllabic Words", 1), Cell(stats, "Monosyllabic Words", 3)})
        ' A phoneme whose onset cell is empty (DBNull) begins no syllable, whatever the row above holds.
        Dim ng As DataRow = Analysis.Definitions_EnglishDataSet.Tables("Phonemes").Select("IPA = 'ŋ'")(0)
        ng("Initial") = DBNull.Value
        Try
            Analyse("sɪŋəɹi", "sɪŋəɹi", "ə.gɛnst", "ə.gɛnst")
            Assert.AreEqual("CVC.V.CV", Word(0, 2))
            Assert.AreEqual({"0", "1"}, {Word(1, 7), Word(1, 9)}, "ə.gɛnst: its final CCC is not medial")
        Finally
            ng("Initial") = ""
        End Try
    End Sub

    <Test>
    Public Sub ReduplicationAndHarmony()
        Analyse("ba.ba", "ba.ba", "bi.ti", "bi.ti", "gɔg", "dɔg", "ba.ba.ba.ba", "ba.na.na.na")
        ' ba.ba: one reduplicated syllable, whose b and a are not counted again as harmony.
        Assert.AreEqual({"1", "0", "0"}, {Word(0, 13), Word(0, 11), Word(0, 12)})
        Assert.AreEqual({"0", "1"}, {Word(1, 11), Word(1, 12)}, "bi.ti: i and i")
        Assert.AreEqual("1", Word(2, 11), "gɔg: g and g")
        Assert.AreEqual({"6", "0", "0"}, {Word(3, 13), Word(3, 11), Word(3, 12)}, "6 pairs of like syllables, nothing left as harmony")
        Dim stats As DataGridView = Analysis.StatisticsDataGridView
        Assert.AreEqual({"7", "5", "4"}, {Cell(stats, "Reduplicated Syllables", 1), Cell(stats, "Harmonized Vowels", 1), Cell(stats, "Harmonized Consonants (Multisyllabic Words)", 1)})
        Assert.AreEqual({"1", "100.00%", "Predominant"}, {Cell(stats, "Harmonized Consonants (Monosyllabic Words)", 1), Cell(stats, "Harmonized Consonants (Monosyllabic Words)", 2), Cell(stats, "Harmonized Consonants (Monosyllabic Words)", 3)})
    End Sub

    <Test>
    Public Sub SubstitutionsDeletionsAndClusterReductionsReachTheirTables()
        Analyse("ba.na", "ba.na", "tat", "kat", "tɑp", "stɑp", "ka", "kat", "na", "ba.na")
        Dim ipa As DataGridView = Analysis.IPA_DefsDataGridView
        Assert.AreEqual("t", Cell(ipa, "k", 10), "k said as t word-initially")
        Assert.AreEqual("t", Cell(Analysis.ClustersDataGridView, "st", 5), "st said as t word-initially")
        Assert.AreEqual("DEL", Cell(ipa, "t", 12), "final t left out of ka")
        ' na for ba.na has one syllable fewer: its row goes to the deletion/epenthesis list, which
        ' compares the syllables the two words have in common, in order.
        Dim de As DataGridView = Analysis.DeletionEpenthesis_Substitutions
        Assert.AreEqual({"na", "ba", "I", "D"}, {Convert.ToString(de.Rows(0).Cells(0).Value), Convert.ToString(de.Rows(0).Cells(1).Value), Convert.ToString(de.Rows(0).Cells(4).Value), Convert.ToString(de.Rows(0).Cells(8).Value)})
        Assert.AreEqual({"", "na", "F"}, {Convert.ToString(de.Rows(1).Cells(0).Value), Convert.ToString(de.Rows(1).Cells(1).Value), Convert.ToString(de.Rows(1).Cells(4).Value)})
        Assert.AreEqual("n", Cell(ipa, "b", 10))
        ' kt for kat: an utterance without a vowel has no onset or coda to compare, so t is not deleted.
        Analyse("kt", "kat", "ba.na", "ba.na")
        Assert.AreEqual("", Cell(ipa, "t", 12))
    End Sub

    <Test>
    Public Sub ASecondAnalysisGivesTheFiguresOfItsOwnSample()
        Dim stats As DataGridView = Analysis.StatisticsDataGridView
        Analyse("stɑp", "stɑp", "ba.na", "ba.na")
        Dim first As String = String.Join("|", stats.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value & " " & r.Cells(2).Value & " " & r.Cells(3).Value))
        Assert.AreEqual({"1", "100.00%"}, {Cell(stats, "Initial CC", 1), Cell(stats, "Initial CC", 2)})
        Analyse("stɑp", "stɑp", "ba.na", "ba.na")
        Assert.AreEqual(first, String.Join("|", stats.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value & " " & r.Cells(2).Value & " " & r.Cells(3).Value)))
        Analyse("tɑp", "stɑp", "ba.na", "ba.na")
        Assert.AreEqual({"0", "0.00%", "Absent"}, {Cell(stats, "Initial CC", 1), Cell(stats, "Initial CC", 2), Cell(stats, "Initial CC", 3)})
    End Sub

    <Test>
    Public Sub AWordWithoutItsUtteranceInTheTableIsLeftOut()
        Analyse("mi", "mi", Nothing, "hæt", "ba.ti", "ba.ti")
        Dim ipa As DataGridView = Analysis.IPA_DefsDataGridView
        Assert.AreEqual({"1", "1", "0"}, {Cell(ipa, "m", 3), Cell(ipa, "b", 3), Cell(ipa, "h", 3)})
    End Sub
End Class
