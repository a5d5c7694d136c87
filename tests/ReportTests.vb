''' <summary>
''' The report (Form3) after an analysis of one sample through Form1.Analysis(): each panel and
''' word list as its button shows it.
''' </summary>
<TestFixture>
Public Class ReportTests
    ''' <summary>
    ''' Set once in Analyse and shared by every test; because tests change which control is in front
    ''' and which check boxes are ticked, each test first clicks its own button and restores any box
    ''' it unticks.
    ''' </summary>
    Private Report As PAL.Form3

    <OneTimeSetUp>
    Public Sub Analyse()
        ' The default instances are used so that Report (read below) and Reset reach the same
        ' forms that Analysis works on.
        Dim main As PAL.Form1 = PAL.My.MyProject.Forms.Form1
        main.Show()
        ' Analysis then sees only the seven rows added here, so later counts of 8 grid lines are
        ' one header plus seven words.
        main.NewSample()
        Dim sample As DataTable = main.IPAdefsDataSet.Tables("Speech_Sample")
        ' Each pair is utterance then target; tɪk/stɪk, gɔg/dɔg and ba.ba/bɒ.təl are the pairs
        ' that differ and yield the substitutions asserted later.
        For Each word As String() In New String()() {New String() {"kæt", "kæt"}, New String() {"tɪk", "stɪk"}, _
                New String() {"spun", "spun"}, New String() {"ba.ba", "bɒ.təl"}, New String() {"gɔg", "dɔg"}, _
                New String() {"fɪʃ", "fɪʃ"}, New String() {"nɛst", "nɛst"}}
            ' DataRowCollection.Add fills columns in order, so utterance and target must be the
            ' table's first two columns.
            sample.Rows.Add(word(0), word(1))
        Next
        ' The SpeechSample test expects this comment at the end of the first grid row.
        sample.Rows(0)("Comments") = "cat"
        ' A "." in the sample: Control_Center shows a message box when no boundary is defined.
        main.Analysis()
        ' Read after Analysis, so the tests see the report built from this sample.
        Report = PAL.My.MyProject.Forms.Form3
    End Sub

    <OneTimeTearDown>
    Public Sub Reset()
        ' Calls NewSample again on the shared Form1, so the analysed sample is not left for later
        ' fixtures.
        PAL.My.MyProject.Forms.Form1.NewSample()
    End Sub

    ''' <summary>Clicks a report button; the control it shows must be in front.</summary>
    Private Sub Click(ByVal button As Button, ByVal shown As Control)
        button.PerformClick()
        ' Child index 0 is the front of the z-order; the button's text names the failing button in
        ' the message.
        Assert.AreEqual(0, Report.Controls.GetChildIndex(shown), button.Text)
    End Sub

    ''' <summary>A panel's table, one line per row of Labels, cells joined by "|".</summary>
    Private Function Lines(ByVal panel As Panel) As List(Of String)
        Dim rows As New SortedDictionary(Of Integer, String)
        For Each cell As Control In panel.Controls
            If rows.ContainsKey(cell.Top) Then rows(cell.Top) &= "|" & cell.Text Else rows(cell.Top) = cell.Text
        Next
        Return New List(Of String)(rows.Values)
    End Function

    ''' <summary>The word list in DataGridView1: headers, then each row, cells joined by "|".</summary>
    Private Function ListLines() As List(Of String)
        Dim grid As DataGridView = Report.DataGridView1
        Dim all As New List(Of String)
        Dim headers As New List(Of String)
        For Each column As DataGridViewColumn In grid.Columns
            headers.Add(column.HeaderText)
        Next
        all.Add(String.Join("|", headers.ToArray()))
        For Each row As DataGridViewRow In grid.Rows
            ' The placeholder row for new entries is skipped, so the count is header plus data
            ' rows only.
            If Not row.IsNewRow Then
                Dim cells As New List(Of String)
                For Each cell As DataGridViewCell In row.Cells
                    ' Concatenating with "" turns a Nothing value into an empty string rather than
                    ' failing.
                    cells.Add(cell.Value & "")
                Next
                all.Add(String.Join("|", cells.ToArray()))
            End If
        Next
        Return all
    End Function

    <Test>
    Public Sub ConsonantRepertoireCountsEachConsonantByPosition()
        Click(Report.Button10, Report.ConsPanel)
        Dim table As List(Of String) = Lines(Report.ConsPanel)
        Assert.AreEqual("Consonant Repertoire", table(0))
        Assert.AreEqual("Consonant|Initial|Medial|Final|Total", table(1))
        ' t of "st" in nɛst counts in the cluster, not as a final t.
        CollectionAssert.IsSupersetOf(table, New String() {"b|1|1|0|2", "t|1|0|1|2", "ʃ|0|0|1|1", "m|0|0|0|0"})
        ' A consonant of another language is shown only when it occurs; vowels have their own panel.
        Assert.IsFalse(table.Exists(Function(line) line.StartsWith("ɬ|") Or line.StartsWith("ɪ|")))
    End Sub

    <Test>
    Public Sub VowelRepertoireCountsEachVowelByPosition()
        Click(Report.Button11, Report.VowelPanel)
        Dim table As List(Of String) = Lines(Report.VowelPanel)
        Assert.AreEqual("Vowel|Initial|Medial|Final|Total", table(1))
        CollectionAssert.IsSupersetOf(table, New String() {"ɪ|0|2|0|2", "a|0|1|1|2", "ɔ|0|1|0|1"})
        Assert.IsFalse(table.Exists(Function(line) line.StartsWith("b|")))
    End Sub

    <Test>
    Public Sub ClusterRepertoireListsTheClustersThatOccur()
        Click(Report.Button12, Report.ClusterPanel)
        CollectionAssert.AreEqual(New String() {"Cluster Repertoire", "Cluster|Word-initial|Word-final", "sp|1|0", "st|0|1"}, Lines(Report.ClusterPanel))
    End Sub

    <Test>
    Public Sub StatisticsTableHoldsEachStatisticsRow()
        Click(Report.Button13, Report.Panel20)
        Assert.AreSame(Report.Panel20, Report.TableLayoutPanel1.Parent)
        Assert.AreEqual(27, Report.TableLayoutPanel1.RowCount)
        Dim table As New List(Of String)
        ' The rows are read from StatisticsRows, not from the layout panel's cells.
        For Each row As String() In Report.StatisticsRows
            table.Add(String.Join("|", row))
        Next
        Assert.AreEqual("Class|Number|Frequency|Descriptive", table(0))
        ' "Number of Words|7" matches the seven rows added in Analyse.
        CollectionAssert.IsSupersetOf(table, New String() {"CVC|6|75.00%|Predominant", "Initial CC|1|50.00%|Frequent", "Reduplicated Syllables|1|100.00%|Predominant", "Number of Words|7|0.00%|Absent"})
    End Sub

    <Test>
    Public Sub PhonemeSubstitutionsListEachSubstitutedPhonemeByPosition()
        Click(Report.Button14, Report.PhonemeSub_Panel)
        ' An empty cell means no substitution at that position: dɔg→gɔg gives d as g initially,
        ' and bɒ.təl→ba.ba gives ɒ as a medially and l deleted finally.
        CollectionAssert.AreEqual(New String() {"Phoneme Substitutions", "Phoneme|Initial|Medial|Final", "d|g||", "l|||DEL", "ɒ||a|"}, Lines(Report.PhonemeSub_Panel))
    End Sub

    <Test>
    Public Sub ClusterSubstitutionsListEachSubstitutedCluster()
        Click(Report.Button15, Report.ClusterSub_Panel)
        ' stɪk→tɪk gives the initial cluster st produced as t.
        CollectionAssert.AreEqual(New String() {"Cluster Substitutions", "Cluster|Initial|Medial|Final", "st|t||"}, Lines(Report.ClusterSub_Panel))
    End Sub

    <Test>
    Public Sub SpeechSampleShowsTheColumnsItsCheckBoxesChoose()
        Click(Report.Button16, Report.DataGridView1)
        Assert.AreEqual("Utterance|Target|Syllables|CV's|HarmC|HarmV|Redup|ICC|ICCC|MCC|MCCC|FCC|FCCC|Comments", ListLines()(0))
        Assert.AreEqual("kæt|kæt|1|CVC|0|0|0|0|0|0|0|0|0|cat", ListLines()(1))
        Assert.AreEqual(8, ListLines().Count)
        ' Report is shared, so Finally re-ticks these boxes and other tests keep seeing every
        ' column.
        Dim boxes() As CheckBox = {Report.TargetCheckBox, Report.HarmonyCheckBox, Report.ClusterCheckBox}
        Try
            For Each box As CheckBox In boxes
                box.Checked = False
            Next
            ' With these boxes unticked, the Target, harmony and cluster columns are hidden and
            ' only four columns remain.
            CollectionAssert.AreEqual(New String() {"Utterance|Syllables|CV's|Comments", "kæt|1|CVC|cat"}, ListLines().GetRange(0, 2))
        Finally
            For Each box As CheckBox In boxes
                box.Checked = True
            Next
        End Try
    End Sub

    <Test>
    Public Sub WordsWithClustersListsWordsWithAClusterAnywhere()
        Click(Report.Button17, Report.DataGridView1)
        CollectionAssert.AreEqual(New String() {"Utterance|ICC|ICCC|MCC|MCCC|FCC|FCCC", "spun|1|0|0|0|0|0", "nɛst|0|0|0|0|1|0"}, ListLines())
    End Sub

    <Test>
    Public Sub SyllableShapesListsEveryWordWithItsShape()
        Click(Report.Button18, Report.DataGridView1)
        ' One header line plus one line for each of the seven words.
        Assert.AreEqual(8, ListLines().Count)
        CollectionAssert.IsSupersetOf(ListLines(), New String() {"Utterance|CV's", "ba.ba|CV.CV", "nɛst|CVCC"})
    End Sub

    <Test>
    Public Sub MonosyllabicWordsListsTheOneSyllableWords()
        Click(Report.Button19, Report.DataGridView1)
        ' ba.ba is left out because its "." gives it two syllables.
        CollectionAssert.AreEqual(New String() {"Utterance|Syllables", "kæt|1", "tɪk|1", "spun|1", "gɔg|1", "fɪʃ|1", "nɛst|1"}, ListLines())
    End Sub

    <Test>
    Public Sub MultisyllabicWordsListsTheLongerWords()
        Click(Report.Button20, Report.DataGridView1)
        CollectionAssert.AreEqual(New String() {"Utterance|Syllables", "ba.ba|2"}, ListLines())
    End Sub

    <Test>
    Public Sub HarmonyListsWordsWithHarmonyOrReduplication()
        Click(Report.Button21, Report.DataGridView1)
        ' ba.ba appears for reduplication and gɔg for consonant harmony; words with neither are
        ' not listed.
        CollectionAssert.AreEqual(New String() {"Utterance|HarmC|HarmV|Redup", "ba.ba|0|0|1", "gɔg|1|0|0"}, ListLines())
    End Sub

    <Test>
    Public Sub PrintOpensThePrintingOptions()
        Report.Button23.PerformClick()
        ' The default Form8 instance is the one the click shows; it is closed so it does not stay
        ' open for other tests.
        Dim options As PAL.Form8 = PAL.My.MyProject.Forms.Form8
        Assert.IsTrue(options.Visible)
        options.Close()
    End Sub
End Class
