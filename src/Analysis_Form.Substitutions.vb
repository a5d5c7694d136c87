Partial Public Class Analysis_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets TargetandUtteranceDefined_TrueFalse for row RowNumber_TargetandUtteranceDefined of the
    ''' word list: True only when both the utterance (column 0) and the target (column 1) are
    ''' defined, by the test ErrorChecker makes (not DBNull, "" or " ").
    ''' </summary>
    Public Sub TargetandUtteranceDefined()
        TargetandUtteranceDefined_TrueFalse = True
        For ColNo As Integer = 0 To 1
            If TypeName(Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(ColNo).Value) = "DBNull" Then
                TargetandUtteranceDefined_TrueFalse = False
            ElseIf Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(ColNo).Value = "" Or Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(ColNo).Value = " " Then
                TargetandUtteranceDefined_TrueFalse = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies Word_FilterDipthongs_2 into FilteredWord and counts its vowel characters, as
    ''' GetCV_Value_2 classes them, into NumberVowels_FilterDiphthongs_2. DefineSyllableBoundaries
    ''' makes one pass per gap between consecutive vowels, so the two vowels of a diphthong are
    ''' both counted: their gap has no consonant and gets no boundary, which keeps them in one
    ''' syllable ("baɪti" becomes "baɪ.ti").
    ''' </summary>
    Public Sub FilterDiphthongs_2()
        FilteredWord = Word_FilterDipthongs_2
        NumberVowels_FilterDiphthongs_2 = 0
        TargetWord_GetCV_Value_2 = FilteredWord
        CV_Value = ""
        For CharPos As Integer = 1 To Len(FilteredWord)
            StartCharPos = CharPos
            GetCV_Value_2()
            If CV_Value = "V" Then NumberVowels_FilterDiphthongs_2 += 1
        Next
    End Sub

    ''' <summary>
    ''' Writes the C/V shape of each row's utterance syllable (column 0) into column 2 and of its
    ''' target syllable (column 1) into column 3 of the grid CurrentDatagridview points to. The two
    ''' vowels of a diphthong count as one V, so "baɪ" gives "CV". Empty syllables get no shape.
    ''' </summary>
    Public Sub FilterDiphthongs()
        Dim RowCount As Integer = CurrentDatagridview.Rows.Count - 1
        Dim RowNo As Integer = 0
        For RowNo1 = 1 To RowCount
            For ColNo As Integer = 0 To 1
                If TypeName(CurrentDatagridview.Rows(RowNo).Cells(ColNo).Value) <> "DBNull" Then
                    TargetWord_GetCV_Value_2 = CurrentDatagridview.Rows(RowNo).Cells(ColNo).Value
                    GetSyllableShape()
                    Do While InStr(Syllable_SyllableShape, "VV") > 0
                        Syllable_SyllableShape = Replace(Syllable_SyllableShape, "VV", "V")
                    Loop
                    CurrentDatagridview.Rows(RowNo).Cells(ColNo + 2).Value = Syllable_SyllableShape
                End If
            Next
            RowNo = RowNo + 1
        Next
    End Sub

    ''' <summary>
    ''' Does for the words whose utterance and target differ in syllable count (Form1 cell 16 "D"
    ''' or "E") what Syllable_Extractor does for the others: one DeletionEpenthesisSubstitutions
    ''' row per syllable of the longer word, with the utterance syllable in column 0, the target
    ''' syllable in column 1, the position in column 4, the whole words in columns 5 and 6 and the
    ''' D or E in column 8. The position is the syllable's place in the target word, or in the
    ''' utterance for syllables past the end of the target.
    ''' </summary>
    Public Sub Syllable_Extractor_2()
        Dim DataGridView1RowCount As Integer = Form1.DataGridView1.Rows.Count - 1
        Dim RowNo As Integer = 0
        Dim DeletionEpenthesis, Position As String
        Dim UtteranceSyllables(), TargetSyllables() As String
        Dim UtteranceSyllable, TargetSyllable_2 As Object
        For RowNo1 = 1 To DataGridView1RowCount
            RowNumber_TargetandUtteranceDefined = RowNo
            TargetandUtteranceDefined()
            If TargetandUtteranceDefined_TrueFalse = True Then
                IllegalSyllableShape = Form1.DataGridView1.Rows(RowNo).Cells(15).Value
                DeletionEpenthesis = Form1.DataGridView1.Rows(RowNo).Cells(16).Value
                If (DeletionEpenthesis = "D" Or DeletionEpenthesis = "E") And IllegalSyllableShape <> "X" Then
                    UtteranceSyllables = Split(Form1.DataGridView1.Rows(RowNo).Cells(0).Value, ".")
                    TargetSyllables = Split(Form1.DataGridView1.Rows(RowNo).Cells(1).Value, ".")
                    For I = 0 To Math.Max(UBound(UtteranceSyllables), UBound(TargetSyllables))
                        UtteranceSyllable = Nothing
                        TargetSyllable_2 = Nothing
                        If I <= UBound(UtteranceSyllables) Then UtteranceSyllable = UtteranceSyllables(I)
                        If I <= UBound(TargetSyllables) Then TargetSyllable_2 = TargetSyllables(I)
                        ' I, M and F as Syllable_Extractor labels them; a one-syllable target is I.
                        If I = 0 Then
                            Position = "I"
                        ElseIf I = UBound(TargetSyllables) Or I = UBound(UtteranceSyllables) And I > UBound(TargetSyllables) Then
                            Position = "F"
                        Else
                            Position = "M"
                        End If
                        IPAdefsDataSet.DeletionEpenthesisSubstitutions.Rows.Add(UtteranceSyllable, TargetSyllable_2, Nothing, Nothing, Position, Form1.DataGridView1.Rows(RowNo).Cells(0).Value, Form1.DataGridView1.Rows(RowNo).Cells(1).Value, Nothing, DeletionEpenthesis)
                        DeletionEpenthesis_Substitutions.Update()
                    Next
                End If
            End If
            RowNo = RowNo + 1
        Next RowNo1
    End Sub

    ''' <summary>
    ''' Starts the Rule List afresh, then compares each target syllable of the substitution list
    ''' with its utterance syllable.
    ''' </summary>
    Public Sub CompareTargetandUtterance_MainSubstitutionList()
        IPAdefsDataSet.Rule_List.Rows.Clear()
        Rule_List.Update()
        Rownumber_RuleList = 0
        ' Both lists are compared the same way; only the deletion/epenthesis list adds to what
        ' this one wrote.
        CompareTargetandUtterance_SecondarySubstitutionList()
    End Sub

    ''' <summary>
    ''' Adds to the Rule List what differs between the target syllable (column 1) and the utterance
    ''' syllable (column 0) of each row of CurrentDatagridview that holds both. Where the two
    ''' shapes (columns 3 and 2) match, each target phoneme replaced by another gets a row: column
    ''' 0 the target phoneme, column 1, 2 or 3 (word-initial, medial or final) the phoneme said in
    ''' its place. Otherwise ClusterFilter records the onset or coda that differs.
    ''' </summary>
    Public Sub CompareTargetandUtterance_SecondarySubstitutionList()
        Dim RowCount As Integer = CurrentDatagridview.Rows.Count - 1
        Dim Phonemes(1) As String
        Dim TargetPhonemes(), UtterancePhonemes() As String
        Dim PreviousCV, Position As String
        Dim ColNo As Integer
        RowNumber_CompareTargetandUtterance = 0
        For RowNo1 = 1 To RowCount
            If TypeName(CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(0).Value) <> "DBNull" And TypeName(CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(1).Value) <> "DBNull" Then
                UtteranceSyllable_ClusterFilter = CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(0).Value
                TargetSyllable_ClusterFilter = CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(1).Value
                Position = CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value
                If CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(2).Value = CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(3).Value Then
                    ' Splits both syllables into phonemes as FilterDiphthongs shaped them: a C or a
                    ' first V starts a phoneme; a following V and the second letter of an
                    ' affricate join it.
                    For W As Integer = 0 To 1
                        If W = 0 Then TargetWord_GetCV_Value_2 = TargetSyllable_ClusterFilter Else TargetWord_GetCV_Value_2 = UtteranceSyllable_ClusterFilter
                        Phonemes(W) = ""
                        PreviousCV = ""
                        For CharPos As Integer = 1 To Len(TargetWord_GetCV_Value_2)
                            StartCharPos = CharPos
                            GetCV_Value_2()
                            If CV_Value = "C" Or CV_Value = "V" And PreviousCV <> "V" Then Phonemes(W) &= " "
                            Phonemes(W) &= Mid(TargetWord_GetCV_Value_2, CharPos, 1)
                            PreviousCV = CV_Value
                        Next
                    Next
                    TargetPhonemes = Split(Trim(Phonemes(0)), " ")
                    UtterancePhonemes = Split(Trim(Phonemes(1)), " ")
                    If UBound(TargetPhonemes) = UBound(UtterancePhonemes) Then
                        For I = 0 To UBound(TargetPhonemes)
                            If TargetPhonemes(I) <> UtterancePhonemes(I) Then
                                ' The first phoneme of the first syllable is word-initial, the
                                ' last of the last syllable (or of a one-syllable word) is final.
                                ColNo = 2
                                If I = 0 And Position = "I" Then
                                    ColNo = 1
                                ElseIf I = UBound(TargetPhonemes) And (Position = "F" Or TargetSyllable_ClusterFilter = CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(6).Value) Then
                                    ColNo = 3
                                End If
                                IPAdefsDataSet.Rule_List.Rows.Add()
                                Rule_List.Update()
                                Rule_List.Rows(Rownumber_RuleList).Cells(0).Value = TargetPhonemes(I)
                                Rule_List.Rows(Rownumber_RuleList).Cells(ColNo).Value = UtterancePhonemes(I)
                                Rownumber_RuleList += 1
                            End If
                        Next
                    End If
                Else
                    ClusterFilter()
                End If
            End If
            RowNumber_CompareTargetandUtterance += 1
        Next
    End Sub
End Class
