' Computes syllable statistics for the words in Form1's grid and fills the form's statistics and
' substitution grids. ReduplicationMachine counts repeated syllables, then repeated consonant and
' vowel characters, per row. GetCV_Value_2 classifies single characters against the IPA
' definitions grid; GetSyllableShape and SyllableTypeMachine build on it to tally syllable shapes.
' FillSubstitutionDataTable_and_MarkEpenthesis_Deletion marks rows whose column 0 and column 1
' syllable counts differ, and Syllable_Extractor then splits the matching rows into aligned
' syllables. The methods pass data through shared form fields (RowNumber_* indexes, Sender,
' BoundaryCount, CV_Value, StartCharPos, TargetWord_GetCV_Value_2), so callers set these fields
' before each call and read the results before the next call overwrites them.
Partial Public Class Analysis_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs two passes over the word grid. The first writes each row's reduplication count to
    ''' column 13. The second counts repeated consonant and vowel characters into columns 11 and 12,
    ''' less column 13. Totals and frequencies then go to StatisticsDataGridView rows 11 to 14.
    ''' </summary>
    Public Sub ReduplicationMachine()
        '/////////////////////////////////////////////////////////////////
        'Counting and drawing the repeated syllables in multi-syllabic words in the main file
        '/////////////////////////////////////////////////////////////////
        Dim DataGridView1RowCount As Integer = Form1.DataGridView1.Rows.Count
        ' Running total over all rows of consonant matches found in rows whose column 3 is below
        ' 2; it is not reset per row.
        Dim ConsonantHarmonyBinder As Integer

        '///////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim Br As Integer
        Dim CSP As Integer
        Dim I As Integer
        '/////////////////////////////////////////////////////////////////////////////////////////
        Dim NumberOfPreboundaryConsonants_Harmonized_Consonants As Integer
        ' Reset at each character position, so a character is counted at most once however many
        ' later copies it has.
        Dim TrueOrFalse As Boolean
        Dim TargetWordNext As String
        Dim N As Integer
        Dim NextCharacter As String
        Dim RemainingPartOfWord As String
        Dim SegOne As Integer
        Dim StartOfNextSyllable As Integer
        Dim CharPos As Integer
        Dim Cc As Integer

        ' Per-row counters, reset at the start of each row in the second pass and written to
        ' columns 11 and 12.
        Dim ConsonantHarmonyCounter_CV_Inclusive As Integer
        Dim ConsonantHarmonyCounter_V_Inclusive As Integer
        Dim NumberOfHarmonizedVowels_Inclusive As Integer
        Dim ReduplicationCounter As Integer
        Dim ReduplicationCounter_Total As Integer
        Dim TargetWord_2 As String
        Dim V1 As String
        Dim Rx As Integer
        Dim Ry As Integer
        Dim TargetSyllable_2 As String
        Dim Embedded_SC As String
        Dim SC_Start As Integer
        Dim Ji As Integer
        Dim Jy As Integer

        ReduplicationCounter_Total = 0
        SegOne = 0
        RowNumber_SyllableCounter = 0
        ' Rows 0 through count-2 are read. RowNumber_SyllableCounter must follow Rx because
        ' SyllableCounter reads the row it points to.
        For Rx = 1 To DataGridView1RowCount - 1
            SyllableCounter()
            ReduplicationCounter = 0
            ' Single-syllable words skip the comparison and get 0 in column 13.
            If NumberofSyllables > 1 Then
                ' SC_Start is the first character of the current syllable; StartOfNextSyllable is
                ' walked forward to the dot that closes it.
                SC_Start = 1
                StartOfNextSyllable = SC_Start

                TargetWord_2 = Form1.DataGridView1.Rows(RowNumber_SyllableCounter).Cells(0).Value
                SyllableCounter()
                NextCharacter = Mid(TargetWord_2, StartOfNextSyllable, 1)

                ' Each syllable except the last is compared with every syllable after it, so n
                ' syllables give n(n-1)/2 comparisons; "ba.ba.ba" compares 1-2, 1-3 and 2-3 and
                ' scores 3.
                For I = 1 To NumberofSyllables - 1
                    Do Until NextCharacter = "."
                        StartOfNextSyllable = StartOfNextSyllable + 1
                        NextCharacter = Mid(TargetWord_2, StartOfNextSyllable, 1)
                    Loop
                    ' Loads the character after the dot so the next Do Until does not stop at this
                    ' same dot before advancing; StartOfNextSyllable itself still points at the
                    ' dot.
                    NextCharacter = Mid(TargetWord_2, StartOfNextSyllable + 1, 1)
                    ' Takes the text from SC_Start up to but not including the dot; for "ba.na"
                    ' the first pass gives Mid(1, 2) = "ba".
                    TargetSyllable_2 = Mid(TargetWord_2, SC_Start, StartOfNextSyllable - SC_Start)
                    SegOne = NumberofSyllables - I
                    CharPos = StartOfNextSyllable + 1
                    RemainingPartOfWord = Mid(TargetWord_2, CharPos, 1)

                    ' N walks the later syllables, with CharPos on the first character of each.
                    For N = 1 To SegOne
                        ' Compares the first Len(TargetSyllable_2) characters at CharPos, so a
                        ' later syllable matches when it starts with the current one: in "ba.bak",
                        ' Mid(4, 2) = "ba" and the pair counts.
                        Embedded_SC = Mid(TargetWord_2, CharPos, Len(TargetSyllable_2))
                        ' The last later syllable has no closing dot; walking there would get ""
                        ' from Mid past the end of the word and never meet ".", so the walk is
                        ' skipped for it.
                        If N < SegOne Then
                            Do Until RemainingPartOfWord = "." 'Looking for the boundary at the start of the syllable
                                CharPos = CharPos + 1
                                RemainingPartOfWord = Mid(TargetWord_2, CharPos, 1)
                            Loop
                        End If
                        If TargetSyllable_2 = Embedded_SC Then
                            ReduplicationCounter = ReduplicationCounter + 1
                            ReduplicationCounter_Total = ReduplicationCounter_Total + 1
                        End If

                        ' Steps past the dot so CharPos lands on the next syllable's first
                        ' character.
                        CharPos = CharPos + 1
                        RemainingPartOfWord = Mid(TargetWord_2, CharPos, 1)
                    Next N

                    ' The next syllable begins right after the dot at StartOfNextSyllable.
                    SC_Start = StartOfNextSyllable + 1

                Next I
            End If
            ' Written for every row, including single-syllable ones, so the second pass can always
            ' read column 13.
            Form1.DataGridView1.Rows(RowNumber_SyllableCounter).Cells(13).Value = ReduplicationCounter
            RowNumber_SyllableCounter = RowNumber_SyllableCounter + 1
        Next Rx
        '/////////////////////////////////////////////////////////////////////////////////////////
        'In this segment we will be counting the number of Harmonized consonants in each syllable of the word
        '/////////////////////////////////////////////////////////////////////////////////////////
        ConsonantHarmonyBinder = 0
        TargetWordNext = ""
        Jy = 0
        TrueOrFalse = False
        ConsonantHarmonyCounter_CV_Inclusive = 0
        ConsonantHarmonyCounter_V_Inclusive = 0
        NumberOfPreboundaryConsonants_Harmonized_Consonants = 0
        NumberOfHarmonizedVowels_Inclusive = 0
        ' Reset because the first pass left RowNumber_SyllableCounter past the last row and
        ' SyllableCounter reads it.
        RowNumber_SyllableCounter = 0
        ' For each row, every non-dot character is compared with all characters after it, across
        ' syllable boundaries.
        For Ry = 1 To DataGridView1RowCount - 1
            TargetWord_2 = Form1.DataGridView1.Rows(RowNumber_SyllableCounter).Cells(0).Value
            CSP = 1
            ConsonantHarmonyCounter_CV_Inclusive = 0
            ConsonantHarmonyCounter_V_Inclusive = 0
            StartCharPos = 1

            NumberofSyllables = 1
            SyllableCounter()

            V1 = Mid(TargetWord_2, CSP, 1)
            For Br = 1 To Len(TargetWord_2)
                TrueOrFalse = False
                ' GetCV_Value_2 takes the word and the position from these shared fields, so both
                ' must be set before the call.
                TargetWord_GetCV_Value_2 = TargetWord_2
                StartCharPos = CSP
                ' CV_Value must describe the character at CSP before the C or V test below.
                GetCV_Value_2()
                V1 = Mid(TargetWord_2, CSP, 1)

                ' Dots are boundaries, not segments, so they are skipped as the tested character.
                If V1 <> "." Then
                    Ji = CSP + 1

                    ' Jy is the number of characters after CSP; for a 5-character word with CSP 2
                    ' it is 3.
                    Jy = Len(Mid(TargetWord_2, Ji, Len(TargetWord_2)))

                    For Cc = 1 To Jy
                        TargetWordNext = Mid(TargetWord_2, Ji, 1)

                        ' Only the first later copy counts because TrueOrFalse is set: in
                        ' "ba.ba.ba", the "a" at 2 counts once even though it recurs at 5 and 8.
                        If V1 = TargetWordNext Then

                            ' A CV_Value of "" (the second half of dʒ or tʃ), or any table class
                            ' other than "C" or "V", passes neither test and adds nothing.
                            If (CV_Value = "C") AndAlso (TrueOrFalse = False) Then
                                ConsonantHarmonyCounter_CV_Inclusive = ConsonantHarmonyCounter_CV_Inclusive + 1
                                NumberOfPreboundaryConsonants_Harmonized_Consonants = NumberOfPreboundaryConsonants_Harmonized_Consonants + 1
                                TrueOrFalse = True
                                ' When column 3 is below 2, the match moves from the preboundary
                                ' total to ConsonantHarmonyBinder, but the per-row counter keeps
                                ' it.
                                If Form1.DataGridView1.Rows(RowNumber_SyllableCounter).Cells(3).Value < 2 Then
                                    ConsonantHarmonyBinder = ConsonantHarmonyBinder + 1
                                    NumberOfPreboundaryConsonants_Harmonized_Consonants = NumberOfPreboundaryConsonants_Harmonized_Consonants - 1
                                End If
                            End If
                            If (CV_Value = "V") AndAlso (TrueOrFalse = False) Then
                                ConsonantHarmonyCounter_V_Inclusive = ConsonantHarmonyCounter_V_Inclusive + 1
                                NumberOfHarmonizedVowels_Inclusive = NumberOfHarmonizedVowels_Inclusive + 1
                                TrueOrFalse = True
                            End If
                        End If
                        Ji = Ji + 1
                    Next Cc
                End If
                CSP = CSP + 1
            Next Br

            ' Cells(13) must already hold this row's reduplication count from the first pass, so
            ' reduplicated pairs are not counted again as harmony. Example: with b marked C and a
            ' marked V in the table, "ba.ba" has one reduplication, one consonant match and one
            ' vowel match, so Cells(11) and Cells(12) both get 1 - 1 = 0. Reduplications count
            ' pairs of syllables and matches count positions, so "ba.ba.ba.ba" (6 pairs, 3 matches)
            ' would go below 0; it gets 0.
            Form1.DataGridView1.Rows(RowNumber_SyllableCounter).Cells(11).Value = Math.Max(0, ConsonantHarmonyCounter_CV_Inclusive - CInt(Form1.DataGridView1.Rows(RowNumber_SyllableCounter).Cells(13).Value))
            Form1.DataGridView1.Rows(RowNumber_SyllableCounter).Cells(12).Value = Math.Max(0, ConsonantHarmonyCounter_V_Inclusive - CInt(Form1.DataGridView1.Rows(RowNumber_SyllableCounter).Cells(13).Value))
            RowNumber_SyllableCounter = RowNumber_SyllableCounter + 1
        Next Ry
        '//////////////////////////////////////////////////////////////
        '//////////////////////////////////////////////////////////////
        StatisticsDataGridView.Rows(11).Cells(1).Value = ReduplicationCounter_Total
        StatisticsDataGridView.Rows(12).Cells(1).Value = NumberOfHarmonizedVowels_Inclusive
        StatisticsDataGridView.Rows(13).Cells(1).Value = NumberOfPreboundaryConsonants_Harmonized_Consonants
        StatisticsDataGridView.Rows(14).Cells(1).Value = ConsonantHarmonyBinder
        ' The frequencies are computed only when their divisor is above zero; otherwise they are
        ' 0. Example: 3 reduplications over 4 words gives 0.75, which FormatPercent shows as a
        ' percentage.
        FreqReduplicatedSyl = 0
        FreqHarmonizedConsMultiSyl = 0
        FreqHarmonizedVowel = 0
        FreqHarmonizedConsMonoSyl = 0
        If MultiSyllabicWords > 0 Then
            FreqReduplicatedSyl = ReduplicationCounter_Total / MultiSyllabicWords
            FreqHarmonizedConsMultiSyl = NumberOfPreboundaryConsonants_Harmonized_Consonants / MultiSyllabicWords
            FreqHarmonizedVowel = NumberOfHarmonizedVowels_Inclusive / MultiSyllabicWords
        End If

        If OneSylWords > 0 Then
            FreqHarmonizedConsMonoSyl = ConsonantHarmonyBinder / OneSylWords

        End If
        ' FormatPercent gives text ending in a percent sign, e.g. "75.00%"; Descriptive_Labels
        ' strips that sign and grades the number.
        StatisticsDataGridView.Rows(11).Cells(2).Value = FormatPercent(FreqReduplicatedSyl)
        StatisticsDataGridView.Rows(12).Cells(2).Value = FormatPercent(FreqHarmonizedVowel)
        StatisticsDataGridView.Rows(13).Cells(2).Value = FormatPercent(FreqHarmonizedConsMultiSyl)
        StatisticsDataGridView.Rows(14).Cells(2).Value = FormatPercent(FreqHarmonizedConsMonoSyl)
    End Sub
    ''' <summary>
    ''' Copies column 2 of row RowNumber_SyllableBoundaryFilter into FilteredCV without its dots,
    ''' e.g. "ab.c" becomes "abc"; an empty cell gives "".
    ''' </summary>
    Public Sub SyllableBoundaryFilter()
        '////////////////////////////////////////////////////////////
        '////////////////////////////////////////////////////////////
        Dim CurrentCharacter_Filter As String
        Dim CharPos_Filter As Integer
        FilteredCV = ""
        CharPos_Filter = 1

        ' Len of an empty cell is 0, so the loop does not run. CharPos_Filter moves in step with
        ' I, so each position is read once, in order.
        For I = 1 To Len(Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(2).Value)
            CurrentCharacter_Filter = Mid(Form1.DataGridView1.Rows(RowNumber_SyllableBoundaryFilter).Cells(2).Value, CharPos_Filter, 1)
            If CurrentCharacter_Filter = "." Then
                FilteredCV = FilteredCV
            Else
                FilteredCV = FilteredCV + CurrentCharacter_Filter
            End If
            CharPos_Filter = CharPos_Filter + 1
        Next I
    End Sub
    ''' <summary>
    ''' Counts the dots in column 1 of row RowNumber_BoundaryCounter when Sender is
    ''' "SyllableExtractor", otherwise in column 0. The syllable count is BoundaryCount + 1.
    ''' </summary>
    Public Sub BoundaryCounter()
        Dim LengthOfTargetWord As Integer
        Dim CurrentCharacter As String
        Dim NumberOfBoundaries As Integer
        Dim TargetWord As String

        ' NumberOfBoundaries is the read position, not a count; it starts at 1 because Mid is
        ' 1-based.
        NumberOfBoundaries = 1
        ' Sender is not reset here, so a caller that does not set it gets the column chosen by the
        ' last value stored; "SyllableExtractor1" selects column 0.
        If Sender = "SyllableExtractor" Then
            LengthOfTargetWord = Len(Form1.DataGridView1.Rows(RowNumber_BoundaryCounter).Cells(1).Value)
            TargetWord = Form1.DataGridView1.Rows(RowNumber_BoundaryCounter).Cells(1).Value
        Else
            LengthOfTargetWord = Len(Form1.DataGridView1.Rows(RowNumber_BoundaryCounter).Cells(0).Value)
            TargetWord = Form1.DataGridView1.Rows(RowNumber_BoundaryCounter).Cells(0).Value
        End If
        ' BoundaryCount is shared with BoundaryCounter_2, so callers must read it before either
        ' method runs again.
        BoundaryCount = 0
        For I = 1 To LengthOfTargetWord
            CurrentCharacter = Mid(TargetWord, NumberOfBoundaries, 1)
            If CurrentCharacter = "." Then
                BoundaryCount = BoundaryCount + 1
            End If
            NumberOfBoundaries = NumberOfBoundaries + 1
        Next I
    End Sub

    ''' <summary>
    ''' Counts dots in the string held in Utterance_BoundaryCounter_2 rather than in a grid cell;
    ''' "a.b.c" gives BoundaryCount 2 and an empty string gives 0.
    ''' </summary>
    Public Sub BoundaryCounter_2()
        Dim LengthOfTargetWord_1 As Integer
        Dim CurrentCharacter_2 As String
        Dim NumberOfBoundaries_2 As Integer

        NumberOfBoundaries_2 = 1
        LengthOfTargetWord_1 = Len(Utterance_BoundaryCounter_2)
        BoundaryCount = 0
        For Z = 1 To LengthOfTargetWord_1
            CurrentCharacter_2 = Mid(Utterance_BoundaryCounter_2, NumberOfBoundaries_2, 1)
            If CurrentCharacter_2 = "." Then
                BoundaryCount = BoundaryCount + 1
            End If
            NumberOfBoundaries_2 = NumberOfBoundaries_2 + 1
        Next Z
    End Sub

    ''' <summary>
    ''' Adds one to a shape counter chosen by exact match of CVType. The listed strings all differ,
    ''' so at most one branch fires. Any shape not listed, such as "CVV" or "CVVC", goes to
    ''' OtherSyllableShape.
    ''' </summary>
    Public Sub SyllableTypeMachine()
        ' Local flag, so each call starts unmatched; it decides whether the shape falls through to
        ' OtherSyllableShape.
        Dim SyllabletypeBinder As Boolean = False

        If CVType = "C" Then
            NoC = NoC + 1
            SyllabletypeBinder = True
        End If

        If CVType = "CC" Then
            NoC = NoC + 1
            SyllabletypeBinder = True
        End If

        ' NoV takes bare vowels and vowels with a glottal stop on either side.
        If CVType = "V" Then
            NoV = NoV + 1
            SyllabletypeBinder = True
        End If

        If CVType = "VV" Then
            NoV = NoV + 1
            SyllabletypeBinder = True
        End If

        If CVType = "ʔV" Then
            NoV = NoV + 1
            SyllabletypeBinder = True
        End If

        If CVType = "ʔVV" Then
            NoV = NoV + 1
            SyllabletypeBinder = True
        End If

        If CVType = "Vʔ" Then
            NoV = NoV + 1
            SyllabletypeBinder = True
        End If

        If CVType = "VVʔ" Then
            NoV = NoV + 1
            SyllabletypeBinder = True
        End If

        ' NoCV takes one to three onset consonants before the vowel, including forms ending in ʔ.
        If CVType = "CV" Then
            NoCV = NoCV + 1
            SyllabletypeBinder = True
        End If
        If CVType = "CCV" Then
            NoCV = NoCV + 1
            SyllabletypeBinder = True
        End If

        If CVType = "CCCV" Then
            NoCV = NoCV + 1
            SyllabletypeBinder = True
        End If

        If CVType = "CCVʔ" Then
            NoCV = NoCV + 1
            SyllabletypeBinder = True
        End If

        If CVType = "CCCVʔ" Then
            NoCV = NoCV + 1
            SyllabletypeBinder = True
        End If

        If CVType = "CVVʔ" Then
            NoCV = NoCV + 1
            SyllabletypeBinder = True
        End If

        ' NoVC takes vowel-initial shapes with one to three coda consonants, with or without a ʔ
        ' onset.
        If CVType = "VC" Then
            NoVC = NoVC + 1
            SyllabletypeBinder = True
        End If

        If CVType = "VCC" Then
            NoVC = NoVC + 1
            SyllabletypeBinder = True
        End If

        If CVType = "VCCC" Then
            NoVC = NoVC + 1
            SyllabletypeBinder = True
        End If

        If CVType = "ʔVC" Then
            NoVC = NoVC + 1
            SyllabletypeBinder = True
        End If

        If CVType = "ʔVCC" Then
            NoVC = NoVC + 1
            SyllabletypeBinder = True
        End If

        If CVType = "ʔVCCC" Then
            NoVC = NoVC + 1
            SyllabletypeBinder = True
        End If

        ' NoCVC takes shapes with consonants on both sides of a single vowel.
        If CVType = "CVC" Then
            NoCVC = NoCVC + 1
            SyllabletypeBinder = True
        End If
        If CVType = "CCVC" Then
            NoCVC = NoCVC + 1
            SyllabletypeBinder = True
        End If
        If CVType = "CCCVC" Then
            NoCVC = NoCVC + 1
            SyllabletypeBinder = True
        End If
        If CVType = "CVCC" Then
            NoCVC = NoCVC + 1
            SyllabletypeBinder = True
        End If
        If CVType = "CVCCC" Then
            NoCVC = NoCVC + 1
            SyllabletypeBinder = True
        End If
        If SyllabletypeBinder = False Then
            OtherSyllableShape = OtherSyllableShape + 1

        End If
    End Sub
    ''' <summary>
    ''' Classifies the character at StartCharPos of TargetWord_GetCV_Value_2 into CV_Value using
    ''' the IPA definitions grid; callers set both fields first.
    ''' </summary>
    Public Sub GetCV_Value_2()

        '////////////////////////////////////////////////////////////
        '////////////////////////////////////////////////////////////
        Dim Length_TargetWord As Integer
        Dim NumberOfRows_DefsTable As Integer
        Dim Row As Integer
        Dim CurrentCharacter_1 As String
        Dim Phonemes As String
        NumberOfRows_DefsTable = IPA_DefsDataGridView.Rows.Count
        Length_TargetWord = Len(TargetWord_GetCV_Value_2)
        ' When StartCharPos is past the end of the word, Mid returns "".
        CurrentCharacter_1 = Mid(TargetWord_GetCV_Value_2, StartCharPos, 1)
        Row = 0

        ' Scans table rows 0 to count-2 without stopping, so the last matching row wins. When no
        ' row matches, CV_Value keeps the value from the previous call.
        For I = 1 To NumberOfRows_DefsTable - 1
            Phonemes = IPA_DefsDataGridView.Rows(Row).Cells(0).Value
            If CurrentCharacter_1 = Phonemes Then
                CV_Value = IPA_DefsDataGridView.Rows(Row).Cells(1).Value
            End If

            Row = Row + 1
        Next I
        'Dealing with cases of affricates being represented as sequences of obstruents (stops and fricatives)
        '/*****************************************************************************************************
        If Length_TargetWord > 1 Then
            ' "d" before "ʒ" is forced to "C" and "ʒ" after "d" to "", so GetSyllableShape counts
            ' the pair as one consonant; at the last character Mid(StartCharPos + 1) is "" and no
            ' rule applies.
            If CurrentCharacter_1 = "d" Then
                If Mid(TargetWord_GetCV_Value_2, StartCharPos + 1, 1) = "ʒ" Then
                    CV_Value = "C"
                End If
            End If

            ' Keeps the Mid start at 1 or more; Mid raises an ArgumentException for a start of 0.
            If StartCharPos > 1 Then
                If CurrentCharacter_1 = "ʒ" Then

                    If Mid(TargetWord_GetCV_Value_2, StartCharPos - 1, 1) = "d" Then
                        CV_Value = ""
                    End If
                End If
            End If

            ' Same pairing for tʃ: "t" becomes "C" and the following "ʃ" becomes "".
            If CurrentCharacter_1 = "t" Then
                If Mid(TargetWord_GetCV_Value_2, StartCharPos + 1, 1) = "ʃ" Then
                    CV_Value = "C"
                End If
            End If

            If StartCharPos > 1 Then
                If CurrentCharacter_1 = "ʃ" Then
                    If Mid(TargetWord_GetCV_Value_2, StartCharPos - 1, 1) = "t" Then
                        CV_Value = ""
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the CV string of TargetWord_GetCV_Value_2 by classifying each position in turn. P
    ''' only drives the loop count; the position comes from StartCharPos. With t marked C and a
    ''' marked V in the table, "tʃa" gives "C" + "" + "V" = "CV".
    ''' </summary>
    Public Sub GetSyllableShape()
        '////////////////////////////////////////////////////////////
        '////////////////////////////////////////////////////////////
        Dim P As Char
        Syllable_SyllableShape = ""
        ' Resets StartCharPos to 1 and leaves it at Len + 1. ReduplicationMachine sets
        ' StartCharPos itself before each GetCV_Value_2 call, so it does not depend on that
        ' leftover value.
        StartCharPos = 1
        For Each P In TargetWord_GetCV_Value_2
            GetCV_Value_2()
            Syllable_SyllableShape = Syllable_SyllableShape + CV_Value
            StartCharPos += 1
        Next P
    End Sub
    ''' <summary>
    ''' Grades the percentage text in column 2 of each statistics row (rows 0 to count-2) into a
    ''' word in column 3; it must run after column 2 is filled.
    ''' </summary>
    Public Sub Descriptive_Labels()
        Dim SM_RowCount As Integer
        Dim Row As Integer
        Dim CurrentCharacter As String
        Dim Partial_Segment As String
        SM_RowCount = StatisticsDataGridView.Rows.Count
        Row = 0
        For I = 1 To SM_RowCount - 1
            CurrentCharacter = StatisticsDataGridView.Rows(Row).Cells(2).Value
            ' Drops the last character, the percent sign appended by FormatPercent: "75.00%"
            ' becomes "75.00".
            If Len(CurrentCharacter) > 1 Then
                Partial_Segment = Mid(StatisticsDataGridView.Rows(Row).Cells(2).Value, 1, Len(StatisticsDataGridView.Rows(Row).Cells(2).Value) - 1)
                CurrentCharacter = Partial_Segment
            End If
            StatisticsDataGridView.Rows(Row).Cells(3).Value = "Absent"
            ' The string is compared with whole numbers through Visual Basic's implicit numeric
            ' conversion. The bounds are strict: "0.00" stays Absent, 15 is Rare, 15.01 is
            ' Occasional, 40.5 is Frequent and 75 is Predominant.
            If CurrentCharacter > 0 Then
                StatisticsDataGridView.Rows(Row).Cells(3).Value = "Rare"
                If CurrentCharacter > 15 Then
                    StatisticsDataGridView.Rows(Row).Cells(3).Value = "Occasional"
                    If CurrentCharacter > 40 Then
                        StatisticsDataGridView.Rows(Row).Cells(3).Value = "Frequent"
                        If CurrentCharacter > 60 Then
                            StatisticsDataGridView.Rows(Row).Cells(3).Value = "Predominant"
                        End If
                    End If
                End If
            End If
            Row = Row + 1
        Next I
    End Sub
    Public Sub SyllableCounter()
        '/////////////////////////////////////////////////////////////////
        'Counting the number of syllables
        '/////////////////////////////////////////////////////////////////
        Dim S_Dot As Integer
        S_Dot = 0
        Dim TargetWord_SyllableNoBoundary As String
        Dim EachCharacter As Char
        ' Convert.ToString turns an empty (Nothing) cell into "", which gives 0 dots and one
        ' syllable.
        TargetWord_SyllableNoBoundary = Convert.ToString(Form1.DataGridView1.Rows(RowNumber_SyllableCounter).Cells(0).Value)
        For Each EachCharacter In TargetWord_SyllableNoBoundary
            If EachCharacter = "." Then
                S_Dot = S_Dot + 1
            End If
        Next
        ' "ba.na.ta" has 2 dots, so NumberofSyllables is 3.
        NumberofSyllables = S_Dot + 1
    End Sub

    ''' <summary>
    ''' For each defined row, compares the dot counts of column 1 and column 0 and writes D, E or 0
    ''' to column 16. It then refills Substitutions with one empty row per unit of column 3, summed
    ''' over the rows marked 0.
    ''' </summary>
    Public Sub FillSubstitutionDataTable_and_MarkEpenthesis_Deletion()
        Dim DataGridView1RowCount As Integer
        Dim RowNo4 As Integer
        Dim RowNo1 As Integer
        Dim DeletionAndEpenthesis As Integer
        Dim TargetUtteranceBoundaryCount_c3 As Integer
        Dim UtteranceBoundaryCount_c3 As Integer

        DataGridView1RowCount = Form1.DataGridView1.Rows.Count - 1
        RowNo4 = 0
        DeletionAndEpenthesis = 0
        UtteranceBoundaryCount_c3 = 0
        ' Both tables are cleared first so repeated runs do not pile up rows; Update redraws each
        ' grid at once.
        IPAdefsDataSet.Substitutions.Rows.Clear()
        Substitutions.Update()
        IPAdefsDataSet.DeletionEpenthesisSubstitutions.Rows.Clear()
        DeletionEpenthesis_Substitutions.Update()
        For RowNo1 = 1 To DataGridView1RowCount
            ' Rows for which TargetandUtteranceDefined leaves the flag False keep their old column
            ' 16 value and add nothing.
            RowNumber_TargetandUtteranceDefined = RowNo4
            TargetandUtteranceDefined()
            If TargetandUtteranceDefined_TrueFalse = True Then
                RowNumber_BoundaryCounter = RowNo4
                ' The first call reads column 1 and the second reads column 0; Sender is left as
                ' "SyllableExtractor1".
                Sender = "SyllableExtractor"
                BoundaryCounter()
                TargetUtteranceBoundaryCount_c3 = BoundaryCount + 1
                Sender = "SyllableExtractor1"
                BoundaryCounter()
                UtteranceBoundaryCount_c3 = BoundaryCount + 1
                If TargetUtteranceBoundaryCount_c3 <> UtteranceBoundaryCount_c3 Then
                    ' Column 1 "ba.na" (2 syllables) against column 0 "ban" (1) gives D; the
                    ' reverse gives E.
                    If TargetUtteranceBoundaryCount_c3 > UtteranceBoundaryCount_c3 Then
                        Form1.DataGridView1.Rows(RowNo4).Cells(16).Value = "D"
                    End If
                    If TargetUtteranceBoundaryCount_c3 < UtteranceBoundaryCount_c3 Then
                        Form1.DataGridView1.Rows(RowNo4).Cells(16).Value = "E"
                    End If
                Else
                    Form1.DataGridView1.Rows(RowNo4).Cells(16).Value = "0"
                    ' Column 3 is summed through implicit numeric conversion; a sum of 0 adds no
                    ' rows below.
                    DeletionAndEpenthesis = DeletionAndEpenthesis + Form1.DataGridView1.Rows(RowNo4).Cells(3).Value
                End If
            End If
            RowNo4 = RowNo4 + 1
        Next RowNo1

        For I = 1 To DeletionAndEpenthesis
            IPAdefsDataSet.Substitutions.Rows.Add()
            Substitutions.Update()
        Next I
    End Sub
    ''' <summary>
    ''' Splits words into syllables in two passes. Pass 1 reads column 0 (Sender
    ''' "SyllableExtractor1") into Substitutions columns 0 and 5 and writes the position label to
    ''' column 4. Pass 2 reads column 1 into columns 1 and 6. RowNo12 restarts at 0 each pass, so
    ''' the nth syllable of both columns lands on the same Substitutions row.
    ''' </summary>
    Public Sub Syllable_Extractor()
        Dim DataGridView1RowCount As Integer = 0
        Dim RowNo As Integer = 0
        Dim RowNo12 As Integer = 0
        Dim ColNo As Integer = 0
        DataGridView1RowCount = Form1.DataGridView1.Rows.Count - 1
        Sender = "SyllableExtractor1"
        For QQ = 1 To 2
            RowNo = 0
            RowNo12 = 0
            For RowNo1 = 1 To DataGridView1RowCount
                RowNumber_TargetandUtteranceDefined = RowNo
                TargetandUtteranceDefined()
                If TargetandUtteranceDefined_TrueFalse = True Then
                    IllegalSyllableShape = Form1.DataGridView1.Rows(RowNo).Cells(15).Value
                    ' Only rows marked "0" by
                    ' FillSubstitutionDataTable_and_MarkEpenthesis_Deletion are split, so that
                    ' method must run first on the same data. Those rows have equal dot counts in
                    ' columns 0 and 1, which keeps both passes aligned. Substitutions must also
                    ' already hold enough rows.
                    If Form1.DataGridView1.Rows(RowNo).Cells(16).Value = "0" Then
                        ' Rows with "X" in column 15 are skipped in both passes, so alignment
                        ' holds.
                        If IllegalSyllableShape = "X" Then
                        Else

                            Dim SyllableCount As Integer
                            Dim TargetWord_2 As String
                            Dim Syllable_SyllableShape_FirstPosit As String
                            Dim CurrentCharacter As String
                            Dim SylBoundaryStart As Integer
                            Dim SylBoundaryStop As Integer

                            TargetWord_2 = Form1.DataGridView1.Rows(RowNo).Cells(ColNo).Value
                            RowNumber_BoundaryCounter = RowNo
                            BoundaryCounter()
                            SyllableCount = BoundaryCount + 1

                            SylBoundaryStart = 1
                            SylBoundaryStop = 1
                            CurrentCharacter = Mid(TargetWord_2, SylBoundaryStart, 1)

                            'This segment of code writes the target syllables into the designated column
                            For I = 1 To SyllableCount
                                ' A one-syllable word is taken whole, with no dot search.
                                If SyllableCount = 1 Then
                                    TargetSyllable = TargetWord_2
                                Else
                                    If I < SyllableCount Then
                                        Do Until CurrentCharacter = "."
                                            SylBoundaryStop = SylBoundaryStop + 1
                                            CurrentCharacter = Mid(TargetWord_2, SylBoundaryStop, 1)
                                        Loop
                                        TargetSyllable = Mid(TargetWord_2, SylBoundaryStart, SylBoundaryStop - SylBoundaryStart)
                                    Else
                                        SylBoundaryStop = Len(TargetWord_2)
                                        TargetSyllable = Mid(TargetWord_2, SylBoundaryStart, SylBoundaryStop - SylBoundaryStart + 1)
                                    End If
                                End If

                                ' I = 1 is tested first, so a one-syllable word is labelled I, not
                                ' F.
                                If I = 1 Then
                                    Syllable_SyllableShape_FirstPosit = "I"
                                ElseIf I > 1 Then
                                    If I = SyllableCount Then
                                        Syllable_SyllableShape_FirstPosit = "F"
                                    Else
                                        Syllable_SyllableShape_FirstPosit = "M"
                                    End If
                                End If

                                ' The label is written only in pass 1; aligned rows share it for
                                ' both columns.
                                If QQ = 1 Then
                                    Substitutions.Rows(RowNo12).Cells(4).Value = Syllable_SyllableShape_FirstPosit
                                End If
                                Substitutions.Rows(RowNo12).Cells(ColNo).Value = TargetSyllable
                                Substitutions.Rows(RowNo12).Cells(ColNo + 5).Value = TargetWord_2
                                RowNo12 = RowNo12 + 1

                                ' Steps past the dot so the next syllable starts on its first
                                ' character.
                                SylBoundaryStop = SylBoundaryStop + 1
                                SylBoundaryStart = SylBoundaryStop
                                CurrentCharacter = Mid(TargetWord_2, SylBoundaryStop, 1)
                            Next I
                        End If
                    End If
                End If
                RowNo = RowNo + 1
            Next RowNo1

            ' Switches BoundaryCounter and the read and write columns to column 1 for pass 2.
            Sender = "SyllableExtractor"
            ColNo = 1
        Next QQ

    End Sub

End Class
