' Loads phonological definitions, client data and speech-sample tables into the form's data sets,
' lets the user save or reopen work as XML through Form1, and runs the analysis of the transcribed
' utterances held in Form1.DataGridView1. IPA_Values counts how often each symbol in
' IPA_DefsDataGridView appears anywhere, initially, medially and finally across those utterances,
' then hands over to Control_Center. Control_Center runs the remaining steps in a fixed order. It
' switches CurrentDatagridview between the Substitutions and DeletionEpenthesis_Substitutions
' grids so the shared extraction and diphthong routines act on the intended grid, then has Form3
' build its matrix and statistics. The counting reads Form1.noRows and Form1's grid, so Form1 must
' already hold the sample when analysis starts.
Partial Public Class Analysis_Form
    Inherits System.Windows.Forms.Form

    Public Sub LoadInfoIntoClientInfoDatatable()
        ' Refresh Client Informaton Data Table
        Me.IPAdefsDataSet.Client_Info_2.Clear()
        Client_Info_2TableAdapter.Fill(Me.IPAdefsDataSet.Client_Info_2)


    End Sub
    Public Sub Form4Savefile()
        Dim FilesSave As New SaveFileDialog
        FilesSave.Filter = "XML|*.xml"
        ' Form1.SaveFile runs only when the user confirms, so a cancelled dialog leaves nothing
        ' written.
        If FilesSave.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Form1.SaveFile(FilesSave.FileName)
        End If
    End Sub
    Public Sub Form4Openfile()
        Dim filesOpen As New OpenFileDialog
        filesOpen.Filter = "XML|*.xml"
        If filesOpen.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Form1 reads it in place of the work it held.
            Form1.OpenFile(filesOpen.FileName)
        End If
    End Sub
    Public Sub IPA_DefsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Validate commits the value still being edited in a control, and EndEdit pushes the
        ' current row into the data set, so UpdateAll sees every pending change.
        Me.Validate()
        Me.IPADefsBindingSource1.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.IPAdefsDataSet)

    End Sub
    Public Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Initial_Consonant_ClustersTableAdapter.Fill(Me.Definitions_EnglishDataSet.Initial_Consonant_Clusters)
        Form1.Language_Selected = "English"
        ' Language_Selected is set to English on the line above, so this test always passes and
        ' the affricate and phoneme tables always load.
        If Form1.Language_Selected = "English" Then
            Me.AffricatesTableTableAdapter.Fill(Me.Definitions_EnglishDataSet.AffricatesTable)
            Me.PhonemesTableAdapter.Fill(Me.Definitions_EnglishDataSet.Phonemes)
        End If


        Me.ClustersTableAdapter1.Fill(Me.Definitions_EnglishDataSet.Clusters)
        Me.DeletionEpenthesisSubstitutionsTableAdapter.Fill(Me.IPAdefsDataSet.DeletionEpenthesisSubstitutions)
        Me.SubstitutionsTableAdapter.Fill(Me.IPAdefsDataSet.Substitutions)
        Me.Client_Info_2TableAdapter.Fill(Me.IPAdefsDataSet.Client_Info_2)
        Me.Speech_SampleTableAdapter.Fill(Me.IPAdefsDataSet.Speech_Sample)
        Me.ErrorsTableAdapter.Fill(Me.IPAdefsDataSet.Errors)
        Me.MonoSyllablesTableAdapter.Fill(Me.IPAdefsDataSet.MonoSyllables)
        Me.StatisticsTableAdapter.Fill(Me.IPAdefsDataSet.Statistics)
        Me.IPA_DefsTableAdapter.Fill(Me.IPAdefsDataSet.IPA_Defs)
        ' Runs after every Fill, so the grids it copies between already hold their loaded rows.
        Call FillClustersTable()


    End Sub
    Public Sub FillClustersTable()

        Me.IPAdefsDataSet.Clusters.Rows.Clear()
        ClustersDataGridView.Update()
        ' The minus one leaves out the source grid's last row, the new-row placeholder, as in
        ' IPA_Values.
        Dim rowcount As Integer = LangDefs_ClustersDataGridView.Rows.Count - 1


        Dim i As Integer = 0
        For j = 1 To rowcount
            ' Each pass adds one blank row, so the copy loop below has a target row at every index
            ' it writes.
            Me.IPAdefsDataSet.Clusters.Rows.Add()
            ClustersDataGridView.Update()
            i = i + 1
        Next

        i = 0
        For k = 1 To rowcount
            ' Only column 0 is copied, so the other columns of the new rows stay empty.
            ClustersDataGridView.Rows(i).Cells(0).Value = LangDefs_ClustersDataGridView.Rows(i).Cells(0).Value
            i = i + 1
        Next
    End Sub
    Public Sub IPA_DefsBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.IPADefsBindingSource1.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.IPAdefsDataSet)
    End Sub
    Public Sub IPA_Values()
        Dim i, j As Integer
        Dim jloc, jloc2, k, l, m As Integer
        Dim strloc As Integer
        Dim strloc2 As String
        Dim n As Integer
        Dim rowcount As Integer
        Dim searchstring, Substring, SubsubString As String
        Dim Searchstringloc, counter, SyllableTypeloc, lengthloc As Integer
        Dim LenRawString, SubRawString As String
        Dim StartString, EndString, EntireString, tempstring As String

        rowcount = 0
        n = 0
        j = 0
        rowcount = IPA_DefsDataGridView.Rows.Count


        n = 0
        m = 0
        ' Starts from 1 To rowcount - 1 because Rows.Count includes the grid's new-row
        ' placeholder. Every counting loop below relies on the same bound.
        For k = 1 To rowcount - 1

            ' Columns 3 to 5 are cleared first. Column 6 needs no reset because the first counting
            ' loop overwrites it for every row.
            IPA_DefsDataGridView.Rows(m).Cells(3).Value = "0"
            IPA_DefsDataGridView.Rows(m).Cells(4).Value = "0"
            IPA_DefsDataGridView.Rows(m).Cells(5).Value = "0"
            m = m + 1
        Next

        For l = 1 To rowcount - 1
            searchstring = IPA_DefsDataGridView.Rows(j).Cells(0).Value
            counter = 0
            n = 0
            lengthloc = Len(searchstring)
            ' Reads utterance rows 0 to noRows - 2 of Form1's grid, the same bound every counting
            ' loop below uses.
            For jloc = 1 To (Form1.noRows - 1)
                SubsubString = Form1.DataGridView1.Rows(n).Cells(0).Value
                LenRawString = Len(SubsubString)
                SyllableTypeloc = 1
                For jloc2 = 1 To LenRawString
                    ' Slides a window the length of the symbol across every start position. For
                    ' symbol "p" in "pap" the windows are "p", "a", "p", giving 2. Windows near
                    ' the end come back shorter, so a two-character symbol cannot match there.
                    SubRawString = Mid(SubsubString, SyllableTypeloc, lengthloc)
                    If searchstring = SubRawString Then
                        counter = counter + 1
                    End If
                    SyllableTypeloc = SyllableTypeloc + 1
                Next
                n = n + 1
            Next
            ' Column 6 holds the total count of the symbol anywhere in the sample.
            IPA_DefsDataGridView.Item(6, j).Value = counter
            j = j + 1

        Next

        i = 0
        Substring = ""
        j = 0
        n = 0
        For k = 1 To rowcount - 1
            Substring = IPA_DefsDataGridView.Rows(j).Cells(0).Value

            i = 0
            n = 0
            lengthloc = Len(Substring)
            For Searchstringloc = 1 To (Form1.noRows - 1)

                SubsubString = Form1.DataGridView1.Rows(n).Cells(0).Value
                ' Only the opening characters are compared. For "pa", symbol "p" matches, so
                ' column 3 counts utterances that begin with the symbol.
                tempstring = Mid(SubsubString, 1, lengthloc)

                If Substring = tempstring Then
                    i = i + 1
                End If
                n = n + 1
            Next
            IPA_DefsDataGridView.Item(3, j).Value = i
            j = j + 1
        Next

        j = 0
        n = 0
        For k = 1 To rowcount - 1
            StartString = IPA_DefsDataGridView.Rows(j).Cells(0).Value

            i = 0
            n = 0
            lengthloc = Len(StartString)

            For Searchstringloc = 1 To (Form1.noRows - 1)

                SubsubString = Form1.DataGridView1.Rows(n).Cells(0).Value

                ' One-character utterances are skipped, so a single sound is counted as initial
                ' but never as final. Mid throws when its start is below 1, so utterances shorter
                ' than the symbol are skipped too.
                If Len(SubsubString) > 1 And Len(SubsubString) - (lengthloc - 1) > 0 Then

                    ' Takes the last lengthloc characters. For "pat" and symbol "at", the start is
                    ' 3 - 1 = 2, giving "at", so it counts toward column 5.
                    strloc2 = Mid(SubsubString, (Len(SubsubString) - (lengthloc - 1)), lengthloc)

                    If StartString = strloc2 Then
                        i = i + 1
                    End If
                End If
                n = n + 1
            Next
            IPA_DefsDataGridView.Item(5, j).Value = i ' Sets the counter value into the datagridview
            j = j + 1
        Next

        EntireString = ""
        j = 0
        n = 0
        m = 0
        For k = 1 To rowcount - 1
            EndString = IPA_DefsDataGridView.Rows(j).Cells(0).Value

            i = 0
            n = 0
            For l = 1 To (Form1.noRows - 1)
                SubsubString = Form1.DataGridView1.Rows(n).Cells(0).Value
                lengthloc = Len(EndString)

                If Len(SubsubString) > 1 Then

                    ' Drops the first and last character before searching. For "pat" this leaves
                    ' "a". For a two-character utterance the length is 0 and nothing is medial. A
                    ' symbol overlapping either edge is never counted in column 4.
                    EntireString = Mid(SubsubString, 2, Len(SubsubString) - 2)


                    m = 1

                    For strloc = 1 To Len(EntireString)

                        strloc2 = Mid(EntireString, m, lengthloc)
                        If strloc2 = EndString Then
                            i = i + 1
                        End If
                        m = m + 1

                    Next


                End If
                n = n + 1
            Next
            IPA_DefsDataGridView.Item(4, j).Value = i ' Sets the counter value into the datagridview
            j = j + 1
        Next



        ' The analysis chain continues from here, so Control_Center runs only after all four count
        ' columns are filled.
        Call Control_Center()
    End Sub

    Public Sub Control_Center()
        '   The goal of this procedure was to control the flow of processing information....it didn't work.  For the moment
        '   Control_center is just for rearranging the flow of processing...





        Call TransfertoTemp()
        ' Each step below can depend on tables filled by earlier ones, so the order matters.
        ' TransfertoTemp opens the run and TransferFromTemp closes it.
        Call ClusterCount()
        Call DefineSyllableBoundaries()
        Call SyllableShapes()
        Call CountSyllableBoundaries()
        Call Statistics()
        Call SearchforPhonemesinClusters()
        Call ReduplicationMachine()
        Call FillSubstitutionDataTable_and_MarkEpenthesis_Deletion()

        CurrentDatagridview = Substitutions          ' Need to specify which datagridview each procedure works with
        Call Syllable_Extractor()
        ' FilterDiphthongs runs once per grid, each time on the grid that CurrentDatagridview
        ' names at that moment.
        Call FilterDiphthongs()
        Call CompareTargetandUtterance_MainSubstitutionList()

        CurrentDatagridview = DeletionEpenthesis_Substitutions
        Call Syllable_Extractor_2()
        Call FilterDiphthongs()
        Call CompareTargetandUtterance_SecondarySubstitutionList()
        Call MarkSelectedLanguageinIPADefinitionsDataTable()

        Call PhonemeSubstitutionsRuleList()
        Call ClusterRuleList()

        ' When boundaries are missing, only a message is shown and processing still continues to
        ' Form3.
        If Form1.SyllableBoundariesDefined = True Then

        Else
            MsgBox("Syllable boundaries have not been defined....")
        End If

        ' Form3 is shown before it is filled. Its matrix, statistics and substitution tables are
        ' built in this order, with Descriptive_Labels run between the matrix and the statistics.
        Form3.Show()
        Form3.Populate_Matrix()
        Call Descriptive_Labels()
        Form3.Statistics_Analyses()
        Form3.Fill_PhonemeSubstitutionTable()
        Form3.ClusterSubstitutions()
        Form3.Refresh()
        Call TransferFromTemp()

    End Sub
    ''' <summary>
    ''' WriteXml on the data set writes every table of IPAdefsDataSet, not only Speech_Sample.
    ''' WriteSchema stores the schema in the same file so it can be read back with column types.
    ''' </summary>
    Public Sub SaveSpeechSampleDataTable()
        ' This saves informaton from the SpeechSampleDataTable out to a file (Temp1.xml) located in the Mainapplication folder

        Me.IPAdefsDataSet.WriteXml(Form1.ApplicationPath & "\Temp1.xml", System.Data.XmlWriteMode.WriteSchema)

    End Sub
    Public Sub FillSpeechSampleDataTable()
        ' This loads information from a file (Temp.xml) located in the main Application directory into the SpeechSampleData Table

        Me.IPAdefsDataSet.Speech_Sample.Clear()
        ' The table is cleared first, so rows from the file replace the held rows instead of being
        ' added to them.
        Me.IPAdefsDataSet.Speech_Sample.ReadXml(Form1.ApplicationPath & "\Temp.xml")

    End Sub
End Class
