Imports System.Reflection

''' <summary>
''' The main window's jobs, through its menu and the members the other forms call.
''' </summary>
<TestFixture>
Public Class Form1Tests
    Private Function Main() As PAL.Form1
        ' Every helper goes through this method, so they all act on the one default Form1, which
        ' Show keeps open.
        Dim f As PAL.Form1 = PAL.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    Private Function Sample() As DataTable
        Return Main().IPAdefsDataSet.Tables("Speech_Sample")
    End Function

    ''' <summary>Types text into a cell of the grid as the user does: edit, then commit.</summary>
    Private Sub TypeInto(ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        Dim grid As DataGridView = Main().DataGridView1
        ' The grid needs a current cell before it can enter edit mode. BeginEdit then gives
        ' EditingControl, the text box the typing goes into.
        grid.CurrentCell = grid.Rows(row).Cells(col)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        ' Marking the cell dirty makes EndEdit push the text through to the bound Speech_Sample
        ' row, as a user's typing would.
        grid.NotifyCurrentCellDirty(True)
        grid.EndEdit()
        Application.DoEvents()
    End Sub

    ''' <summary>A key typed into the grid's cell editor; True when Form1 took it.</summary>
    Private Function Press(ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        ' OnKeyPress is protected, so reflection raises it on the cell editor to run Form1's key
        ' handlers as for a real key. An edit must be open, or EditingControl is Nothing.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Main().DataGridView1.EditingControl, New Object() {e})
        Return e.Handled
    End Function

    Private Sub SetSetting(ByVal row As Integer, ByVal value As String)
        ' Column 1 of the settings grid holds the values. The tests use row 4 for error checking,
        ' row 8 for row numbers and row 10 for the Shift key map.
        Main().Settings_DataGridView.Rows(row).Cells(1).Value = value
    End Sub

    ''' <summary>Points Form1 at a copy of the settings file, for a test that saves settings.</summary>
    Private Function SettingsCopy() As String
        ' GetTempFileName creates an empty file, and the copy overwrites it. From here on, Form1's
        ' saves go to the copy and not to the program's own settings file.
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.Copy(Main().SettingsFile, file, True)
        Main().SettingsFile = file
        Return file
    End Function

    <TearDown>
    Public Sub Reset()
        Dim f As PAL.Form1 = Main()
        ' An edit left open, as the key test leaves one, would otherwise carry into the next test.
        f.DataGridView1.CancelEdit()
        f.SettingsFile = IO.Path.Combine(f.ApplicationPath, "Settings.txt")
        ' Reloading from Settings.txt undoes the values that SetSetting and saves changed, since
        ' SetSetting only touches the grid.
        f.LoadSettings()
        f.NewSample()
    End Sub

    <Test>
    Public Sub GridIsTheSpeechSampleTableColumnForColumn()
        Dim grid As DataGridView = Main().DataGridView1
        For c = 0 To 16
            Assert.AreEqual(Sample().Columns(c).ColumnName, grid.Columns(c).DataPropertyName)
            ' Of the 17 columns, only 0 (Utterance), 1 (Target) and 14 accept typing.
            Assert.AreEqual(c <> 0 And c <> 1 And c <> 14, grid.Columns(c).ReadOnly, grid.Columns(c).HeaderText)
        Next
        TypeInto(0, 0, "kæt")
        TypeInto(0, 1, "kæt")
        Assert.AreEqual("kæt", Sample().Rows(0)("Target"))
        Sample().Rows.Add("dɔ.gi", "dɔ.gi")
        Assert.AreEqual("dɔ.gi", grid.Rows(1).Cells(0).Value)
        ' Row 0 typed in, plus the added row, plus the new-row line makes 3.
        Assert.AreEqual(3, grid.Rows.Count, "the rows and the new-row line")
        grid.Rows(1).Cells(3).Value = 2
        ' Read-only stops the user, not code. The integer 2 is stored in the row as the string
        ' "2".
        Assert.AreEqual("2", Sample().Rows(1)("Syllables"), "what the analysis writes is kept")
        ' Removing the grid row deletes its table row, so "dɔ.gi" moves to index 0 and one row
        ' remains.
        grid.Rows.RemoveAt(0)
        Assert.AreEqual("dɔ.gi", Sample().Rows(0)("Utterance"))
        Assert.AreEqual(1, Sample().Rows.Count)
    End Sub

    <Test>
    Public Sub SaveNewOpenAndSaveKeepTheSampleWithItsClientInformation()
        Dim f As PAL.Form1 = Main()
        Dim file As String = IO.Path.GetTempFileName()
        TypeInto(0, 0, "bɔl")
        ' Typing into the grid leaves the work unsaved until SaveFile runs.
        Assert.IsFalse(f.HasFileBeenSaved)
        PAL.My.MyProject.Forms.Analysis_Form.Show()
        PAL.My.MyProject.Forms.Analysis_Form.Client_InfoDataGridView.Rows(0).Cells(1).Value = "Smith"
        f.ClientInfoEvents()
        f.SaveFile(file)
        Assert.IsTrue(f.HasFileBeenSaved)
        ' New leaves only the new-row line, clears the current file and empties the client
        ' information.
        f.NewToolStripMenuItem.PerformClick()
        Assert.AreEqual(1, f.DataGridView1.Rows.Count)
        Assert.AreEqual("", f.CurrentFile)
        Assert.AreEqual("", PAL.My.MyProject.Forms.Analysis_Form.Client_InfoDataGridView.Rows(0).Cells(1).Value)
        ' The client name returns with the sample, so the client information travels in the same
        ' file.
        f.OpenFile(file)
        Assert.AreEqual("bɔl", f.DataGridView1.Rows(0).Cells(0).Value)
        Assert.AreEqual("Smith", PAL.My.MyProject.Forms.Analysis_Form.Client_InfoDataGridView.Rows(0).Cells(1).Value)
        Assert.AreEqual(file, f.CurrentFile)
        TypeInto(0, 1, "bɔl")
        ' With CurrentFile set by OpenFile, Save writes back to that file, which the reread below
        ' proves.
        f.SaveToolStripMenuItem.PerformClick()
        Dim reread As New PAL.IPAdefsDataSet()
        ' The file carries its own schema, and it keeps all 14 client information rows beside the
        ' sample.
        reread.ReadXml(file, XmlReadMode.ReadSchema)
        Assert.AreEqual("bɔl", reread.Tables("Speech_Sample").Rows(0)("Target"))
        Assert.AreEqual(14, reread.Tables("Client Info 2").Rows.Count)
        IO.File.Delete(file)
    End Sub

    <Test>
    Public Sub WorkKeptByTheErrorHandlerIsLoadedThenRemoved()
        Dim f As PAL.Form1 = Main()
        Dim recovered As String = IO.Path.Combine(f.ApplicationPath, "temp_recovered.xml")
        Sample().Rows.Add("fɪʃ", "fɪʃ")
        ' As My.Application's error handler writes it.
        f.IPAdefsDataSet.WriteXml(f.ApplicationPath & "\temp_recovered.xml", XmlWriteMode.WriteSchema)
        f.NewSample()
        f.LoadRecoveredWork()
        Assert.AreEqual("fɪʃ", f.DataGridView1.Rows(0).Cells(1).Value)
        Assert.IsFalse(IO.File.Exists(recovered))
        Assert.IsFalse(f.HasFileBeenSaved, "recovered work is not in a file")
    End Sub

    <Test>
    Public Sub ClientInformationSavedInForm5IsShownAndKeptWithTheWork()
        Dim f As PAL.Form1 = Main()
        f.ClientInformationToolStripMenuItem.PerformClick()
        ' The first click comes before any information is saved, so EditInfoClick is False; the
        ' second click, after the save, sets it True.
        Assert.IsFalse(f.EditInfoClick)
        Dim form5 As PAL.Form5 = PAL.My.MyProject.Forms.Form5
        form5.LastNameTextbox.Text = "Smith"
        form5.FirstNameTextBox.Text = "Ann"
        form5.DOBMTextBox.Text = "4"
        form5.DOBDTextBox.Text = "12"
        form5.DOBYTextBox.Text = "2005"
        form5.Button1.PerformClick()
        Assert.IsTrue(f.DOBLabelOK)
        ' The label has a "Client: last, first" part and a "Date of Birth: M/D/Y" part, each
        ' followed by five spaces. There is no testing date or age part, since those were left
        ' empty.
        Assert.AreEqual("Client: Smith, Ann     Date of Birth: 4/12/2005     ", f.ClientInfoLabel.Text)
        Assert.AreEqual(14, f.IPAdefsDataSet.Tables("Client Info 2").Rows.Count)
        Assert.IsFalse(f.HasFileBeenSaved)
        f.ClientInformationToolStripMenuItem.PerformClick()
        Assert.IsTrue(f.EditInfoClick)
        PAL.My.MyProject.Forms.Form5.Close()
    End Sub

    <Test>
    Public Sub DatesAndAgeAreOKOnlyWhenEveryPartIsANumber()
        Dim f As PAL.Form1 = Main()
        Dim info As DataGridView = PAL.My.MyProject.Forms.Analysis_Form.Client_InfoDataGridView
        PAL.My.MyProject.Forms.Analysis_Form.Show()
        ' Rows 0 to 10 take these values: rows 3 to 5 hold a full birth date, rows 6 to 8 a
        ' testing date missing its day, and rows 9 and 10 an age whose months part is still "MM".
        Dim values() As String = {"", "", "", "4", "12", "2005", "5", "", "2010", "5", "MM"}
        For i = 0 To values.Length - 1
            info.Rows(i).Cells(1).Value = values(i)
        Next
        f.ClientInfoEvents()
        Assert.IsTrue(f.DOBLabelOK)
        Assert.IsFalse(f.DOTLabelOK, "a part left empty")
        Assert.IsFalse(f.AgeLabelOK, "a part left as its hint")
        ' With both names empty, the label has no "Client:" part.
        Assert.AreEqual("Date of Birth: 4/12/2005     ", f.ClientInfoLabel.Text)
    End Sub

    <Test>
    Public Sub SettingsSavedInSettingsFormAreWrittenAndTakeEffect()
        Dim f As PAL.Form1 = Main()
        ' The copy has to be in place before Settings_Form saves, so the program's own settings
        ' file is left alone.
        Dim file As String = SettingsCopy()
        f.SettingsToolStripMenuItem.PerformClick()
        Dim settings As PAL.Settings_Form = PAL.My.MyProject.Forms.Settings_Form
        settings.DisplayTarget_CheckBox.Checked = False
        settings.IPAAssistant_CheckBox.Checked = False
        settings.FontSize_ComboBox.SelectedItem = "16"
        settings.TextBox1.Text = "/tmp/Analyses"
        settings.Button1.PerformClick()
        ' With the target display off, column 1 is hidden and column 14 is shown. With the IPA
        ' assistant off, the key map label goes.
        Assert.IsFalse(f.DataGridView1.Columns(1).Visible)
        Assert.IsTrue(f.DataGridView1.Columns(14).Visible)
        Assert.IsFalse(f.KeyMapLabel.Visible)
        Assert.AreEqual(16, f.DataGridView1.DefaultCellStyle.Font.Size)
        Dim lines() As String = IO.File.ReadAllLines(file)
        ' The file has one line per setting, 11 in all, and each line is a name and a value split
        ' by a tab.
        Assert.AreEqual(11, lines.Length)
        Assert.AreEqual("False", lines(6).Split(ControlChars.Tab)(1))
        ' Reading the copy back proves the saved values come back as Form1's settings.
        f.LoadSettings()
        Assert.IsFalse(f.Setting_DisplayTargetCol)
        Assert.AreEqual("/tmp/Analyses", f.Setting_DefaultFolder)
        IO.File.Delete(file)
    End Sub

    <Test>
    Public Sub RowNumbersFollowTheSetting()
        Dim f As PAL.Form1 = Main()
        Sample().Rows.Add("a", "a")
        Sample().Rows.Add("b", "b")
        ' Row headers are numbered from 1, so row index 1 shows "2". Turning setting 8 off clears
        ' them.
        Assert.AreEqual("2", f.DataGridView1.Rows(1).HeaderCell.Value)
        Dim file As String = SettingsCopy()
        SetSetting(8, "False")
        f.SaveSettings()
        Assert.IsNull(f.DataGridView1.Rows(1).HeaderCell.Value)
        IO.File.Delete(file)
    End Sub

    <Test>
    Public Sub ShiftLetterEntersTheKeyMapsSymbolsAndTheSameKeyTheNext()
        Dim f As PAL.Form1 = Main()
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        f.DataGridView1.BeginEdit(True)
        Assert.IsTrue(Press("S"c))
        Assert.IsTrue(Press("N"c))
        Assert.IsTrue(Press("N"c))
        ' Shift+S gives ʃ. The first Shift+N gives ŋ, and the second replaces it with the next
        ' symbol, ɲ, so the text is "ʃɲ" and not "ʃŋɲ".
        Assert.AreEqual("ʃɲ", f.DataGridView1.EditingControl.Text)
        Assert.IsFalse(Press("s"c), "a small letter stays itself")
        SetSetting(10, "False")
        ' With setting 10 off, Form1 no longer takes Shift letters.
        Assert.IsFalse(Press("S"c))
        Assert.IsTrue(f.KeyMapLabel.Text.Contains("Shift+N  ŋ ɲ ɳ ɴ ⁿ"))
    End Sub

    <Test>
    Public Sub KeyMapHoldsEachIPADefinitionAKeyboardLacksOnce()
        Dim defs As DataGridView = PAL.My.MyProject.Forms.Analysis_Form.IPA_DefsDataGridView
        PAL.My.MyProject.Forms.Analysis_Form.Show()
        Dim map As String = String.Join("", Main().KeySymbols)
        Dim lacking As Integer = 0
        ' Counting to Rows.Count - 2 skips the new-row line.
        For i = 0 To defs.Rows.Count - 2
            Dim symbol As String = defs.Rows(i).Cells(0).Value
            ' Only symbols whose first character is outside ASCII need the key map.
            If AscW(symbol) > 127 Then
                lacking += 1
                ' Splitting on the symbol's character and taking one from the number of parts
                ' counts how often the map holds it; that count must be exactly 1.
                Assert.AreEqual(1, map.Split(symbol).Length - 1, symbol)
            End If
        Next
        ' The map holds exactly one character per such symbol, so it holds nothing else.
        Assert.AreEqual(lacking, map.Length)
    End Sub

    <Test>
    Public Sub AnalyzeChecksTheGridForErrorsThenAnalyses()
        Dim f As PAL.Form1 = Main()
        Sample().Rows.Add("kæt")
        Sample().Rows.Add("ba.n@", "bə.næ.nə")
        f.AnalyzeToolStripMenuItem.PerformClick()
        Dim checker As PAL.ErrorChecker = PAL.My.MyProject.Forms.ErrorChecker
        ' The first row has only an utterance, so the checker stops on row 1, counted from 1.
        StringAssert.Contains("row number 1.  The target was not defined", checker.ErrorLabel.Text)
        checker.TextBox2.Text = "kæt"
        checker.Button1.PerformClick()
        Assert.AreEqual("kæt", Sample().Rows(0)("Target"))
        ' After the target is corrected, the checker reports the "@" in row 2's utterance.
        Assert.AreEqual("@", checker.IPACharsLabel.Text)
        checker.Button3.PerformClick()
        ' noRows counts the new-row line as well: two words give 3, and one word gives 2 in the
        ' next test.
        Assert.AreEqual(3, f.noRows)
        Assert.IsTrue(f.SyllableBoundariesDefined)
        Assert.AreEqual("English", f.Language_Selected)
        Assert.IsTrue(PAL.My.MyProject.Forms.Form3.Visible, "IPA_Values ends in the report")
    End Sub

    <Test>
    Public Sub AnalyzeWithoutErrorCheckingAnalysesAtOnce()
        Dim f As PAL.Form1 = Main()
        ' Turning setting 4 off lets Analyze skip the error checker and analyse at once.
        SetSetting(4, "False")
        Sample().Rows.Add("ba.na", "ba.na")
        f.AnalyzeToolStripMenuItem.PerformClick()
        Assert.AreEqual(2, f.noRows)
        Assert.IsTrue(f.SyllableBoundariesDefined)
    End Sub

    <Test>
    Public Sub AWordWithoutItsUtteranceIsLeftOutWhenTheErrorIsIgnored()
        Dim f As PAL.Form1 = Main()
        TypeInto(0, 0, "mi")
        TypeInto(0, 1, "mi")
        ' Row 2 gets a target but no utterance.
        TypeInto(1, 1, "hæt")
        TypeInto(2, 0, "bɛst")
        TypeInto(2, 1, "bɛst")
        f.AnalyzeToolStripMenuItem.PerformClick()
        Dim checker As PAL.ErrorChecker = PAL.My.MyProject.Forms.ErrorChecker
        StringAssert.Contains("row number 2.  The utterance was not defined", checker.ErrorLabel.Text)
        ' No word has a ".", so the analysis says the boundaries were not defined (closed here).
        Dim closer As New Timer With {.Interval = 200}
        ' The message box is modal and would block PerformClick. The timer's ticks still run
        ' during that modal loop and close the box.
        AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open.GetType().Name = "MessageBoxForm")?.Close()
        closer.Start()
        checker.Button2.PerformClick()
        closer.Stop()
        Dim analysis As PAL.Analysis_Form = PAL.My.MyProject.Forms.Analysis_Form
        Dim counts As New List(Of String)
        For Each row As DataGridViewRow In analysis.IPA_DefsDataGridView.Rows
            If {"m", "b", "h"}.Contains(Convert.ToString(row.Cells(0).Value)) Then counts.Add(row.Cells(0).Value & " " & row.Cells(3).Value)
        Next
        For Each row As DataGridViewRow In analysis.ClustersDataGridView.Rows
            If Convert.ToString(row.Cells(0).Value) = "st" Then counts.Add("st " & row.Cells(3).Value & " " & row.Cells(4).Value)
        Next
        ' Once row 2 is left out, h counts 0. Sorting the entries makes the comparison independent
        ' of grid order. "st" is counted once, in column 4 and not column 3.
        Assert.AreEqual({"b 1", "h 0", "m 1", "st 0 1"}, counts.OrderBy(Function(c) c).ToArray())
        Assert.IsTrue(PAL.My.MyProject.Forms.Form3.Visible, "IPA_Values ends in the report")
    End Sub
End Class
