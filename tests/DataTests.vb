''' <summary>
''' The data files and their table adapters, as Analysis_Form, Form5 and the save button use them.
''' </summary>
<TestFixture>
Public Class DataTests
    ''' <summary>Analysis_Form set up the way Form5 does it: shown once (Form4_Load) and hidden.</summary>
    Private Function LoadedAnalysisForm() As PAL.Analysis_Form
        ' The default instance is shared by every test, so an edit one test makes to these grids
        ' stays for the next test unless the test puts it back, as the Finally blocks below do.
        Dim f As PAL.Analysis_Form = PAL.My.MyProject.Forms.Analysis_Form
        f.Show()
        f.Hide()
        Return f
    End Function

    ''' <summary>Rows a grid shows, without its new-row placeholder.</summary>
    Private Function DataRows(ByVal grid As DataGridView) As Integer
        ' A grid showing 27 rows holds 26 data rows, provided the grid shows its new-row line.
        Return grid.Rows.Count - 1
    End Function

    <Test>
    Public Sub Form4LoadFillsEveryGridFromTheDataFiles()
        Dim f As PAL.Analysis_Form = LoadedAnalysisForm()
        Assert.AreEqual(26, DataRows(f.StatisticsDataGridView))
        ' Index 25 is the last of the 26 statistics rows.
        Assert.AreEqual("Other Syllable Shapes", f.StatisticsDataGridView.Rows(25).Cells(0).Value)
        Assert.AreEqual(14, DataRows(f.Client_InfoDataGridView))
        Assert.AreEqual(2, DataRows(f.AffricatesTable))
        For Each grid As DataGridView In New DataGridView() {f.IPA_DefsDataGridView, f.MonoSyllablesDataGridView, f.SelectedLanguage_Phonemes, f.InitialClustersDataGridview, f.LangDefs_ClustersDataGridView}
            ' The grid name is the failure message, so a failure names the grid that loaded too
            ' few rows.
            Assert.Greater(DataRows(grid), 1, grid.Name)
        Next
        ' FillClustersTable copied every language cluster into the analysis table.
        Assert.AreEqual(DataRows(f.LangDefs_ClustersDataGridView), DataRows(f.ClustersDataGridView))
        ' Comparing the first cell as well as the count checks that the copy kept the order of the
        ' clusters.
        Assert.AreEqual(f.LangDefs_ClustersDataGridView.Rows(0).Cells(0).Value, f.ClustersDataGridView.Rows(0).Cells(0).Value)
    End Sub

    <Test>
    Public Sub Form5ShowsTheFourteenClientFields()
        Dim f As PAL.Analysis_Form = LoadedAnalysisForm()
        ' Row 13 is the fourteenth and last client field. Form5 shows it in its examiner box when
        ' it opens, while fields left blank show as empty text.
        f.Client_InfoDataGridView.Rows(13).Cells(1).Value = "Examiner A"
        Dim form5 As PAL.Form5 = PAL.My.MyProject.Forms.Form5
        Try
            form5.Show()
            Assert.AreEqual("", form5.LastNameTextbox.Text)
            Assert.AreEqual("", form5.AgeYTextBox.Text)
            Assert.AreEqual("Examiner A", form5.ExaminerTextBox.Text)
        Finally
            form5.Close()
            f.Client_InfoDataGridView.Rows(13).Cells(1).Value = ""
        End Try
    End Sub

    <Test>
    Public Sub SaveItemWritesTheIPADefinitionsEditToTheDataFile()
        Dim f As PAL.Analysis_Form = LoadedAnalysisForm()
        Dim file As String = f.IPA_DefsTableAdapter.DataFile
        ' The file's bytes are kept so that the Finally block can write them back whatever the
        ' assertions do.
        Dim original() As Byte = IO.File.ReadAllBytes(file)
        Try
            ' Column 13 of the grid is the table's "Language" column, which is the column that is
            ' read back after the save.
            f.IPA_DefsDataGridView.Rows(0).Cells(13).Value = "Saved"
            f.IPA_DefsBindingNavigatorSaveItem_Click(Nothing, EventArgs.Empty)
            ' A restart reads the file afresh into a new dataset.
            Dim restarted As New PAL.IPAdefsDataSet()
            Dim table As DataTable = restarted.Tables("IPA Defs")
            ' Fill returns the number of rows it read, so equal counts mean the save neither lost
            ' nor added rows.
            Assert.AreEqual(f.IPAdefsDataSet.Tables("IPA Defs").Rows.Count, New PAL.IPAdefsDataSetTableAdapters.IPA_DefsTableAdapter().Fill(table))
            Assert.AreEqual("Saved", table.Rows(0)("Language"))
            Assert.AreEqual(26, New PAL.IPAdefsDataSetTableAdapters.StatisticsTableAdapter().Fill(restarted.Tables("Statistics")), "the other tables of the file stay")
            ' Nothing changed since: the next save writes nothing.
            Assert.AreEqual(0, f.TableAdapterManager.UpdateAll(f.IPAdefsDataSet))
        Finally
            IO.File.WriteAllBytes(file, original)
            ' Refilling the table brings the restored file back into the bound grid, which the
            ' last assertion checks.
            f.IPA_DefsTableAdapter.Fill(f.IPAdefsDataSet.Tables("IPA Defs"))
        End Try
        Assert.AreEqual("", f.IPA_DefsDataGridView.Rows(0).Cells(13).Value)
    End Sub

    <Test>
    Public Sub FillEmptiesTheTableFirstOnlyWhenClearBeforeFill()
        Dim table As DataTable = New PAL.IPAdefsDataSet().Tables("Client Info 2")
        Dim adapter As New PAL.IPAdefsDataSetTableAdapters.Client_Info_2TableAdapter()
        adapter.Fill(table)
        table.Rows.Add("Extra", "", "extra")
        table.Rows(0)("User Input") = "edited"
        adapter.ClearBeforeFill = False
        ' Fill still reads all 14 rows, but the table ends with 15 rows, not 29. The file's rows
        ' land on the rows already present, overwriting the edit, and the extra row survives.
        Assert.AreEqual(14, adapter.Fill(table))
        Assert.AreEqual(15, table.Rows.Count)
        Assert.AreEqual("", table.Rows(0)("User Input"), "a row of the file is read again over the edit")
        adapter.ClearBeforeFill = True
        adapter.Fill(table)
        Assert.AreEqual(14, table.Rows.Count)
    End Sub

    <Test>
    Public Sub RowsAddedWithoutValuesGetTheirOwnID()
        Dim ds As New PAL.IPAdefsDataSet()
        For Each name As String In New String() {"Clusters", "Rule List"}
            ' These rows get no values at all, so a distinct ID per row has to come from the ID
            ' column itself.
            ds.Tables(name).Rows.Add()
            ds.Tables(name).Rows.Add()
            Assert.AreNotEqual(ds.Tables(name).Rows(0)("ID"), ds.Tables(name).Rows(1)("ID"), name)
        Next
    End Sub
End Class
