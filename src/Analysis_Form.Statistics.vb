' Computes syllable and consonant-cluster statistics for the word list in Form1.DataGridView1 and
' writes counts and percentages into StatisticsDataGridView. CountSyllableBoundaries stores each
' word's syllable count in column 3 and a "0"/"X" flag in column 15, using '.' marks in column 0
' or a lookup of column 2 in MonoSyllablesDataGridView. Statistics reads column 3, so those values
' must be in place before it runs. Statistics uses class-level state:
' RowNumber_SyllableBoundaryFilter selects the row that SyllableBoundaryFilter puts into
' FilteredCV; RowNumber_BoundaryCounter and Sender are set before BoundaryCounter, whose
' BoundaryCount is then read; and CVType is set before each SyllableTypeMachine call.
Imports System.Drawing.Printing
Partial Public Class Analysis_Form
    Inherits System.Windows.Forms.Form

#Region "Statistics"

    ''' <summary>
    ''' Sets column 3 to the word's syllable count: one more than its '.' marks, or 1 if an undotted
    ''' word is found in the monosyllable list. Column 15 is "0" when a count was set and "X" when
    ''' an undotted word has no match, which leaves column 3 at 0.
    ''' </summary>
    Public Sub CountSyllableBoundaries()

        Dim Boundary1 As Integer
        Dim Word, SearchItem As String
        Dim i, WordLength, DataGridViewCount, x, Boundary, MonoSyllablesRows, Boundary2 As Integer
        Dim TemplateItem As String
        ' The '.' character is the syllable boundary mark counted in column 0.
        Dim Character As String = "."
        Dim x1 As Integer = 0
        Dim x2 As Integer = 1
        ' Every loop here starts at row 0 and runs Count - 1 times, so the last grid row is never
        ' visited; the same bound is used throughout this file.
        DataGridViewCount = Form1.DataGridView1.Rows.Count

        Dim BoundaryTotal As Integer = 0
        ' This first pass only chooses which branch below runs: BoundaryTotal adds up the '.'
        ' marks of all words, so one dotted word anywhere is enough.
        For Boundary = 1 To DataGridViewCount - 1
            x2 = 1
            Word = Form1.DataGridView1.Rows(x1).Cells(0).Value
            WordLength = Len(Form1.DataGridView1.Rows(x1).Cells(0).Value)
            Form1.DataGridView1.Rows(x1).Cells(3).Value = 0
            BoundaryCount = 0
            For i = 1 To WordLength
                TemplateItem = Mid(Word, x2, 1)
                If TemplateItem = Character Then
                    BoundaryTotal += 1
                End If
                x2 += 1
            Next
            x1 += 1
        Next

        ' The monosyllable lookups scan column 0 from row 0 to row MonoSyllablesRows - 2.
        MonoSyllablesRows = MonoSyllablesDataGridView.Rows.Count

        Dim match As Boolean = False
        ' For a dotted word the count is dots + 1. For example, "ba.na.na" has 2 dots, so column 3
        ' = 3 and column 15 = "0".
        If BoundaryTotal > 0 Then
            x1 = 0
            For Boundary1 = 1 To DataGridViewCount - 1
                match = False
                x2 = 1
                Word = Form1.DataGridView1.Rows(x1).Cells(0).Value
                WordLength = Len(Form1.DataGridView1.Rows(x1).Cells(0).Value)
                BoundaryCount = 0
                Form1.DataGridView1.Rows(x1).Cells(3).Value = 0
                For i = 1 To WordLength
                    TemplateItem = Mid(Word, x2, 1)
                    If TemplateItem = Character Then
                        BoundaryCount += 1
                    End If
                    x2 += 1
                Next
                If BoundaryCount > 0 Then
                    Form1.DataGridView1.Rows(x1).Cells(3).Value = BoundaryCount + 1
                    Form1.DataGridView1.Rows(x1).Cells(15).Value = "0"
                End If

                ' An undotted word is looked up by its column 2 text. Match is reset for each
                ' word, so one hit anywhere in the list is enough, and duplicate list entries only
                ' rewrite the same values.
                If BoundaryCount = 0 Then
                    x = 0
                    SearchItem = Form1.DataGridView1.Rows(x1).Cells(2).Value
                    For Boundary2 = 1 To MonoSyllablesRows - 1
                        TemplateItem = MonoSyllablesDataGridView.Rows(x).Cells(0).Value
                        If SearchItem = TemplateItem Then
                            Form1.DataGridView1.Rows(x1).Cells(3).Value = 1
                            Form1.DataGridView1.Rows(x1).Cells(15).Value = "0"
                            match = True
                        End If
                        x += 1
                    Next
                    If match = False Then Form1.DataGridView1.Rows(x1).Cells(15).Value = "X"
                End If
                x1 += 1
            Next
        End If

        ' When no word has a dot, every word goes through the list lookup, so column 3 ends up
        ' only 0 or 1.
        If BoundaryTotal < 1 Then
            x1 = 0
            For Boundary1 = 1 To DataGridViewCount - 1
                match = False
                x2 = 1
                x = 0
                SearchItem = Form1.DataGridView1.Rows(x1).Cells(2).Value
                Form1.DataGridView1.Rows(x1).Cells(3).Value = 0
                For Boundary2 = 1 To MonoSyllablesRows - 1
                    TemplateItem = MonoSyllablesDataGridView.Rows(x).Cells(0).Value
                    If SearchItem = TemplateItem Then
                        Form1.DataGridView1.Rows(x1).Cells(3).Value = 1
                        Form1.DataGridView1.Rows(x1).Cells(15).Value = "0"
                        match = True
                    End If
                    x += 1
                Next
                If match = False Then Form1.DataGridView1.Rows(x1).Cells(15).Value = "X"
                x1 += 1
            Next
        End If
    End Sub

    ''' <summary>
    ''' Flags word-initial, medial and final consonant clusters in columns 4 to 9, totals them with
    ''' percentages, and counts syllable shapes. It also counts words by syllable number and writes
    ''' every result to fixed rows of StatisticsDataGridView, with counts in column 1 and
    ''' percentages in column 2.
    ''' </summary>
    Public Sub Statistics()
        Dim i As Integer
        Dim Val3 As String
        Dim v As Integer = 1
        Dim Reading As Integer
        Dim SearchItem As String
        Dim x As Integer
        Dim WordLength, CV1 As Integer
        Dim DisplayMe, CountMe As String
        Dim SyllableNo As Integer

        Dim DataGridViewCount As Integer = Form1.DataGridView1.Rows.Count

        ' Each pass resets RowNumber_SyllableBoundaryFilter to 0 and advances it once per word,
        ' because it selects both the row that SyllableBoundaryFilter reads and the row that is
        ' written.
        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            ' FilteredCV is read straight after SyllableBoundaryFilter, while
            ' RowNumber_SyllableBoundaryFilter points at the current row.
            SyllableBoundaryFilter()
            ' Initial clusters come from the first three letters of FilteredCV, so "CCVC" gives
            ' "CCV" and column 4 = 1. Both flags are cleared first so that values from an earlier
            ' run are not kept.
            SearchItem = Mid(FilteredCV, 1, 3)
            Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(4).Value = 0
            Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(5).Value = 0
            If SearchItem = "CCV" Then
                Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(4).Value = 1
            End If
            If SearchItem = "CCC" Then
                Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(5).Value = 1
            End If
            RowNumber_SyllableBoundaryFilter += 1
        Next

        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            SyllableBoundaryFilter()
            Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(8).Value = 0
            Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(9).Value = 0
            ' The final check needs more than three letters, so a word whose whole pattern is
            ' "CCC" counts as initial only. For example, "CVCC" ends in "VCC" and sets column 8.
            If Len(FilteredCV) > 3 Then
                SearchItem = Mid(FilteredCV, Len(FilteredCV) - 2, 3)
                If SearchItem = "VCC" Then
                    Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(8).Value = 1
                End If
                If SearchItem = "CCC" Then
                    Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(9).Value = 1
                End If
            End If
            RowNumber_SyllableBoundaryFilter += 1
        Next

        v = 1
        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            SyllableBoundaryFilter()
            ' CountMe is a String holding the length; it is converted back to a number for Mid and
            ' the loop bound.
            CountMe = Len(FilteredCV)
            SearchItem = Mid(FilteredCV, 1, CountMe)
            v = 1
            Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(6).Value = 0
            Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(7).Value = 0
            syllables = Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(3).Value
            ' Medial clusters are sought only in words with more than one syllable. A four-letter
            ' window slides from each position, and near the end Mid returns fewer than four
            ' letters, which cannot match. For example, in "CVCCVC" the window at v = 2 is "VCCV",
            ' so column 6 = 1.
            If syllables > 1 Then
                For CV1 = 1 To CountMe
                    Val3 = Mid(SearchItem, v, 4)
                    If Val3 = "VCCV" Then Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(6).Value = 1
                    ' The v > 1 check keeps a word-initial "CCCV" out of the medial count, and the
                    ' v + 3 < CountMe check a word-final "VCCC".
                    If Val3 = "CCCV" AndAlso v > 1 Then Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(7).Value = 1
                    If Val3 = "VCCC" AndAlso v + 3 < CountMe Then Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(7).Value = 1
                    v += 1
                Next
            End If
            RowNumber_SyllableBoundaryFilter += 1
        Next

        ' The flags are 0 or 1 per word, so each total below counts words that have the pattern,
        ' not how often it occurs. Columns 4 to 9 go to rows 5 to 10.
        InitialCCTotal = 0
        InitialCCCTotal = 0
        MedialCCTotal = 0
        MedialCCCTotal = 0
        FinalCCTotal = 0
        FinalCCCTotal = 0
        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            InitialCCTotal += Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(4).Value
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(5).Cells(1).Value = InitialCCTotal

        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            InitialCCCTotal += Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(5).Value
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(6).Cells(1).Value = InitialCCCTotal

        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            MedialCCTotal += Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(6).Value
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(7).Cells(1).Value = MedialCCTotal

        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            MedialCCCTotal += Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(7).Value
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(8).Cells(1).Value = MedialCCCTotal

        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            FinalCCTotal += Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(8).Value
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(9).Cells(1).Value = FinalCCTotal

        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            FinalCCCTotal += Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(9).Value
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(10).Cells(1).Value = FinalCCCTotal

        ' Each share divides one cluster total by all clusters, so 3 initial CC out of 12 gives
        ' 0.25, shown as a percentage. With no clusters, all shares stay 0 and no division
        ' happens.
        TotalClusters = InitialCCTotal + InitialCCCTotal + MedialCCTotal + MedialCCCTotal + FinalCCTotal + FinalCCCTotal
        StatisticsDataGridView.Rows(19).Cells(1).Value = TotalClusters

        FreqInitialCC = 0
        FreqInitialCCC = 0
        FreqMedialCC = 0
        FreqMedialCCC = 0
        FreqFinalCC = 0
        FreqFinalCCC = 0
        If TotalClusters > 0 Then
            FreqInitialCC = InitialCCTotal / TotalClusters
            FreqInitialCCC = InitialCCCTotal / TotalClusters
            FreqMedialCC = MedialCCTotal / TotalClusters
            FreqMedialCCC = MedialCCCTotal / TotalClusters
            FreqFinalCC = FinalCCTotal / TotalClusters
            FreqFinalCCC = FinalCCCTotal / TotalClusters
        End If

        StatisticsDataGridView.Rows(5).Cells(2).Value = FormatPercent(FreqInitialCC)
        StatisticsDataGridView.Rows(6).Cells(2).Value = FormatPercent(FreqInitialCCC)
        StatisticsDataGridView.Rows(7).Cells(2).Value = FormatPercent(FreqMedialCC)
        StatisticsDataGridView.Rows(8).Cells(2).Value = FormatPercent(FreqMedialCCC)
        StatisticsDataGridView.Rows(9).Cells(2).Value = FormatPercent(FreqFinalCC)
        StatisticsDataGridView.Rows(10).Cells(2).Value = FormatPercent(FreqFinalCCC)

        ' Syllable shape analysis

        RowNumber_BoundaryCounter = 0
        ' These tallies are reset here and then increased by SyllableTypeMachine, which runs once
        ' for each syllable below.
        NoV = 0
        NoVC = 0
        NoCV = 0
        NoCVC = 0
        NoC = 0
        OtherSyllableShape = 0


        For Reading = 1 To DataGridViewCount - 1
            v = 1
            i = 1
            x = 1
            ' Column 10 holds the word's syllable shape string, with '.' between syllables.
            DisplayMe = Form1.DataGridView1.Rows(RowNumber_BoundaryCounter).Cells(10).Value
            WordLength = Len(DisplayMe)
            CV1 = 0
            ' Sender and RowNumber_BoundaryCounter are set before BoundaryCounter. The split below
            ' uses BoundaryCount + 1 syllables and finds them by locating '.' in DisplayMe.
            Sender = "SyllableTypeCounter"
            BoundaryCounter()
            ' An undotted shape is passed whole as CVType.
            If BoundaryCount < 1 Then
                CVType = DisplayMe
                SyllableTypeMachine()
            End If

            If BoundaryCount > 0 Then
                ' x is the start of the current syllable, v is the scan position, and i and CV1
                ' are the start and length given to Mid. For "V.CV.CVC": syllable 1 finds '.' at v
                ' = 2, giving i = 1 and CV1 = 1 ("V"). Syllable 2 finds '.' at 5, giving i = 3 and
                ' CV1 = 2 ("CV"). The last syllable starts at x = 6.
                For SyllableNo = 1 To BoundaryCount + 1
                    Val3 = Mid(DisplayMe, v, 1)
                    If SyllableNo > 1 Then
                        If BoundaryCount + 1 > SyllableNo Then
                            While Val3 <> "."
                                Val3 = Mid(DisplayMe, v, 1)
                                If Val3 = "." Then
                                    CV1 = v - x
                                    i = x
                                    x = v + 1
                                End If
                                v += 1
                            End While
                        End If

                        ' The last syllable has no '.' after it, so its length is what remains
                        ' after x - 1. In the example, 8 - 5 = 3 gives "CVC".
                        If BoundaryCount + 1 = SyllableNo Then
                            CV1 = WordLength - (x - 1)
                            i = x
                        End If

                    End If

                    ' The first syllable always starts at position 1, so x is set back to 1 before
                    ' the scan.
                    If SyllableNo = 1 Then
                        x = 1
                        While Val3 <> "."
                            Val3 = Mid(DisplayMe, v, 1)
                            If Val3 = "." Then
                                CV1 = v - x
                                i = x
                                x = v + 1
                            End If
                            v += 1
                        End While
                    End If

                    CVType = Mid(DisplayMe, i, CV1)
                    SyllableTypeMachine()
                Next
            End If

            RowNumber_BoundaryCounter += 1
        Next

        StatisticsDataGridView.Rows(0).Cells(1).Value = NoC
        StatisticsDataGridView.Rows(1).Cells(1).Value = NoV
        StatisticsDataGridView.Rows(2).Cells(1).Value = NoCV
        StatisticsDataGridView.Rows(3).Cells(1).Value = NoVC
        StatisticsDataGridView.Rows(4).Cells(1).Value = NoCVC
        StatisticsDataGridView.Rows(25).Cells(1).Value = OtherSyllableShape

        RowNumber_SyllableBoundaryFilter = 0
        ' The syllable total is the sum of the six shape counts. Percentages are computed only
        ' when it is above 0, which avoids dividing by zero.
        TotalSyllables = NoC + NoV + NoCV + NoVC + NoCVC + OtherSyllableShape
        StatisticsDataGridView.Rows(18).Cells(1).Value = TotalSyllables

        If TotalSyllables > 0 Then
            FreqC = NoC / TotalSyllables
            FreqV = NoV / TotalSyllables
            FreqCV = NoCV / TotalSyllables
            FreqVC = NoVC / TotalSyllables
            FreqCVC = NoCVC / TotalSyllables
            FreqOtherSyllableShape = OtherSyllableShape / TotalSyllables
        End If

        StatisticsDataGridView.Rows(0).Cells(2).Value = FormatPercent(FreqC)
        StatisticsDataGridView.Rows(1).Cells(2).Value = FormatPercent(FreqV)
        StatisticsDataGridView.Rows(2).Cells(2).Value = FormatPercent(FreqCV)
        StatisticsDataGridView.Rows(3).Cells(2).Value = FormatPercent(FreqVC)
        StatisticsDataGridView.Rows(4).Cells(2).Value = FormatPercent(FreqCVC)
        StatisticsDataGridView.Rows(25).Cells(2).Value = FormatPercent(FreqOtherSyllableShape)

        ' Words are bucketed by column 3. A word left at 0 there, meaning undotted and not in the
        ' monosyllable list, falls in no bucket but is still counted in NoWords.
        OneSylWords = 0
        TwoSylWords = 0
        ThreeSylWords = 0
        FourPlusSylWords = 0
        MultiSyllabicWords = 0
        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            If Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(3).Value = 1 Then
                OneSylWords += 1
            End If
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(20).Cells(1).Value = OneSylWords

        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            If Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(3).Value = 2 Then
                TwoSylWords += 1
            End If
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(21).Cells(1).Value = TwoSylWords

        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            If Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(3).Value = 3 Then
                ThreeSylWords += 1
            End If
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(22).Cells(1).Value = ThreeSylWords

        RowNumber_SyllableBoundaryFilter = 0
        For Reading = 1 To DataGridViewCount - 1
            If Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(3).Value > 3 Then
                FourPlusSylWords += 1
            End If
            RowNumber_SyllableBoundaryFilter += 1
        Next
        StatisticsDataGridView.Rows(23).Cells(1).Value = FourPlusSylWords

        RowNumber_SyllableBoundaryFilter = 0
        ' Row 16 repeats the one-syllable count from row 20, and row 17 holds all words with two
        ' or more syllables.
        StatisticsDataGridView.Rows(16).Cells(1).Value = OneSylWords
        RowNumber_SyllableBoundaryFilter = 0
        MultiSyllabicWords = TwoSylWords + ThreeSylWords + FourPlusSylWords
        StatisticsDataGridView.Rows(17).Cells(1).Value = MultiSyllabicWords

        RowNumber_SyllableBoundaryFilter = 0
        ' NoWords is the number of rows visited. For example, 4 one-syllable words out of 10 gives
        ' 0.4. The guard tests TotalSyllables rather than NoWords.
        NoWords = DataGridViewCount - 1
        StatisticsDataGridView.Rows(15).Cells(1).Value = NoWords

        If TotalSyllables > 0 Then
            FreqOneSylWords = OneSylWords / NoWords
            FreqTwoSylWords = TwoSylWords / NoWords
            FreqThreeSylWords = ThreeSylWords / NoWords
            FreqFourPlusSylWords = FourPlusSylWords / NoWords
            FreqMultiSylWords = MultiSyllabicWords / NoWords
            FreqMonoSylWords = OneSylWords / NoWords
        End If

        StatisticsDataGridView.Rows(20).Cells(2).Value = FormatPercent(FreqOneSylWords)
        StatisticsDataGridView.Rows(21).Cells(2).Value = FormatPercent(FreqTwoSylWords)
        StatisticsDataGridView.Rows(22).Cells(2).Value = FormatPercent(FreqThreeSylWords)
        StatisticsDataGridView.Rows(23).Cells(2).Value = FormatPercent(FreqFourPlusSylWords)
        StatisticsDataGridView.Rows(16).Cells(2).Value = FormatPercent(FreqMonoSylWords)
        StatisticsDataGridView.Rows(17).Cells(2).Value = FormatPercent(FreqMultiSylWords)
    End Sub
#End Region

End Class
