''' <summary>
''' The main window: the speech sample, one word per row (utterance, target, comments), its file,
''' the client information, the settings, the IPA typing assistant and the start of the analysis.
''' </summary>
Public Class Form1
    ''' <summary>The grid's row count with its new-row line, as IPA_Values expects.</summary>
    Public noRows As Integer
    ''' <summary>The folder of PAL.exe.</summary>
    Public ApplicationPath As String = IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)
    Public Language_Selected As String = "English"
    Public SyllableBoundariesDefined As Boolean
    Public DOBLabelOK As Boolean
    Public DOTLabelOK As Boolean
    Public AgeLabelOK As Boolean
    ''' <summary>False while the sample or the client information holds work no file has kept.</summary>
    Public HasFileBeenSaved As Boolean = True
    Public EditInfoClick As Boolean
    ''' <summary>The file Save writes: the one last opened or saved, "" for a new sample.</summary>
    Public CurrentFile As String = ""
    ''' <summary>
    ''' The settings, one row a line, name and value split by a tab, in Settings_Form's row order.
    ''' A default one ships with the program.
    ''' </summary>
    Public SettingsFile As String = IO.Path.Combine(ApplicationPath, "Settings.txt")
    ''' <summary>
    ''' The IPA typing assistant's key map, a string for each letter A to Z: Shift + a letter enters
    ''' the first symbol of its string, and the same key again the next one in its place. Together
    ''' they are the IPA definitions a keyboard lacks (diacritics go with the letters of their names).
    ''' </summary>
    Public ReadOnly KeySymbols() As String = {"æɑɐɒ" & ChrW(&H33A) & ChrW(&H31F), "βɓʙ" & ChrW(&H324), "çɕ" & ChrW(&H330) & ChrW(&H308) & ChrW(&H33D), _
        "ðɖɗ" & ChrW(&H32A) & ChrW(&H31E), "ɛəɜɘɞ", "ɾⱱ", "ɡɣɢɠʛˠ", "ħɦɥʜɧʰ", "ɪɨ", "ʝɟʄʲ", "ʘǀǃǂǁ", "ɫɬɮɭʎʟˡ" & ChrW(&H33B) & ChrW(&H33C), "ɱɯɰ", _
        "ŋɲɳɴⁿ" & ChrW(&H303), "ɔøɵœɶɤ" & ChrW(&H339) & ChrW(&H31C), "ɸ", "ʔʕʡʢˤʼ", "ɹɚɝɻɽʀʁɺ˞" & ChrW(&H320), "ʃʂˈˌ" & ChrW(&H329) & ChrW(&H32F), _
        "θʈ" & ChrW(&H361) & ChrW(&H35C) & ChrW(&H318) & ChrW(&H319), "ʊʉ" & ChrW(&H31D) & ChrW(&H31A), "ʌʋ" & ChrW(&H325) & ChrW(&H30A) & ChrW(&H32C), "ʍʷ", "χːˑ" & ChrW(&H306), "ʏ", "ʒʐʑ"}
    ''' <summary>The Shift + letter key typed last into the grid, Nothing after any other key.</summary>
    Private LastIPAKey As Char

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        AddHandler IPAdefsDataSet.Speech_Sample.RowChanged, AddressOf Speech_Sample_RowChanged
        AddHandler IPAdefsDataSet.Speech_Sample.RowDeleting, AddressOf Speech_Sample_RowDeleting
        AddHandler IPAdefsDataSet.Speech_Sample.TableCleared, AddressOf Speech_Sample_TableCleared
        ' The settings are read at once, so the Setting_ members serve from the start.
        LoadSettings()
        For i = 0 To 25
            KeyMapLabel.Text &= "Shift+" & ChrW(AscW("A"c) + i) & " "
            For Each symbol As Char In KeySymbols(i)
                ' A diacritic is shown on a dotted circle.
                KeyMapLabel.Text &= " " & If(Char.GetUnicodeCategory(symbol) = Globalization.UnicodeCategory.NonSpacingMark, ChrW(&H25CC), "") & symbol
            Next
            KeyMapLabel.Text &= vbCrLf
        Next
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadRecoveredWork()
    End Sub

#Region "Speech sample and files"
    ''' <summary>
    ''' The grid holds its own rows (under Mono a data-bound grid adds a blank row of its own when a
    ''' word is typed into its new-row line), and each change on one side is copied to the other: row
    ''' i of the grid is row i of IPAdefsDataSet.Speech_Sample, column for column. Rows that come
    ''' from the table hold DBNull where empty, as in a data-bound grid.
    ''' </summary>
    Private Copying As Boolean

    Private Sub Speech_Sample_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        If Copying Or e.Action = DataRowAction.Commit Then Return
        Copying = True
        Dim i As Integer = IPAdefsDataSet.Speech_Sample.Rows.IndexOf(e.Row)
        If e.Action = DataRowAction.Add Then
            DataGridView1.Rows.Insert(i, e.Row.ItemArray)
        Else
            DataGridView1.Rows(i).SetValues(e.Row.ItemArray)
        End If
        Copying = False
    End Sub

    Private Sub Speech_Sample_RowDeleting(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        If Copying Then Return
        Copying = True
        DataGridView1.Rows.RemoveAt(IPAdefsDataSet.Speech_Sample.Rows.IndexOf(e.Row))
        Copying = False
    End Sub

    Private Sub Speech_Sample_TableCleared(ByVal sender As Object, ByVal e As System.Data.DataTableClearEventArgs)
        If Copying Then Return
        Copying = True
        DataGridView1.Rows.Clear()
        Copying = False
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        HasFileBeenSaved = False
        If Copying Or e.RowIndex < 0 Then Return
        If DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value Is Nothing And e.RowIndex >= IPAdefsDataSet.Speech_Sample.Rows.Count Then
            ' Under Mono the first value typed into the new-row line reaches its cell after this event.
            BeginInvoke(New Action(Of Integer)(AddressOf KeepRow), e.RowIndex)
        Else
            KeepRow(e.RowIndex)
        End If
    End Sub

    ''' <summary>Copies row i of the grid into row i of the table, which gets the row if it is new.</summary>
    Private Sub KeepRow(ByVal i As Integer)
        If i >= DataGridView1.Rows.Count OrElse DataGridView1.Rows(i).IsNewRow Then Return
        Copying = True
        While IPAdefsDataSet.Speech_Sample.Rows.Count <= i
            IPAdefsDataSet.Speech_Sample.Rows.Add()
        End While
        For c = 0 To 16
            Dim value As Object = DataGridView1.Rows(i).Cells(c).Value
            IPAdefsDataSet.Speech_Sample.Rows(i)(c) = If(value Is Nothing, DBNull.Value, value)
        Next
        Copying = False
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        NumberRows(e.RowIndex)
        If Copying Then Return
        ' Under Mono the grid's build removes rows before any word is in the table; that changes nothing.
        If e.RowIndex < IPAdefsDataSet.Speech_Sample.Rows.Count Then HasFileBeenSaved = False
        Copying = True
        For i = 1 To e.RowCount
            If e.RowIndex < IPAdefsDataSet.Speech_Sample.Rows.Count Then IPAdefsDataSet.Speech_Sample.Rows.RemoveAt(e.RowIndex)
        Next
        Copying = False
    End Sub

    ''' <summary>A sort by a column header puts the table's rows in the grid's new order.</summary>
    Private Sub DataGridView1_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Sorted
        Copying = True
        IPAdefsDataSet.Speech_Sample.Clear()
        Copying = False
        For i = 0 To DataGridView1.Rows.Count - 1
            KeepRow(i)
        Next
    End Sub

    ''' <summary>
    ''' Writes the sample with the client information (ClientInfoEvents keeps it in this window's
    ''' dataset) as one XML file with its schema, the format of the recovery file.
    ''' </summary>
    Public Sub SaveFile(ByVal fileName As String)
        DataGridView1.EndEdit()
        For i = 0 To DataGridView1.Rows.Count - 1
            KeepRow(i)
        Next
        IPAdefsDataSet.WriteXml(fileName, XmlWriteMode.WriteSchema)
        CurrentFile = fileName
        HasFileBeenSaved = True
    End Sub

    ''' <summary>
    ''' Reads a file that SaveFile (or the error handler) wrote in place of the current work. The
    ''' client's rows go to Analysis_Form, where Form5, Form8 and Form10 read them.
    ''' </summary>
    Public Sub OpenFile(ByVal fileName As String)
        IPAdefsDataSet.Clear()
        IPAdefsDataSet.ReadXml(fileName, XmlReadMode.ReadSchema)
        Analysis_Form.Show()
        Analysis_Form.Hide()
        Analysis_Form.LoadInfoIntoClientInfoDatatable()
        Analysis_Form.IPAdefsDataSet.Client_Info_2.Merge(IPAdefsDataSet.Client_Info_2)
        ShowClientInfo()
        CurrentFile = fileName
        HasFileBeenSaved = True
    End Sub

    ''' <summary>Empties the sample and the client information.</summary>
    Public Sub NewSample()
        IPAdefsDataSet.Clear()
        Analysis_Form.LoadInfoIntoClientInfoDatatable()
        ShowClientInfo()
        CurrentFile = ""
        HasFileBeenSaved = True
    End Sub

    ''' <summary>
    ''' Loads the work My.Application's error handler kept in temp_recovered.xml, then removes the
    ''' file. The work is unsaved again.
    ''' </summary>
    Public Sub LoadRecoveredWork()
        Dim recovered As String = ApplicationPath & "\temp_recovered.xml"
        If IO.File.Exists(recovered) Then
            OpenFile(recovered)
            IO.File.Delete(recovered)
            CurrentFile = ""
            HasFileBeenSaved = False
        End If
    End Sub

    ''' <summary>True when no unsaved work is lost, or the user saved it or chose to drop it.</summary>
    Private Function MayDropWork() As Boolean
        If HasFileBeenSaved Then Return True
        Select Case MsgBox("The speech sample has changed since it was last saved. Save it now?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation)
            Case MsgBoxResult.Yes
                SaveToolStripMenuItem_Click(Nothing, Nothing)
                Return HasFileBeenSaved
            Case MsgBoxResult.No
                Return True
        End Select
        Return False
    End Function

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        If MayDropWork() Then NewSample()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If MayDropWork() Then Analysis_Form.Form4Openfile()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If CurrentFile = "" Then
            Analysis_Form.Form4Savefile()
        Else
            SaveFile(CurrentFile)
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Analysis_Form.Form4Savefile()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = Not MayDropWork()
    End Sub
#End Region

#Region "Client information"
    Private Sub ClientInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientInformationToolStripMenuItem.Click
        ' The client's rows are loaded once this window keeps them (Form5 saved, or a file opened).
        EditInfoClick = IPAdefsDataSet.Client_Info_2.Rows.Count > 0
        Form5.Show()
    End Sub

    ''' <summary>
    ''' Called by Form5 after Save: keeps the client's rows of Analysis_Form's grid with the work
    ''' that Save writes, then shows them.
    ''' </summary>
    Public Sub ClientInfoEvents()
        IPAdefsDataSet.Client_Info_2.Clear()
        For Each row As DataGridViewRow In Analysis_Form.Client_InfoDataGridView.Rows
            If Not row.IsNewRow Then IPAdefsDataSet.Client_Info_2.Rows.Add(row.Cells(0).Value, row.Cells(1).Value, row.Cells(2).Value)
        Next
        ShowClientInfo()
    End Sub

    ''' <summary>
    ''' Sets the flags Form8 and Form10 read, each only when every part of its date or age is a
    ''' number, and shows the client's name, dates and age. Rows are in Form5's order: 0 last
    ''' name, 1 first name, 3-5 birth month/day/year, 6-8 testing month/day/year, 9-10 age.
    ''' </summary>
    Private Sub ShowClientInfo()
        Dim info(13) As String
        For i = 0 To Math.Min(13, IPAdefsDataSet.Client_Info_2.Rows.Count - 1)
            info(i) = Convert.ToString(IPAdefsDataSet.Client_Info_2.Rows(i)("User Input"))
        Next
        DOBLabelOK = AllNumbers(info(3), info(4), info(5))
        DOTLabelOK = AllNumbers(info(6), info(7), info(8))
        AgeLabelOK = AllNumbers(info(9), info(10))
        ClientInfoLabel.Text = ""
        If info(0) & info(1) <> "" Then ClientInfoLabel.Text = "Client: " & info(0) & ", " & info(1) & "     "
        If DOBLabelOK Then ClientInfoLabel.Text &= "Date of Birth: " & info(3) & "/" & info(4) & "/" & info(5) & "     "
        If DOTLabelOK Then ClientInfoLabel.Text &= "Date of Testing: " & info(6) & "/" & info(7) & "/" & info(8) & "     "
        If AgeLabelOK Then ClientInfoLabel.Text &= "Age: " & info(9) & ";" & info(10)
    End Sub

    Private Function AllNumbers(ByVal ParamArray parts() As String) As Boolean
        For Each part As String In parts
            If Not IsNumeric(part) Then Return False
        Next
        Return True
    End Function
#End Region

#Region "Settings"
    ''' <summary>Rows in Settings_Form's order; the True/False rows are read as Boolean.</summary>
    Private Function Setting(ByVal row As Integer) As String
        Return Convert.ToString(Settings_DataGridView.Rows(row).Cells(1).Value)
    End Function

    Public ReadOnly Property Setting_ShowIPAAssistant() As Boolean
        Get
            Return CBool(Setting(0))
        End Get
    End Property
    Public ReadOnly Property Setting_DefaultFolder() As String
        Get
            Return Setting(1)
        End Get
    End Property
    Public ReadOnly Property Setting_ExportFolder() As String
        Get
            Return Setting(2)
        End Get
    End Property
    Public ReadOnly Property Setting_AutoUpdate() As Boolean
        Get
            Return CBool(Setting(3))
        End Get
    End Property
    Public ReadOnly Property Setting_ErrorChecking() As Boolean
        Get
            Return CBool(Setting(4))
        End Get
    End Property
    Public ReadOnly Property Setting_ShowCodes() As Boolean
        Get
            Return CBool(Setting(5))
        End Get
    End Property
    Public ReadOnly Property Setting_DisplayTargetCol() As Boolean
        Get
            Return CBool(Setting(6))
        End Get
    End Property
    Public ReadOnly Property Setting_DisplayCommentsCol() As Boolean
        Get
            Return CBool(Setting(7))
        End Get
    End Property
    Public ReadOnly Property Setting_DisplayRowNumbers() As Boolean
        Get
            Return CBool(Setting(8))
        End Get
    End Property
    Public ReadOnly Property Setting_EnableIPATypingAssistant() As Boolean
        Get
            Return CBool(Setting(10))
        End Get
    End Property

    Public Sub LoadSettings()
        Settings_DataGridView.Rows.Clear()
        For Each line As String In IO.File.ReadAllLines(SettingsFile)
            Settings_DataGridView.Rows.Add(line.Split(ControlChars.Tab))
        Next
        ApplySettings()
    End Sub

    Public Sub SaveSettings()
        Dim lines(Settings_DataGridView.Rows.Count - 1) As String
        For i = 0 To lines.Length - 1
            lines(i) = Settings_DataGridView.Rows(i).Cells(0).Value & ControlChars.Tab & Setting(i)
        Next
        IO.File.WriteAllLines(SettingsFile, lines)
        ApplySettings()
    End Sub

    ''' <summary>Puts the display settings into effect on this window.</summary>
    Private Sub ApplySettings()
        DataGridView1.Columns(1).Visible = Setting_DisplayTargetCol
        DataGridView1.Columns(14).Visible = Setting_DisplayCommentsCol
        DataGridView1.DefaultCellStyle.Font = New Font(DataGridView1.Font.FontFamily, CSng(Setting(9)))
        DataGridView1.RowTemplate.Height = DataGridView1.DefaultCellStyle.Font.Height + 9
        KeyMapLabel.Visible = Setting_ShowIPAAssistant
        NumberRows()
    End Sub

    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        NumberRows(e.RowIndex)
    End Sub

    Private Sub DataGridView1_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView1.UserAddedRow
        ' The row before the new new-row line was the new-row line until now.
        NumberRows(Math.Max(0, e.Row.Index - 1))
    End Sub

    Private Sub NumberRows(Optional ByVal first As Integer = 0)
        For i = first To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Height = DataGridView1.RowTemplate.Height
            If Setting_DisplayRowNumbers And Not DataGridView1.Rows(i).IsNewRow Then
                DataGridView1.Rows(i).HeaderCell.Value = CStr(i + 1)
            Else
                DataGridView1.Rows(i).HeaderCell.Value = Nothing
            End If
        Next
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Settings_Form.Show()
    End Sub
#End Region

#Region "IPA typing assistant"
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        LastIPAKey = Nothing
        RemoveHandler e.Control.KeyPress, AddressOf TypeIPA
        AddHandler e.Control.KeyPress, AddressOf TypeIPA
    End Sub

    ''' <summary>
    ''' While the assistant is on, Shift + a letter enters the first symbol of its letter; the same
    ''' key again replaces the symbol just entered with the letter's next one, round to the first.
    ''' </summary>
    Private Sub TypeIPA(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar < "A"c Or e.KeyChar > "Z"c Or Not Setting_EnableIPATypingAssistant Then
            LastIPAKey = Nothing
            Return
        End If
        Dim box As TextBox = CType(sender, TextBox)
        Dim symbols As String = KeySymbols(AscW(e.KeyChar) - AscW("A"c))
        Dim n As Integer = 0
        If e.KeyChar = LastIPAKey And box.SelectionStart > 0 Then
            n = (symbols.IndexOf(box.Text(box.SelectionStart - 1)) + 1) Mod symbols.Length
            box.Select(box.SelectionStart - 1, 1)
        End If
        box.SelectedText = symbols(n)
        LastIPAKey = e.KeyChar
        e.Handled = True
    End Sub
#End Region

#Region "Analysis"
    Private Sub AnalyzeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalyzeToolStripMenuItem.Click
        DataGridView1.EndEdit()
        If Setting_ErrorChecking Then
            ' The checks look each character up in Analysis_Form's IPA definitions.
            Analysis_Form.Show()
            Analysis_Form.Hide()
            ErrorChecker.Show()
            ErrorChecker.BeginErrorChecking()
        Else
            Analysis()
        End If
    End Sub

    ''' <summary>Analyses the sample: IPA_Values ends by showing the report (Form3).</summary>
    Public Sub Analysis()
        DataGridView1.EndEdit()
        noRows = DataGridView1.Rows.Count
        Language_Selected = "English"
        SyllableBoundariesDefined = False
        For i = 0 To noRows - 1
            ' The analysis reads an empty utterance (DBNull from the table, Nothing where never typed) as "".
            If Convert.ToString(DataGridView1.Rows(i).Cells(0).Value) = "" And Not DataGridView1.Rows(i).IsNewRow Then DataGridView1.Rows(i).Cells(0).Value = ""
            If InStr(Convert.ToString(DataGridView1.Rows(i).Cells(0).Value) & Convert.ToString(DataGridView1.Rows(i).Cells(1).Value), ".") > 0 Then SyllableBoundariesDefined = True
        Next
        Analysis_Form.Show()
        Analysis_Form.Hide()
        Analysis_Form.IPA_Values()
    End Sub
#End Region
End Class
