Partial Public Class Analysis_Form
    Inherits System.Windows.Forms.Form


    Sub ClusterCount()
        Dim NextEntry As String
        Dim MatchedEntry As String
        Dim CountWordinitial As Integer = 0
        Dim CountWordfinal As Integer
        Dim matchfound As Boolean
        Dim q As Integer
        Dim r As Integer
        Dim z As Integer
        Dim TestWord As String = ""
        Dim Testcluster As String
        Dim noRows1 As Integer
        Dim indexword As Integer
        Dim NextWord As String
        Dim x As Integer
        Dim CountOnsetCluster As Integer
        Dim w As Integer
        Dim s As Integer
        'Will count the instances of each cluster in a word
        'The word-initial clullsters will be given first priority and checked first

        noRows1 = ClustersDataGridView.Rows.Count

        indexword = 0
        Dim WordPointer As Integer = 0

        ' The loop stops one short of the row count, so the last grid row is never counted. That
        ' row is the blank entry row when adding rows is enabled.
        For x = 1 To noRows1 - 1

            TestWord = ClustersDataGridView.Rows(indexword).Cells(0).Value

            CountWordinitial = 0
            WordPointer = 0
            CountOnsetCluster = Len(TestWord)


            For q = 1 To Form1.noRows - 1 'Go through the entire spread sheet containing the words

                NextWord = Form1.DataGridView1.Rows(WordPointer).Cells(0).Value

                ' Words of one or two characters are never counted, even against a one-character
                ' cluster.
                If Len(NextWord) > 2 Then
                    Testcluster = Mid(NextWord, 1, CountOnsetCluster)

                    If TestWord = Testcluster Then
                        CountWordinitial = CountWordinitial + 1

                    End If
                End If

                WordPointer = WordPointer + 1
            Next
            ClustersDataGridView.Item(3, indexword).Value = CountWordinitial
            indexword = indexword + 1
        Next

        indexword = 0
        WordPointer = 0
        For w = 1 To noRows1 - 1

            TestWord = ClustersDataGridView.Rows(indexword).Cells(0).Value

            CountWordfinal = 0
            WordPointer = 0
            CountOnsetCluster = Len(TestWord)


            For s = 1 To Form1.noRows - 1 'Go through the entire spread sheet containing the words

                NextWord = Form1.DataGridView1.Rows(WordPointer).Cells(0).Value

                If Len(NextWord) > 2 Then

                    ' Mid throws when its start is below 1, so words shorter than the cluster are
                    ' skipped. For "kasta" and a cluster of length 2, the start is 5 - 1 = 4,
                    ' giving "ta".
                    If Len(NextWord) - (CountOnsetCluster - 1) > 0 Then


                        Testcluster = Mid(NextWord, Len(NextWord) - (CountOnsetCluster - 1), CountOnsetCluster)

                        If TestWord = Testcluster Then
                            CountWordfinal = CountWordfinal + 1

                        End If

                    End If
                End If
                WordPointer = WordPointer + 1
            Next
            ClustersDataGridView.Item(4, indexword).Value = CountWordfinal
            indexword = indexword + 1
        Next


        ' Both counting passes must finish before these subtraction passes, because each row
        ' subtracts the unadjusted counts of the rows below it.
        matchfound = False 'Let's start with a clean slate and while no match has been found yet, matchfound = false

        q = ClustersDataGridView.Rows.Count

        Dim CountPointer As Integer = 0
        Dim secondpointer As Integer = 0
        Dim CountMatch As Integer = 0
        Dim MatchedCount As Integer = 0
        Dim ClusteroCurrentLen As Integer

        ' Each cluster row loses the raw word-initial count of the first later row that begins
        ' with it and has a count above zero. This stops words that start with a longer cluster
        ' from being counted again under its prefix. Rows are handled top down while later rows
        ' are still raw, so s=15, st=10, str=4 becomes s=5, st=6, str=4.
        For r = 1 To q - 1
            matchfound = False
            CountMatch = 0
            MatchedCount = 0
            secondpointer = CountPointer + 1
            MatchedEntry = ClustersDataGridView.Rows(CountPointer).Cells(0).Value
            ClusteroCurrentLen = Len(ClustersDataGridView.Rows(CountPointer).Cells(0).Value)

            For z = 1 To q - CountPointer - 1
                NextEntry = Mid(ClustersDataGridView.Rows(secondpointer).Cells(0).Value, 1, ClusteroCurrentLen)
                If NextEntry = MatchedEntry Then
                    If ClustersDataGridView.Rows(secondpointer).Cells(3).Value > 0 Then
                        CountMatch = CountMatch + 1
                        matchfound = True
                        ' Only the first qualifying later row is subtracted. Further longer
                        ' clusters sharing the same prefix raise CountMatch but are not
                        ' subtracted.
                        If CountMatch < 2 Then
                            MatchedCount = ClustersDataGridView.Rows(secondpointer).Cells(3).Value
                        End If
                    End If
                End If
                secondpointer = secondpointer + 1
            Next

            If matchfound = True Then ClustersDataGridView.Rows(CountPointer).Cells(3).Value = ClustersDataGridView.Rows(CountPointer).Cells(3).Value - MatchedCount
            CountPointer = CountPointer + 1
        Next

        CountPointer = 0

        ' This is the same subtraction for the word-final counts in column 4, matched by the
        ' trailing characters of each later entry: ks loses the final count of lks.
        For r = 1 To q - 1


            matchfound = False
            CountMatch = 0
            MatchedCount = 0
            secondpointer = CountPointer + 1
            MatchedEntry = ClustersDataGridView.Rows(CountPointer).Cells(0).Value
            ClusteroCurrentLen = Len(ClustersDataGridView.Rows(CountPointer).Cells(0).Value)

            For z = 1 To q - CountPointer - 1
                NextEntry = Strings.Right(ClustersDataGridView.Rows(secondpointer).Cells(0).Value, ClusteroCurrentLen)
                If NextEntry = MatchedEntry Then
                    If ClustersDataGridView.Rows(secondpointer).Cells(4).Value > 0 Then
                        CountMatch = CountMatch + 1
                        matchfound = True
                        If CountMatch < 2 Then
                            MatchedCount = ClustersDataGridView.Rows(secondpointer).Cells(4).Value
                        End If
                    End If
                End If
                secondpointer = secondpointer + 1
            Next

            If matchfound = True Then ClustersDataGridView.Rows(CountPointer).Cells(4).Value = ClustersDataGridView.Rows(CountPointer).Cells(4).Value - MatchedCount
            CountPointer = CountPointer + 1
        Next

    End Sub
    ''' <summary>
    ''' Copies columns 0 and 1 of all but the last word-list row into TempDataGridView, which needs
    ''' at least two columns.
    ''' </summary>
    Sub TransfertoTemp()
        Dim counter As Integer
        Dim ColumnCounter As Integer
        Dim noRows As Integer
        noRows = Form1.DataGridView1.Rows.Count - 1
        counter = 0
        ColumnCounter = 0 'Reset pointer
        TempDataGridView.Rows.Clear()


        For noColumns = 1 To 2
            counter = 0

            For count = 1 To noRows

                ' Rows are added only during the first column pass. The second pass fills column 1
                ' of those same rows.
                If ColumnCounter = 0 Then
                    TempDataGridView.Rows.Add()
                End If

                TempDataGridView.Rows(counter).Cells(ColumnCounter).Value = Form1.DataGridView1.Rows(counter).Cells(ColumnCounter).Value
                counter = counter + 1
            Next
            ColumnCounter = ColumnCounter + 1

        Next

    End Sub
    ''' <summary>
    ''' Writes columns 0 and 1 back row for row, so the word list must still have at least as many
    ''' rows as when TransfertoTemp ran.
    ''' </summary>
    Sub TransferFromTemp()
        Dim counter As Integer
        Dim ColumnCounter As Integer
        Dim noRows As Integer
        noRows = Form1.DataGridView1.Rows.Count - 1
        counter = 0
        ColumnCounter = 0 'Reset pointer


        For noColumns = 1 To 2
            counter = 0

            For count = 1 To noRows

                Form1.DataGridView1.Rows(counter).Cells(ColumnCounter).Value = TempDataGridView.Rows(counter).Cells(ColumnCounter).Value
                counter = counter + 1
            Next
            ColumnCounter = ColumnCounter + 1

        Next

    End Sub


    ''' <summary>
    ''' Inserts "." boundaries into columns 0 and 1 of the word list. DBNull cells and words that
    ''' already contain a "." are skipped.
    ''' </summary>
    Sub DefineSyllableBoundaries()

        Dim ListCounter As Integer
        Dim noRows As Integer
        Dim ColumnCounter As Integer
        Dim count As Integer

        noRows = Form1.DataGridView1.Rows.Count - 1
        ListCounter = 0
        ColumnCounter = 0 'Reset pointer

        For noColumns = 1 To 2
            ListCounter = 0 ' Reset pointer to list to start of word list again.
            For count = 1 To noRows
                If TypeName(Form1.DataGridView1.Rows(ListCounter).Cells(ColumnCounter).Value) = "DBNull" Then

                Else

                    Word_CheckIfSyllableBoundariesDefined = Form1.DataGridView1.Rows(ListCounter).Cells(ColumnCounter).Value
                    Call CheckIfSyllableBoundariesDefined() 'Call the sub to check if syllable_boundaries exist and place the result in SyllableBoundariesDefined
                    If SyllableBoundariesDefined = True Then GoTo Nextrecord
                    If SyllableBoundariesDefined = False Then


                        Word_FilterDipthongs_2 = Form1.DataGridView1.Rows(ListCounter).Cells(ColumnCounter).Value
                        Call FilterDiphthongs_2()
                        If NumberVowels_FilterDiphthongs_2 > 1 Then 'No need to add syllable boundaries if the word only has one vowel.
                            TargetWord_GetCV_Value_2 = FilteredWord
                            Call GetPositionofFirstVowel() 'Will Find position of the first vowel in the word
                            Call GetPositionofSecondVowel() 'Will find the position of the second vowel in the word
                            'Set the positions of the current preceding and following vowels.
                            PositionofPrecedingVowel = PositionofFirstVowel
                            PositionofSecondVowel = PositionofFollowingVowel
                            ' There is one pass per gap between consecutive vowels. Each pass
                            ' moves PositionofPrecedingVowel on to the vowel just handled.
                            For q = 1 To NumberVowels_FilterDiphthongs_2 - 1
                                TargetWord_GetCV_Value_2 = FilteredWord
                                Call GetPositionofNextVowel() 'WILL FIND THE PREVIOUS VOWEL TO CHECK POSSIBLE ONSET AND CREATE A SYLLABLE BOUNDARY IF FOUND
                                Call GetDistanceBetweenVowels() 'DISTANCE BETWEEN VOWELS TO CHECK WHERE A POSSIBLE SYLLABLE BOUNDARY SHOULD GO.

                                ClusterElements = 0

                                ' Adjacent vowels (distance 0) get no boundary.
                                If DistanceBetweenVowels > 0 Then 'first check bewteen neighbouring vowels
                                    ClusterElements = ClusterElements + 1

                                    If DistanceBetweenVowels > 1 Then 'second check before cluster of two vowels
                                        ClusterElements = ClusterElements + 1

                                        ' The onset tried is never longer than three consonants,
                                        ' however many stand between the vowels.
                                        If DistanceBetweenVowels > 2 Then 'second check before cluster of three vowels
                                            ClusterElements = 3
                                        End If
                                    End If

                                    ' Onsets are tried longest first: three and two consonants
                                    ' against InitialClustersDataGridview, then one consonant
                                    ' against SelectedLanguage_Phonemes. When nothing matches, the
                                    ' boundary goes directly before the following vowel, leaving
                                    ' all the consonants with the preceding syllable.
                                    If ClusterElements = 1 Then
                                        Call FindPhonemeMatch()
                                        If ClusterMatchFound = False Then
                                            FilteredWord = Mid(FilteredWord, 1, PositionofFollowingVowel - 1) & "." & Mid(FilteredWord, PositionofFollowingVowel, Len(FilteredWord) - PositionofPrecedingVowel)
                                            PositionofFollowingVowel = PositionofFollowingVowel + 1

                                        End If

                                    ElseIf ClusterElements = 2 Then
                                        Call FindClusterMatch()
                                        If ClusterMatchFound = True Then
                                            GoTo Nextpair
                                        Else
                                            ClusterElements = 1
                                            Call FindPhonemeMatch()
                                            If ClusterMatchFound = True Then GoTo Nextpair

                                            FilteredWord = Mid(FilteredWord, 1, PositionofFollowingVowel - 1) & "." & Mid(FilteredWord, PositionofFollowingVowel, Len(FilteredWord) - PositionofPrecedingVowel)
                                            PositionofFollowingVowel = PositionofFollowingVowel + 1


                                        End If

                                    ElseIf ClusterElements = 3 Then 'First check for cluster elements = 3, then 2 and finally 1. If no matches for any of these size of clusters.
                                        Call FindClusterMatch()
                                        If ClusterMatchFound = True Then
                                            GoTo Nextpair
                                        Else
                                            ClusterElements = 2
                                            Call FindClusterMatch()
                                            If ClusterMatchFound = True Then
                                                GoTo Nextpair
                                            Else
                                                ClusterElements = 1
                                                Call FindPhonemeMatch()
                                                If ClusterMatchFound = True Then
                                                    GoTo Nextpair
                                                Else
                                                    FilteredWord = Mid(FilteredWord, 1, PositionofFollowingVowel - 1) & "." & Mid(FilteredWord, PositionofFollowingVowel, Len(FilteredWord) - PositionofPrecedingVowel)
                                                    PositionofFollowingVowel = PositionofFollowingVowel + 1

                                                End If
                                            End If
                                        End If

                                    End If

                                End If
Nextpair:
                                PositionofPrecedingVowel = PositionofFollowingVowel
                            Next
                            ' Only words with more than one vowel are written back. All other
                            ' cells keep their value.
                            Form1.DataGridView1.Rows(ListCounter).Cells(ColumnCounter).Value = FilteredWord
                        End If

                    End If
                End If
Nextrecord:
                ListCounter = ListCounter + 1

            Next
            ColumnCounter = ColumnCounter + 1

        Next
    End Sub
    Sub CheckIfSyllableBoundariesDefined()
        Dim Target As Char
        SyllableBoundariesDefined = False

        ' Any "." anywhere in the word counts. An empty word gives False.
        For Each Target In Word_CheckIfSyllableBoundariesDefined
            If CStr(Target) = "." Then SyllableBoundariesDefined = True
        Next
    End Sub
    Sub FindPhonemeMatch() 'Will find if any part of the cluster can be found the initial or final of the list of N phonemes used in this analysis and if a match is found, will add a syllable boundary delimiter in between the vowels

        Dim NInitialClustersRows As Integer
        Dim PreferredPosition As String
        Dim NextEntry As String
        Dim Counter As Integer = 0
        ClusterMatchFound = False
        NInitialClustersRows = SelectedLanguage_Phonemes.Rows.Count
        PreferredPosition = ""

        ' The onset is the ClusterElements characters directly before the following vowel.
        Onset = Mid(FilteredWord, PositionofFollowingVowel - ClusterElements, ClusterElements)

        For q = 1 To NInitialClustersRows
            NextEntry = SelectedLanguage_Phonemes.Rows(Counter).Cells(0).Value
            If TypeName(SelectedLanguage_Phonemes.Rows(Counter).Cells(1).Value) = "DBNull" Then
                PreferredPosition = ""
            Else
                PreferredPosition = SelectedLanguage_Phonemes.Rows(Counter).Cells(1).Value

            End If
            ' A single consonant is kept as an onset only if its row holds "x" in column 1.
            If Onset = NextEntry And PreferredPosition = "x" Then
                ClusterMatchFound = True
                ' The boundary goes before the onset, e.g. "kata" with vowels at 2 and 4 becomes
                ' "ka.ta".
                FilteredWord = Mid(FilteredWord, 1, PositionofFollowingVowel - ClusterElements - 1) & "." & Mid(FilteredWord, PositionofFollowingVowel - ClusterElements, Len(FilteredWord) - (PositionofPrecedingVowel - 1))
                ' Moves the vowel position past the inserted "." so it still points at the same
                ' vowel.
                PositionofFollowingVowel = PositionofFollowingVowel + 1
            End If
            Counter = Counter + 1
        Next
    End Sub
    Sub FindClusterMatch()
        Dim NInitialClustersRows As Integer
        Dim NextEntry As String
        Dim Counter As Integer = 0
        'This routine was created to keep possible first check groups of two ot three consonant clusters together rather than splitting them and matchig them to onset and coda 1,2,3 ... by matching them to the first vowel of the next syllable.
        'the solution was to check along with Vowels and Diphthongs in the SelectedLanguage_Phonemes data grid if there were possible clusters by incorporating a Initial_AllClusters list in the spcific langauge file.
        'This subroutinte will go down the list to see if any of the consonants between the vowels form one such cluster. If this is the case the syllable boundary will be after the cluster and this cluster
        'will thus be kept together. If no macth is found, the search for a possible two, three or one consonant match in the Vowel-Diphthong ... Language Phoneme file we are working with now.
        ClusterMatchFound = False

        NInitialClustersRows = InitialClustersDataGridview.Rows.Count
        Onset = Mid(FilteredWord, PositionofFollowingVowel - ClusterElements, ClusterElements)


        For q = 1 To NInitialClustersRows
            NextEntry = InitialClustersDataGridview.Rows(Counter).Cells(0).Value
            If Onset = NextEntry Then
                ClusterMatchFound = True
                ' The whole cluster moves to the next syllable. For "astra" with vowels at 1 and 5
                ' and "str" listed, the result is "a.stra" and the following vowel moves from 5 to
                ' 6.
                FilteredWord = Mid(FilteredWord, 1, PositionofFollowingVowel - ClusterElements - 1) & "." & Mid(FilteredWord, PositionofFollowingVowel - ClusterElements, Len(FilteredWord) - (PositionofPrecedingVowel - 1))
                PositionofFollowingVowel = PositionofFollowingVowel + 1
            End If
            Counter = Counter + 1
        Next


    End Sub

    Sub GetPositionofFirstVowel()

        Dim VowelFound As Boolean
        VowelFound = False
        ' This stays 1 when the word has no vowel.
        PositionofFirstVowel = 1
        StartCharPos = 1

        ' Actchar is never read. Only StartCharPos changes between the GetCV_Value_2 calls, and
        ' CV_Value is read as the result. Positions are 1-based.
        For Each Actchar As Char In FilteredWord ' Go through Lword and test if each character is a vowelc but slower than loop but both work fine
            GetCV_Value_2() 'GET VCC VALUE
            If CV_Value = "V" Then
                If VowelFound = False Then
                    VowelFound = True
                    PositionofFirstVowel = StartCharPos
                End If
            End If
            StartCharPos = StartCharPos + 1
        Next
    End Sub
    Sub GetPositionofSecondVowel()
        Dim counter As Integer

        counter = 0
        ' This stays 1 when the word has fewer than two vowels.
        PositionofSecondVowel = 1
        StartCharPos = 1

        For Each Actchar As Char In FilteredWord ' Go through Lword and test if each character is a vowelc but slower than loop but both work fine
            GetCV_Value_2() 'GET VCC VALUE
            If CV_Value = "V" Then
                counter = counter + 1

                If counter = 2 Then
                    PositionofSecondVowel = StartCharPos
                End If

            End If
            StartCharPos = StartCharPos + 1
        Next
    End Sub
    Sub GetPositionofNextVowel()

        Dim counter As Integer
        Dim VowelFound As Boolean
        Dim pointer As Integer

        VowelFound = False
        ' The search starts just after the preceding vowel. Once a vowel is found, StartCharPos
        ' stops advancing, so the first vowel found is the one kept.
        StartCharPos = PositionofPrecedingVowel + 1

        pointer = PositionofPrecedingVowel + 1

        For counter = pointer To Len(FilteredWord)
            GetCV_Value_2()

            If VowelFound = False Then

                If CV_Value = "V" Then
                    PositionofFollowingVowel = StartCharPos
                    VowelFound = True
                End If


                StartCharPos = StartCharPos + 1
            End If

        Next

    End Sub
    Sub GetDistanceBetweenVowels()
        ' Counts the characters strictly between the two vowels, e.g. positions 2 and 5 give 2.
        DistanceBetweenVowels = PositionofFollowingVowel - PositionofPrecedingVowel - 1
    End Sub
    ''' <summary>
    ''' Removes cluster occurrences from the per-phoneme position counts, using the adjusted initial
    ''' and final counts that ClusterCount writes to columns 3 and 4 of ClustersDataGridView. Empty
    ''' count cells convert to 0.
    ''' </summary>
    Private Sub SearchforPhonemesinClusters()
        Dim q As Integer
        Dim r As Integer
        Dim c As String
        Dim t As Integer
        Dim z As Integer
        Dim noRows As Integer
        Dim indexword As Integer
        Dim earlycount As Integer
        Dim total As Integer
        Dim gpos As Integer
        Dim noRows4 As Integer
        Dim gpos2 As Integer


        Dim totalo As Integer
        Dim targetstring As String
        Dim testpos As Integer
        Dim tlen As Integer
        'If a cluster contains the consonant in the target list of phonemes
        'then add print the total of time that that phoneme occurs in clusters in pos1 (pos1+1-(clustertotal+pos1-1)=difference)
        'When a consonant is at the same time in iniital, final and singleton position, the distance between the final cluster and the singelton is subtracted from th ecluster sum

        noRows = IPA_DefsDataGridView.Rows.Count
        noRows4 = ClustersDataGridView.Rows.Count '& find the number of initial clusters (rows) as loop variable
        Dim test As String = ""
        indexword = 0 'Reset Pointer
        earlycount = 0
        tlen = 0
        total = 0
        totalo = 0
        For q = 1 To noRows - 1
            test = IPA_DefsDataGridView.Rows(indexword).Cells(0).Value

            earlycount = 0 'Reset pointer

            For r = 1 To noRows4 - 1
                total = ClustersDataGridView.Rows(earlycount).Cells(3).Value
                c = ClustersDataGridView.Rows(earlycount).Cells(0).Value
                z = Len(test)
                tlen = 1
                ' gpos and gpos2 are re-read for every cluster, so subtractions accumulate. A
                ' count of 20 with initial clusters st=6 and sp=3 ends at 20 - 6 - 3 = 11.
                gpos = IPA_DefsDataGridView.Rows(indexword).Cells(3).Value
                gpos2 = IPA_DefsDataGridView.Rows(indexword).Cells(4).Value
                For t = 1 To Len(c)
                    targetstring = Mid(c, tlen, z)


                    If targetstring = test Then
                        ' Only cluster positions 1 and 2 change a count. A phoneme found at
                        ' position 3 or later leaves columns 3 and 4 as they are.
                        If tlen = 1 Then
                            IPA_DefsDataGridView.Rows(indexword).Cells(3).Value = gpos - total
                        End If

                        If tlen = 2 Then
                            IPA_DefsDataGridView.Rows(indexword).Cells(4).Value = gpos2 - total
                        End If

                    End If

                    tlen = tlen + 1
                Next

                earlycount = earlycount + 1
            Next

            indexword = indexword + 1

        Next

        indexword = 0 'Reset Pointer
        earlycount = 0

        For q = 1 To noRows - 1
            test = IPA_DefsDataGridView.Rows(indexword).Cells(0).Value
            earlycount = 0 'Reset pointer

            For r = 1 To noRows4 - 1
                total = ClustersDataGridView.Rows(earlycount).Cells(4).Value
                c = ClustersDataGridView.Rows(earlycount).Cells(0).Value
                z = Len(test)
                tlen = 1
                gpos = IPA_DefsDataGridView.Rows(indexword).Cells(5).Value
                gpos2 = IPA_DefsDataGridView.Rows(indexword).Cells(4).Value

                For t = 1 To Len(c)
                    targetstring = Mid(c, tlen, z)

                    If targetstring = test Then
                        ' For final clusters, a match at position 1 is taken from column 4 and a
                        ' match at position 2 from column 5.
                        If tlen = 1 Then

                            IPA_DefsDataGridView(4, indexword).Value = gpos2 - total

                        End If

                        If tlen = 2 Then
                            IPA_DefsDataGridView(5, indexword).Value = gpos - total
                        End If

                    End If

                    tlen = tlen + 1

                Next

                earlycount = earlycount + 1
            Next

            indexword = indexword + 1
        Next

        indexword = 0 'Reset Pointer
        earlycount = 0

        For q = 1 To noRows - 1
            test = IPA_DefsDataGridView.Rows(indexword).Cells(0).Value
            earlycount = 0 'Reset pointer
            For r = 1 To noRows4 - 1
                total = ClustersDataGridView.Rows(earlycount).Cells(3).Value
                totalo = ClustersDataGridView.Rows(earlycount).Cells(4).Value
                c = ClustersDataGridView.Rows(earlycount).Cells(0).Value
                z = Len(test)
                tlen = 1
                ' testpos is read once per cluster, so a phoneme occurring twice in one cluster is
                ' subtracted only once for that cluster. Column 6 loses the initial and final
                ' counts together, e.g. 30 - (6 + 2) = 22.
                testpos = IPA_DefsDataGridView.Rows(indexword).Cells(6).Value

                For t = 1 To Len(c)
                    targetstring = Mid(c, tlen, z)


                    If targetstring = test Then
                        IPA_DefsDataGridView(6, indexword).Value = testpos - (totalo + total)
                    End If

                    tlen = tlen + 1

                Next
                earlycount = earlycount + 1
            Next

            indexword = indexword + 1
        Next


    End Sub

    Sub SyllableShapes() 'Creats consonantal shapes for word in Word list that are not linked to the Symbol C = Consonant Syllable Shapes to estimate syllable count are affected diifferntly by intial (regular, subject to word profiler word setup and mirror) and medial final condos
        Dim w1 As String
        Dim w2 As String
        Dim CurrentWord As String
        Dim length1 As Integer
        Dim count1 As Integer = 0
        Dim charCount As Integer
        Dim Character As String
        Dim MaskChar As String
        Dim RealChar As String
        Dim vListEntries As Integer
        Dim wListEntries As Integer
        Dim vListPointer As Integer
        Dim h As Integer
        Dim h1 As Integer

        ' For every word except the last row, column 2 gets a mask built from column 1 of
        ' IPA_DefsDataGridView and column 10 gets the matching string. The word list therefore
        ' needs at least 11 columns.
        w1 = ""
        w2 = ""
        charCount = 1

        vListEntries = IPA_DefsDataGridView.Rows.Count
        wListEntries = Form1.DataGridView1.Rows.Count


        For h = 1 To wListEntries - 1 'Going through the word list one word at a time and a two for loops = count of word length and count of characters and within that loop the first ir = total words analysed and second


            CurrentWord = Form1.DataGridView1.Rows(count1).Cells(0).Value
            length1 = Len(CurrentWord)

            w1 = ""
            w2 = ""
            charCount = 1


            For h1 = 1 To length1

                Character = Mid(CurrentWord, charCount, 1)
                vListPointer = 0
                MaskChar = ""
                RealChar = ""

                For l = 1 To vListEntries - 1 'Loop to check if the character analysed is a vowel or a consonant.
                    ' The lookup is one character at a time, so multi-character entries never
                    ' match. When several rows match, the last one wins, and a character that is
                    ' not listed adds nothing.
                    If Character = CType(IPA_DefsDataGridView.Rows(vListPointer).Cells(0).Value, String) Then
                        MaskChar = IPA_DefsDataGridView.Rows(vListPointer).Cells(1).Value
                        RealChar = IPA_DefsDataGridView.Rows(vListPointer).Cells(1).Value

                    End If
                    vListPointer = vListPointer + 1
                Next 'By this point the character has been proven to be a vowel or be a consonant and an intial = V for vowel or C for consonant has been assigned to Maskchar and realchar which is the consonant/vowel already identified
                ' The overrides below apply only to words longer than one character. "dʒ" and "tʃ"
                ' each collapse to a single "C": the first letter gives "C" and the second gives
                ' nothing. So "dʒa", with "a" mapped to "V", gives "CV".
                If length1 > 1 Then
                    If Character = "d" Then 'Look at next character
                        ' Mid returns an empty string past the end of the word, so a word-final
                        ' "d" finds no next character.
                        If Mid(CurrentWord, charCount + 1, 1) = "ʒ" Then ' Set maskchar and realchar to c for cluster of d plus ʒ
                            MaskChar = "C"
                            RealChar = "C"
                        End If
                    End If
                    If Character = "ʒ" Then
                        If charCount > 1 Then
                            If Mid(CurrentWord, charCount - 1, 1) = "d" Then 'Look at preceeding character
                                MaskChar = ""
                                RealChar = ""
                            End If
                        End If
                    End If

                    If Character = "t" Then 'Look at next character
                        If Mid(CurrentWord, charCount + 1, 1) = "ʃ" Then ' Set maskchar and realchar to c for cluster of t plus ʃ
                            MaskChar = "C"
                            RealChar = "C"
                        End If
                    End If
                    If Character = "ʃ" Then
                        If charCount > 1 Then
                            If Mid(CurrentWord, charCount - 1, 1) = "t" Then 'Look at preceeding character
                                MaskChar = ""
                                RealChar = ""
                            End If
                        End If
                    End If

                    ' A glottal stop always counts as "C" in the mask but keeps its own symbol in
                    ' column 10, whether or not it is listed.
                    If Character = "ʔ" Then
                        MaskChar = "C"
                        RealChar = "ʔ"
                    End If
                End If
                charCount = charCount + 1

                w2 = w2 & MaskChar 'Mask character is the symbol from the list of phonemes that is different from the real value. e.g. diphthong O ay has mask value Vd and real value Vy
                w1 = w1 & RealChar 'The real value is the same or the  phoneme if it is a consonat but a Vowel from the V list is the real value for whatever vowel is being analysed IPA value, e.g V:oi, V=a etc

            Next
            Form1.DataGridView1.Rows(count1).Cells(2).Value = w2 ' This sets the Macroclass that represent consonantal shape without considreing which particular segment is involved.
            Form1.DataGridView1.Rows(count1).Cells(10).Value = w1 'This leaves the word in af complete version activity always end up with syllable count. This is the definition of the macroclass vocalic/consonantal shapes for calculating syllable counts

            count1 = count1 + 1

        Next
    End Sub
End Class
