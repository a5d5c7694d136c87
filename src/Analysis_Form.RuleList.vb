' Builds a list of sound-change rules by comparing a target syllable with the syllable actually
' uttered, then condenses that list into per-phoneme summaries. ClusterFilter finds each
' syllable's vowel with VowelPosition, splits off onset and coda, and uses MatchPhonemeInCluster
' to isolate extra sounds. It appends at most one Rule_List row per call: a sound in column 0 and
' a code ("EP", "DEL") or a substitute sound in column 1, 2 or 3, chosen by the word position in
' column 4. PhonemeSubstitutionsRuleList or ClusterRuleList then point OrderedRuleList at a grid,
' which gathers matching rule values into three adjacent columns and hands them to FilterRuleList,
' which uses GetCharLength to turn each cell into a comma-separated list. Data passes through
' form-level fields rather than parameters, so each helper's input fields must be set just before
' it is called and its output fields read right after.
Partial Public Class Analysis_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compares the syllables in TargetSyllable_ClusterFilter and UtteranceSyllable_ClusterFilter
    ''' for the CurrentDatagridview row at RowNumber_CompareTargetandUtterance. The branches are
    ''' chosen only from the two vowel positions and the two lengths. Every branch adds at most one
    ''' rule row, and Rownumber_RuleList goes up by one only when a row is added.
    ''' </summary>
    Public Sub ClusterFilter()                                                              'filter cahracters from cluster only on those in the target syllable or utterance syllable
        Dim StringTargetSoundfoundinUtterance, StringUtteranceSoundfoundinTarget As String

        Dim Cluster_CelTarget As String = CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(5).Value        'cluster for target
        ' Only the length of this utterance cluster text is used below: for word-initial coda rows
        ' it chooses column 3 when it equals the target syllable length, and column 2 otherwise.
        Dim Cluster_CelUtterance As String = CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(6).Value     'cluster for utterance
        Dim PositionofVowelTargetSyllable, PositionofVowelUtteranceSyllable As Integer
        ' VowelPosition writes PositionofVowel only when it meets a V or a lone C, so the value is
        ' cleared before each call: a syllable with no vowel gets 0.
        PositionofVowel = 0
        ' VowelPosition reads its input from TargetWord_GetCV_Value_2, so each syllable is copied
        ' there before the call. PositionofVowel is saved right after each call because the next
        ' call overwrites it.
        TargetWord_GetCV_Value_2 = TargetSyllable_ClusterFilter
        VowelPosition()                                                                    'find position of vowel or first vowel in target syllable
        PositionofVowelTargetSyllable = PositionofVowel
        PositionofVowel = 0
        TargetWord_GetCV_Value_2 = UtteranceSyllable_ClusterFilter
        VowelPosition()                                                                    'find position of vowel or first vowel in utterance syllable
        PositionofVowelUtteranceSyllable = PositionofVowel
        ' Characters before the vowel position form the onset and characters after it the coda. A
        ' vowel at 1 means the target has no onset. A syllable left at 0 (no vowel) is not
        ' compared.
        If PositionofVowelTargetSyllable = 1 Then
            ' Target has no onset. If the utterance has one, all of it counts as an extra phoneme.
            ' If the utterance also starts with its vowel, no row is written.
            If PositionofVowelUtteranceSyllable > 1 Then
                ' Characters before the vowel form the onset. For example, utterance "spa" with
                ' its vowel at 3 gives Mid(s, 1, 2) = "sp".
                StringUtteranceSoundfoundinTarget = Mid(UtteranceSyllable_ClusterFilter, 1, PositionofVowelUtteranceSyllable - 1)
                ' A row is added to the bound table and then filled through the grid at index
                ' Rownumber_RuleList, so that counter must already equal the index of the row just
                ' added.
                IPAdefsDataSet.Rule_List.Rows.Add()
                Rule_List.Update()
                Rule_List.Rows(Rownumber_RuleList).Cells(0).Value = StringUtteranceSoundfoundinTarget
                ' Word-initial rules go in column 1 and medial or final rules in column 2. Any
                ' other column-4 value leaves only column 0 filled, but the counter still
                ' advances.
                If CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "I" Then                    'word position in column 4
                    Rule_List.Rows(Rownumber_RuleList).Cells(1).Value = "EP"                                                  'code for extra phoneme
                ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "M" Then
                    Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"                                                    'code for extra phoneme
                ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "F" Then
                    Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"
                End If
                Rownumber_RuleList += 1
            End If                                                                                                             'otherwise do nothing
        ElseIf PositionofVowelTargetSyllable > 1 And PositionofVowelUtteranceSyllable > 0 Then
            ' Equal vowel positions mean the onsets have the same length, so any difference in
            ' total length is a difference in the codas. Example: target "pat" and utterance "pa",
            ' both with the vowel at 2, have lengths 3 and 2.
            If PositionofVowelUtteranceSyllable = PositionofVowelTargetSyllable Then
                Dim TargetSyllableLength, UtteranceSyllableLength As Integer
                TargetSyllableLength = Len(TargetSyllable_ClusterFilter)
                UtteranceSyllableLength = Len(UtteranceSyllable_ClusterFilter)
                If Not TargetSyllableLength = UtteranceSyllableLength Then
                    If TargetSyllableLength > UtteranceSyllableLength Then
                        ' The utterance ends on its vowel, so it has no coda, and the whole target
                        ' coda is recorded as deleted.
                        If PositionofVowelUtteranceSyllable = UtteranceSyllableLength Then
                            ' Mid stops at the end of the string when the requested length runs
                            ' past it, so this gives everything after the vowel. For "pat" with
                            ' the vowel at 2, Mid("pat", 3, 3) = "t".
                            StringTargetSoundfoundinUtterance = Mid(TargetSyllable_ClusterFilter, PositionofVowelTargetSyllable + 1, TargetSyllableLength)
                            IPAdefsDataSet.Rule_List.Rows.Add()
                            Rule_List.Update()
                            Rule_List.Rows(Rownumber_RuleList).Cells(0).Value = StringTargetSoundfoundinUtterance
                            If CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "I" Then                               'word position in column 4
                                ' For word-initial position, the utterance cluster length decides
                                ' between column 3 and column 2.
                                If TargetSyllableLength = Len(Cluster_CelUtterance) Then
                                    Rule_List.Rows(Rownumber_RuleList).Cells(3).Value = "DEL"
                                Else
                                    Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "DEL"                                                                       'code for to be deleted
                                End If
                            ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "M" Then
                                Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "DEL"
                            ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "F" Then
                                ' For word-final position, column 3 is used when the utterance
                                ' vowel is its last character, and column 2 otherwise.
                                If PositionofVowelUtteranceSyllable = Len(UtteranceSyllable_ClusterFilter) Then
                                    Rule_List.Rows(Rownumber_RuleList).Cells(3).Value = "DEL"
                                Else
                                    Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "DEL"
                                End If
                            End If
                        Else
                            ' Both syllables have codas and the target's is longer, so this is
                            ' recorded as a substitution: column 0 holds the target coda and the
                            ' position column holds the utterance coda. Example: target "pant" and
                            ' utterance "pat" (vowels at 2) give "nt" replaced by "t".
                            StringUtteranceSoundfoundinTarget = Mid(UtteranceSyllable_ClusterFilter, PositionofVowelUtteranceSyllable + 1, UtteranceSyllableLength)
                            StringTargetSoundfoundinUtterance = Mid(TargetSyllable_ClusterFilter, PositionofVowelTargetSyllable + 1, TargetSyllableLength)
                            IPAdefsDataSet.Rule_List.Rows.Add()
                            Rule_List.Update()
                            Rule_List.Rows(Rownumber_RuleList).Cells(0).Value = StringTargetSoundfoundinUtterance
                            If CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "I" Then                              'word position in column 4
                                If TargetSyllableLength = Len(Cluster_CelUtterance) Then
                                    Rule_List.Rows(Rownumber_RuleList).Cells(3).Value = StringUtteranceSoundfoundinTarget
                                Else
                                    Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = StringUtteranceSoundfoundinTarget
                                End If
                            ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "M" Then
                                Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = StringUtteranceSoundfoundinTarget
                            ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "F" Then
                                ' The final-position column test checks whether the vowel position
                                ' plus the utterance coda length reaches the end of the utterance
                                ' syllable.
                                If PositionofVowelUtteranceSyllable + Len(StringUtteranceSoundfoundinTarget) = Len(UtteranceSyllable_ClusterFilter) Then
                                    Rule_List.Rows(Rownumber_RuleList).Cells(3).Value = StringUtteranceSoundfoundinTarget
                                Else
                                    Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = StringUtteranceSoundfoundinTarget
                                End If
                            End If
                        End If
                        ' Shared by both branches above, because each of them adds exactly one
                        ' row.
                        Rownumber_RuleList += 1
                    ElseIf TargetSyllableLength < UtteranceSyllableLength Then
                        ' The utterance is longer. Both codas are taken here, before the branch,
                        ' because both branches below use them.
                        StringUtteranceSoundfoundinTarget = Mid(UtteranceSyllable_ClusterFilter, PositionofVowelUtteranceSyllable + 1, UtteranceSyllableLength)
                        StringTargetSoundfoundinUtterance = Mid(TargetSyllable_ClusterFilter, PositionofVowelTargetSyllable + 1, TargetSyllableLength)
                        ' The target ends on its vowel, so the whole utterance coda is extra.
                        ' Example: target "pa" and utterance "pat" give "t" with "EP".
                        If PositionofVowelTargetSyllable = TargetSyllableLength Then
                            IPAdefsDataSet.Rule_List.Rows.Add()
                            Rule_List.Update()
                            Rule_List.Rows(Rownumber_RuleList).Cells(0).Value = StringUtteranceSoundfoundinTarget
                            If CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "I" Then                      'word position in column 4
                                If TargetSyllableLength = Len(Cluster_CelUtterance) Then
                                    Rule_List.Rows(Rownumber_RuleList).Cells(3).Value = "EP"
                                Else
                                    Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"
                                End If
                            ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "M" Then
                                Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"                                                    'code for extra phoneme
                            ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "F" Then
                                If PositionofVowelUtteranceSyllable + Len(StringUtteranceSoundfoundinTarget) = Len(UtteranceSyllable_ClusterFilter) Then
                                    Rule_List.Rows(Rownumber_RuleList).Cells(3).Value = "EP"
                                Else
                                    Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"
                                End If
                            End If
                            Rownumber_RuleList += 1
                        Else
                            ' Both syllables have codas. Only the utterance coda characters that
                            ' do not occur in the target coda are reported. Example: target "pat"
                            ' and utterance "past" give codas "t" and "st", and only "s" is extra.
                            If PositionofVowelTargetSyllable < TargetSyllableLength Then
                                Utterance_MatchPhonemeInSyllable = StringUtteranceSoundfoundinTarget
                                Target_MatchPhonemeInSyllable = StringTargetSoundfoundinUtterance                 'target syllable or word and utterance syllable
                                ' The helper sets MatchFound_MatchFoundinSyllable only when some
                                ' utterance character is missing from the target. A coda built
                                ' only from target characters therefore adds no row.
                                MatchPhonemeInCluster()
                                If MatchFound_MatchFoundinSyllable Then
                                    IPAdefsDataSet.Rule_List.Rows.Add()
                                    Rule_List.Update()
                                    ' At this point the shared field has been overwritten by
                                    ' MatchPhonemeInCluster and holds only the unmatched
                                    ' characters.
                                    Rule_List.Rows(Rownumber_RuleList).Cells(0).Value = Utterance_MatchPhonemeInSyllable
                                    If CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "I" Then              'word position
                                        If TargetSyllableLength = Len(Cluster_CelUtterance) Then
                                            Rule_List.Rows(Rownumber_RuleList).Cells(3).Value = "EP"
                                        Else
                                            Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"
                                        End If
                                    ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "M" Then
                                        Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"
                                    ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "F" Then
                                        If PositionofVowelUtteranceSyllable + Len(StringUtteranceSoundfoundinTarget) = Len(UtteranceSyllable_ClusterFilter) Then
                                            Rule_List.Rows(Rownumber_RuleList).Cells(3).Value = "EP"
                                        Else
                                            Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"
                                        End If
                                    End If
                                    Rownumber_RuleList += 1
                                End If
                            End If
                        End If
                    End If                                                                                               'otherwise do nothing
                End If
            ElseIf PositionofVowelUtteranceSyllable <> PositionofVowelTargetSyllable Then
                ' The utterance onset is longer. Example: target "pa" (vowel at 2) and utterance
                ' "spa" (vowel at 3) give onsets "p" and "sp", so "s" is extra.
                If PositionofVowelUtteranceSyllable > PositionofVowelTargetSyllable Then
                    StringUtteranceSoundfoundinTarget = Mid(UtteranceSyllable_ClusterFilter, 1, PositionofVowelUtteranceSyllable - 1)
                    StringTargetSoundfoundinUtterance = Mid(TargetSyllable_ClusterFilter, 1, PositionofVowelTargetSyllable - 1)

                    Utterance_MatchPhonemeInSyllable = StringUtteranceSoundfoundinTarget
                    Target_MatchPhonemeInSyllable = StringTargetSoundfoundinUtterance
                    MatchPhonemeInCluster()
                    If MatchFound_MatchFoundinSyllable Then
                        IPAdefsDataSet.Rule_List.Rows.Add()
                        Rule_List.Update()
                        Rule_List.Rows(Rownumber_RuleList).Cells(0).Value = Utterance_MatchPhonemeInSyllable
                        If CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "I" Then
                            ' InitialPosition is set by MatchPhonemeInCluster. It is true only
                            ' when the last unmatched character is the first character of the
                            ' utterance onset. Such word-initial rows go in column 1, and all
                            ' others go in column 2.
                            If InitialPosition Then
                                Rule_List.Rows(Rownumber_RuleList).Cells(1).Value = "EP"
                            Else
                                Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"
                            End If
                        ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "M" Then
                            Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"
                        ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "F" Then
                            Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "EP"
                        End If
                        Rownumber_RuleList += 1
                    End If
                ElseIf PositionofVowelUtteranceSyllable < PositionofVowelTargetSyllable Then
                    ' The utterance has no onset, so the whole target onset is recorded as
                    ' deleted. Example: target "spa" and utterance "a" give "sp" with "DEL".
                    If PositionofVowelUtteranceSyllable = 1 Then

                        StringTargetSoundfoundinUtterance = Mid(TargetSyllable_ClusterFilter, 1, PositionofVowelTargetSyllable - 1)
                        IPAdefsDataSet.Rule_List.Rows.Add()
                        Rule_List.Update()
                        Rule_List.Rows(Rownumber_RuleList).Cells(0).Value = StringTargetSoundfoundinUtterance
                        If CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "I" Then
                            Rule_List.Rows(Rownumber_RuleList).Cells(1).Value = "DEL"
                        ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "M" Then
                            Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "DEL"
                        ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "F" Then
                            Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = "DEL"

                        End If
                        Rownumber_RuleList += 1
                    Else
                        ' Both syllables have onsets and the utterance's is shorter. The whole
                        ' utterance onset is stored as the substitute, with no character matching.
                        ' Example: "spa" and "pa" give "sp" replaced by "p".
                        StringTargetSoundfoundinUtterance = Mid(TargetSyllable_ClusterFilter, 1, PositionofVowelTargetSyllable - 1)
                        StringUtteranceSoundfoundinTarget = Mid(UtteranceSyllable_ClusterFilter, 1, PositionofVowelUtteranceSyllable - 1)

                        IPAdefsDataSet.Rule_List.Rows.Add()
                        Rule_List.Update()
                        Rule_List.Rows(Rownumber_RuleList).Cells(0).Value = StringTargetSoundfoundinUtterance
                        If CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "I" Then
                            Rule_List.Rows(Rownumber_RuleList).Cells(1).Value = StringUtteranceSoundfoundinTarget
                        ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "M" Then
                            Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = StringUtteranceSoundfoundinTarget
                        ElseIf CurrentDatagridview.Rows(RowNumber_CompareTargetandUtterance).Cells(4).Value = "F" Then
                            Rule_List.Rows(Rownumber_RuleList).Cells(2).Value = StringUtteranceSoundfoundinTarget

                        End If
                        Rownumber_RuleList += 1
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Input comes from Utterance_MatchPhonemeInSyllable and Target_MatchPhonemeInSyllable. Results
    ''' come back through MatchFound_MatchFoundinSyllable (true when at least one utterance
    ''' character is absent from the target), InitialPosition, and the utterance field itself. An
    ''' empty utterance string leaves both flags False.
    ''' </summary>
    Public Sub MatchPhonemeInCluster()
        Dim PositionofPhonemeFound As Integer
        Dim CounterLength As Integer = 1
        ' Tracks the 1-based index of the last unmatched character. CounterLength is the running
        ' index.
        PositionofPhonemeFound = 1
        Dim PhonemesNotfound_MatchPhonemeInCluster As String = ""
        'If it is a cluster in the target word to which an insertion is to be added
        'compare the target word cluster with the string of the utterance
        'If the Utterance Cluster does not contain any part of the target cluster
        'then set the string of missing text = to the uterance cluster
        'if the utterance cluster cotains some part of the target cluster then remove
        'those parts that match the utterance Cluster from the target cluster and
        'set the remaining phoneme(s) as missing
        MatchFound_MatchFoundinSyllable = False
        Dim Found_MatchPhonemeInCluster As Boolean = False
        ' Both output flags are reset on every call, so results from an earlier call never carry
        ' over.
        InitialPosition = False
        ' Strings are compared one Char at a time. A symbol made of several code units is matched
        ' unit by unit, and a repeated utterance character is matched again against the same
        ' target character.
        For Each UtteranceItem As Char In Utterance_MatchPhonemeInSyllable
            Found_MatchPhonemeInCluster = False
            For Each clusterItem As Char In Target_MatchPhonemeInSyllable
                ' After the first hit the remaining target characters are still looped over, but
                ' they no longer change the result.
                If Found_MatchPhonemeInCluster = False Then
                    If UtteranceItem = clusterItem Then
                        Found_MatchPhonemeInCluster = True
                    End If
                End If
            Next
            If Not Found_MatchPhonemeInCluster Then
                MatchFound_MatchFoundinSyllable = True
                ' This is overwritten on every miss, so after the loop it holds the index of the
                ' last unmatched character.
                PositionofPhonemeFound = CounterLength
                PhonemesNotfound_MatchPhonemeInCluster &= UtteranceItem
            End If
            CounterLength += 1
        Next
        If MatchFound_MatchFoundinSyllable = True Then
            ' The input field is replaced with only the unmatched characters, in order. Callers
            ' read this field afterwards as the extra sound.
            Utterance_MatchPhonemeInSyllable = PhonemesNotfound_MatchPhonemeInCluster
            ' True only if the last unmatched character is at index 1, which means the first
            ' character is the only one unmatched. Utterance "spr" against target "pr" gives "s"
            ' and True. Utterance "sp" against target "s" gives "p" and False.
            If PositionofPhonemeFound = 1 Then
                InitialPosition = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Works on the string in TargetWord_GetCV_Value_2 and sets PositionofVowel as a 1-based
    ''' position, which matches the Mid calls in ClusterFilter. The caller must clear
    ''' PositionofVowel first, because a string with no V leaves it unchanged.
    ''' </summary>
    Public Sub VowelPosition()                                                                'Determine Vowel positions within first CVValue returned by GetCVvalue
        StartCharPos = 1                                                                    'set starting position to first character in text
        ' GetCV_Value_2 takes no arguments and CV_Value is read after it returns, so the two
        ' communicate only through shared fields. StartCharPos counts the loop's steps, one per
        ' character.
        For Each ComponentChar As Char In TargetWord_GetCV_Value_2                            'if the character is a V then set this as the vowel position

            GetCV_Value_2()                                                                 'Determine the CV value for each unit of text as returned and set the CV_Value variable to this CV value
            ' Each V overwrites the value, so the result is the position reached on the last step
            ' that gave V.
            If CV_Value = "V" Then                                                         'if a V then set PositionofVowel variable to this position in the string
                PositionofVowel = StartCharPos
            End If
            ' A one-character syllable classed as C gets position 2. This puts the vowel just
            ' after it, so ClusterFilter treats that character as an onset, for example Mid(s, 1,
            ' 1).
            If Len(TargetWord_GetCV_Value_2) = 1 And CV_Value = "C" Then
                PositionofVowel = 2                                                         'if not a v but a C and only a vowel then this is a postion following
            End If                                                                          'the consonant
            StartCharPos += 1                                                               'increment character counter as CVvalue returned has advanced to next position
        Next
    End Sub
    ''' <summary>
    ''' Results go to columns 10–12 of the IPA definitions grid. OrderedRuleList and FilterRuleList
    ''' both advance these column fields by three, so they are reset here before every run.
    ''' </summary>
    Public Sub PhonemeSubstitutionsRuleList()                            'Create Input variables and call OrderedRuleList()
        CurrentDataGridView_OrderedRuleList = IPA_DefsDataGridView       'combine individual IPA phonemes in the same table into the correct positional notation
        ColumnNumber_CurrentDataTable = 10                               'in rule_List adjacent columns so that the last input is entered first to enable
        ColumnNumber_FilterRuleList = 10                                 'sequences of the same code to be identified, the number of notations found and then
        OrderedRuleList()                                                'the most prominant code only entered.
    End Sub

    ''' <summary>
    ''' The same process runs on the clusters grid, writing columns 5–7. Both column fields are
    ''' reset for the same reason.
    ''' </summary>
    Public Sub ClusterRuleList()
        CurrentDataGridView_OrderedRuleList = ClustersDataGridView
        ColumnNumber_CurrentDataTable = 5
        ColumnNumber_FilterRuleList = 5
        OrderedRuleList()
    End Sub

    ''' <summary>
    ''' For each of three passes, every row of the chosen grid collects the values of the matching
    ''' Rule_List rows from one rule column. The text is written to the matching target column, and
    ''' the three columns are then condensed by FilterRuleList.
    ''' </summary>
    Public Sub OrderedRuleList()                                                          'combine individual IPA phonemes into the correct positional notation
        Dim RowNumberRuleList, RownumberCurrentDatagridview As Integer                    'in rule_List adjacent so that the last input is entered first
        Dim RowCountRuleList, RowCountCurrentDatagridview, CounterThirdColumn As Integer  'this enables sequences of the same code to be identified and ti be
                                                                                          'replaced by the most prominant code.
        RownumberCurrentDatagridview = 0
        RowNumberRuleList = 0
        ' Both row counts leave out the last grid row, so that row is never read or written.
        RowCountRuleList = Rule_List.Rows.Count - 1
        RowCountCurrentDatagridview = CurrentDataGridView_OrderedRuleList.Rows.Count - 1
        CounterThirdColumn = 1
        ' Pass n reads rule column n and writes target column start+n−1. Initial, medial and final
        ' rules therefore land in three adjacent columns.
        For CounterOrderedRuleList As Integer = 1 To 3
            RownumberCurrentDatagridview = 0
            For iCurrent As Integer = 1 To RowCountCurrentDatagridview
                ' "0" is written first, so an entry with no matching rule keeps "0".
                ' FilterRuleList later skips that character.
                CurrentDataGridView_OrderedRuleList.Rows(RownumberCurrentDatagridview).Cells(ColumnNumber_CurrentDataTable).Value = "0"
                Dim CurrentItem As String = CurrentDataGridView_OrderedRuleList.Rows(RownumberCurrentDatagridview).Cells(0).Value
                Dim CurrentThirdColumnItem As String = ""
                RowNumberRuleList = 0
                For iRuleList As Integer = 1 To RowCountRuleList
                    Dim ItemRuleList As String = Rule_List.Rows(RowNumberRuleList).Cells(0).Value
                    ' A rule row counts only if its column 0 equals the grid entry's column 0 and
                    ' the check on the current rule column passes.
                    If CurrentItem = ItemRuleList And Not Rule_List.Rows(RowNumberRuleList).Cells(CounterThirdColumn).ValueType.Name = "DBNull" Then 'CounterThirdColumn is the column to be filtered to get the third input highest to first in order of significance
                        ' Each value is put in front of the earlier ones, so later rule rows come
                        ' first. Rows with "EP" and then "DEL" for "p" build "EP " and then "DEL
                        ' EP ".
                        CurrentThirdColumnItem = Rule_List.Rows(RowNumberRuleList).Cells(CounterThirdColumn).Value + " " + CurrentThirdColumnItem 'counter counts each column in sequence starting at the highest value
                        ' Written on every match, so the cell holds the full list once the loop
                        ' over the rule rows ends.
                        CurrentDataGridView_OrderedRuleList.Rows(RownumberCurrentDatagridview).Cells(ColumnNumber_CurrentDataTable).Value = CurrentThirdColumnItem
                    End If
                    RowNumberRuleList += 1
                Next
                RownumberCurrentDatagridview += 1
            Next
            ' These fields are left three past their start values. Callers must reset them before
            ' the next run.
            ColumnNumber_CurrentDataTable += 1
            CounterThirdColumn += 1
        Next
        ' FilterRuleList starts at ColumnNumber_FilterRuleList, which the wrapper set to the same
        ' starting column.
        FilterRuleList()
    End Sub

    ''' <summary>
    ''' For the three columns written by OrderedRuleList, each non-null cell is rewritten as a
    ''' comma-separated list in three passes. The first pass masks repeated "DE" sequences, the
    ''' second masks repeated characters, and the third collects the remaining tokens.
    ''' </summary>
    Public Sub FilterRuleList()                                                           'remove the unvoiced Affricates ("tʃ"," d͡ʒ") as only their voiced counterparts need
        Dim UtteranceItemCurrent As String = ""
        Dim RowCounterIPA_DefsDataGridView As Integer
        RowCounterIPA_DefsDataGridView = IPA_DefsDataGridView.Rows.Count - 1
        Dim RowCounterCurrentOrdered As Integer = CurrentDataGridView_OrderedRuleList.Rows.Count - 1
        Dim i, j As Integer
        Dim IKey As String
        Dim UtteranceItemCluster As String
        Dim NewKeyFirstChar As String 'if first positionis not none then first char is not equal to space or digit so extract first 3 characters
        Dim LengthOfMissingUtteranceMore As String = ""
        Dim j_Counter As Integer = 0
        For ColumnCounter As Integer = 1 To 3
            j_Counter = 0
            For PositionCounter As Integer = 1 To RowCounterCurrentOrdered                                'for every row in the current ordered datagridview
                ' Cells whose value is DBNull are left as they are.
                If Not TypeName(CurrentDataGridView_OrderedRuleList.Rows(j_Counter).Cells(ColumnNumber_FilterRuleList).Value) = "DBNull" Then
                    UtteranceItemCurrent = CurrentDataGridView_OrderedRuleList.Rows(j_Counter).Cells(ColumnNumber_FilterRuleList).Value  'set the current utterance symbol to SymbolsArray value in current datagridview's current cell
                    i = 1
                    LengthOfMissingUtteranceMore = ""
                    'if the current cell value is not empty then make it to the uterance phoneme values
                    ' for each unit of text
                    Dim DiaresisFound As Boolean = False
                    ' Every "DE" after the first is masked with "***" over three characters. Only
                    ' the first "DEL" stays readable, and the next pass then treats the masked
                    ' letters as "*". Example: "DEL DEL " becomes "DEL *** ".
                    For Each DiaresisItem As Char In UtteranceItemCurrent ' replace affricate includes with only include the dipthong if not required otherwise get error when removing characters from asterisked letters in double do loops below
                        If CStr(DiaresisItem) = "D" And Mid(UtteranceItemCurrent, i + 1, 1) = "E" Then
                            If DiaresisFound Then
                                Dim NewLength As Integer = 1
                                If i + 3 >= Len(UtteranceItemCurrent) Then
                                    NewLength = 1
                                Else
                                    NewLength = Len(UtteranceItemCurrent) - (i + 3)
                                End If
                                UtteranceItemCurrent = Mid(UtteranceItemCurrent, 1, i - 1) & "***" & Mid(UtteranceItemCurrent, i + 3, NewLength)
                            End If
                            DiaresisFound = True
                        End If
                        i += 1
                    Next
                    i = 1
                    ' Second pass. After the first occurrence of a character, each later copy is
                    ' replaced by "*". GetCharLength is called here as well, but the comparison
                    ' key is the single character at i.
                    For ii As Integer = 1 To Len(UtteranceItemCurrent)
                        Character_GetCharLength = UtteranceItemCurrent
                        CurrentPosition = i
                        GetCharLength()
                        Dim ThreeCharacters As String = Mid(UtteranceItemCurrent, i, 1)
                        Dim CurrentNewItem As String = Mid(UtteranceItemCurrent, i, 3)  'remove "DEL " from string ordered rulelist

                        Dim CurrentTwoCharacters As String = Mid(UtteranceItemCurrent, i, 2)
                        If ThreeCharacters = " " Then
                        ElseIf CurrentNewItem = "DEL" Then
                            i += 2
                        ElseIf CurrentTwoCharacters = "EP" Then
                            i += 1
                        Else
                            ' Later copies are replaced in place, and the string length does not
                            ' change, so i and j still point at the same positions. Example: "p t
                            ' p " becomes "p t * ".
                            j = i + 1
                            For jj As Integer = 1 To (Len(UtteranceItemCurrent) - i)
                                UtteranceItemCluster = Mid(UtteranceItemCurrent, j, 1)
                                If ThreeCharacters = UtteranceItemCluster Then
                                    UtteranceItemCurrent = Mid(UtteranceItemCurrent, 1, (j - 1)) & "*" & Mid(UtteranceItemCurrent, j + 1, Len(UtteranceItemCurrent) - (j - 1))
                                End If
                                j = j + 1

                            Next
                        End If
                        i += 1
                    Next

                    'need to itterrate through each affricate entry in table and check if first positining is the affricate symbol
                    'as this denotes a change in the symbol
                    'need to itterrate through utterance due to IPA_DefsDataGridView having an indexing issue
                    Dim k As Integer = 1
                    ' Third pass. The index k walks the masked string and may jump past
                    ' multi-character tokens. Each kept token is added to
                    ' LengthOfMissingUtteranceMore.
                    Dim counter As Integer = 0
                    Dim CounterAffricate As Integer = 0
                    Dim RowCounterAffricatesTable As Integer = 0
                    RowCounterAffricatesTable = AffricatesTable.Rows.Count
                    Dim FirstCharAffricateTable As String = ""
                    Dim AffricateSecondChar As String = ""
                    Dim AffricateFound As Boolean = False
                    Dim AffricateDeleted As Boolean = False
                    LengthOfMissingUtteranceMore = ""
                    For jjj As Integer = 1 To Len(UtteranceItemCurrent)
                        NewKeyFirstChar = Mid(UtteranceItemCurrent, k, 1)
                        ' Masked characters, the "0" placeholder and spaces add nothing to the
                        ' output.
                        If NewKeyFirstChar = "*" Then

                        ElseIf NewKeyFirstChar = "0" Then
                        ElseIf NewKeyFirstChar = " " Then
                        Else
                            Character_GetCharLength = UtteranceItemCurrent
                            CurrentPosition = k
                            GetCharLength()
                            ' The token runs from k up to the next space, using CharLength from
                            ' GetCharLength. In "DEL EP " at k = 1, the token is "DEL".
                            NewKeyFirstChar = Mid(UtteranceItemCurrent, k, CharLength)
                            counter = 0

                            Dim AddtoLengthOfMissingUtterance As Boolean = False
                            ' The token is kept if it equals column 0 of any IPA definitions row,
                            ' leaving out the grid's last row.
                            For i1 As Integer = 1 To RowCounterIPA_DefsDataGridView
                                IKey = IPA_DefsDataGridView.Rows(counter).Cells(0).Value
                                If NewKeyFirstChar = IKey Then
                                    AddtoLengthOfMissingUtterance = True

                                End If
                                counter += 1
                            Next
                            CounterAffricate = 0
                            For AffricateCounter As Integer = 1 To RowCounterAffricatesTable

                                AffricateSecondChar = AffricatesTable.Rows(CounterAffricate).Cells(1).Value
                                FirstCharAffricateTable = AffricatesTable.Rows(CounterAffricate).Cells(0).Value
                                ' An affricate is detected when the token equals column 1 of an
                                ' affricate row and the two characters at k equal that row's
                                ' column 0. The token is then cut to those two characters.
                                If NewKeyFirstChar = AffricateSecondChar AndAlso Mid(UtteranceItemCurrent, k, 2) = FirstCharAffricateTable Then
                                    Dim addLength As Integer = 2
                                    NewKeyFirstChar = Mid(UtteranceItemCurrent, k, addLength)

                                    AffricateFound = True
                                End If
                                CounterAffricate += 1
                            Next
                            ' A token longer than one character that is not an affricate is kept
                            ' anyway, so "DEL" and "EP" reach the output. The flag is set so that
                            ' k jumps past the token.
                            If AffricateFound = False And CharLength > 1 Then
                                AddtoLengthOfMissingUtterance = True
                                AffricateDeleted = True
                            End If

                            If AddtoLengthOfMissingUtterance Then
                                ' Each kept token is followed by ", ", and the trailing one is
                                ' trimmed after the loop.
                                LengthOfMissingUtteranceMore &= NewKeyFirstChar & ", "
                            End If
                        End If
                        ' Step size: an affricate moves k by 2, a flagged multi-character token by
                        ' CharLength, and anything else by 1.
                        If AffricateFound Then
                            k = k + 1 'standard increaase for 1 character
                            AffricateFound = False
                        ElseIf AffricateDeleted Then
                            k = k + (CharLength - 1) 'if cluster character found more than once, need to ensure that multiple cluster characters are deleted
                            AffricateDeleted = False
                        End If
                        k += 1
                    Next
                    ' Scans back from the end to the last comma and cuts the text just before it,
                    ' which removes the trailing ", ". Example: "DEL, p, " becomes "DEL, p".
                    Dim LastCharacterPos As Integer = Len(LengthOfMissingUtteranceMore)
                    Dim CharacterFound As Boolean = False
                    If Len(LengthOfMissingUtteranceMore) > 1 Then
                        While CharacterFound = False
                            Dim LengthMissinCharacter As Char = CChar(Mid(LengthOfMissingUtteranceMore, LastCharacterPos, 1))
                            If CStr(LengthMissinCharacter) = "," Then
                                CharacterFound = True
                            Else
                                LastCharacterPos -= 1
                            End If
                            If LastCharacterPos = 0 Then
                                CharacterFound = True
                            End If
                        End While
                        LengthOfMissingUtteranceMore = Mid(LengthOfMissingUtteranceMore, 1, LastCharacterPos - 1)
                    End If
                    ' The cell is overwritten in every case. A cell with nothing kept, such as
                    ' "0", becomes an empty string.
                    CurrentDataGridView_OrderedRuleList.Rows(j_Counter).Cells(ColumnNumber_FilterRuleList).Value = LengthOfMissingUtteranceMore
                End If
                j_Counter += 1
            Next
            ' Moves to the next of the three adjacent columns, so this field also ends three past
            ' its start.
            ColumnNumber_FilterRuleList += 1
        Next
    End Sub

    ''' <summary>
    ''' Reads Character_GetCharLength and CurrentPosition and sets CharLength to the number of
    ''' characters from CurrentPosition up to the next space. For "DEL EP " from position 1 it gives
    ''' 3, and from position 5 it gives 2.
    ''' </summary>
    Public Sub GetCharLength()
        Dim LengthCounterStart As Integer
        Dim CharacterFound As Boolean = False
        LengthCounterStart = CurrentPosition
        ' CharLength stays 1 when no space follows before the end of the string, because Mid
        ' returns "" beyond the end. If the character at CurrentPosition is itself a space, the
        ' result is 0.
        CharLength = 1
        ' The loop bound is the string length, so the scan never needs more steps than that.
        For LengthCounterEnd As Integer = 1 To Len(Character_GetCharLength)
            Dim Character As String = Mid(Character_GetCharLength, LengthCounterStart, 1)
            If CharacterFound = False Then
                If Character = " " Then
                    CharLength = LengthCounterEnd - 1
                    CharacterFound = True
                Else
                    If Not Character = " " Then
                        LengthCounterStart += 1
                    End If
                End If
            End If


        Next
    End Sub

    ''' <summary>
    ''' Every IPA definitions row whose column 0 matches a phoneme in SelectedLanguage_Phonemes gets
    ''' Form1.Language_Selected in column 13. Rows that do not match are left unchanged, so marks
    ''' from an earlier language stay in place.
    ''' </summary>
    Public Sub MarkSelectedLanguageinIPADefinitionsDataTable()
        Dim SelectedLanguageTableRowCount, RowCounterIPADefinitions As Integer
        Dim SelectedLanguage_SelectedLanguageTable As String
        Dim SelectedLanguage_IPADefs As String
        Dim jCounter As Integer = 0
        ' Both counts leave out the last grid row, so neither table's last row is compared.
        SelectedLanguageTableRowCount = SelectedLanguage_Phonemes.Rows.Count - 1
        RowCounterIPADefinitions = IPA_DefsDataGridView.Rows.Count - 1
        jCounter = 0

        Dim CounterSelectedLanguageSelectedLanguageTable As Integer = 0
        ' Every language phoneme is compared against every definition row. A phoneme listed twice
        ' just writes the same mark again.
        For SelectedLanguageRow As Integer = 1 To SelectedLanguageTableRowCount
            SelectedLanguage_SelectedLanguageTable = SelectedLanguage_Phonemes.Rows(CounterSelectedLanguageSelectedLanguageTable).Cells(0).Value
            jCounter = 0
            For IPAdefsCounter As Integer = 1 To RowCounterIPADefinitions
                SelectedLanguage_IPADefs = IPA_DefsDataGridView.Rows(jCounter).Cells(0).Value
                If SelectedLanguage_IPADefs = SelectedLanguage_SelectedLanguageTable Then
                    IPA_DefsDataGridView.Rows(jCounter).Cells(13).Value = Form1.Language_Selected
                End If
                jCounter += 1
            Next
            CounterSelectedLanguageSelectedLanguageTable += 1
        Next
    End Sub

End Class
