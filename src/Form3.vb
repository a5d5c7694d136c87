''' <summary>
''' The report: repertoires, statistics, substitutions and word lists of the analysis. Control_Center
''' fills the six panels from Analysis_Form's grids; the word lists are built in DataGridView1 from
''' Form1's speech sample when asked for. Form8 prints the panels from their Labels, Panels and
''' TableLayoutPanels, and the word lists from DataGridView1 with its column headers.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Each panel's scroll position as it was filled. Form8 puts it back before printing, because
    ''' scrolling moves the Location that PrintPage draws from.
    ''' </summary>
    Public OriginalPositionConsPanel As Point
    Public OriginalPositionVowelPanel As Point
    Public OriginalPositionClusterPanel As Point
    Public OriginalPanelStatsPanel As Point
    ' The word list now in DataGridView1 takes its values from these speech sample columns.
    Dim WordListSourceColumns() As Integer
    ' The rows of the statistics table, headers first, as TableLayoutPanel1 draws them.
    Friend StatisticsRows As New ArrayList
    Dim StatisticsHeaderFont As Font

    ''' <summary>
    ''' The Consonant, Vowel and Cluster Repertoires. A consonant or vowel is listed when it belongs
    ''' to the selected language (IPA definitions column 13) or when it was counted in the sample;
    ''' a cluster is listed when it was counted.
    ''' </summary>
    Public Sub Populate_Matrix()
        Dim Consonants As New ArrayList
        Dim Vowels As New ArrayList
        Dim Clusters As New ArrayList

        For Each DefsRow As DataGridViewRow In Analysis_Form.IPA_DefsDataGridView.Rows
            If Not DefsRow.IsNewRow Then
                Dim Counted As Boolean = CellNumber(DefsRow, 3) <> 0 Or CellNumber(DefsRow, 4) <> 0 Or CellNumber(DefsRow, 5) <> 0 Or CellNumber(DefsRow, 6) <> 0
                If Counted Or DefsRow.Cells(13).Value & "" = Form1.Language_Selected Then
                    ' Column 1 holds C for a consonant and V for a vowel.
                    If DefsRow.Cells(1).Value & "" = "C" Then
                        Consonants.Add(RowText(DefsRow, 0, 3, 4, 5, 6))
                    ElseIf DefsRow.Cells(1).Value & "" = "V" Then
                        Vowels.Add(RowText(DefsRow, 0, 3, 4, 5, 6))
                    End If
                End If
            End If
        Next

        For Each ClusterRow As DataGridViewRow In Analysis_Form.ClustersDataGridView.Rows
            If Not ClusterRow.IsNewRow Then
                If CellNumber(ClusterRow, 3) <> 0 Or CellNumber(ClusterRow, 4) <> 0 Then
                    Clusters.Add(RowText(ClusterRow, 0, 3, 4))
                End If
            End If
        Next

        FillPanel(ConsPanel, "Consonant Repertoire", New String() {"Consonant", "Initial", "Medial", "Final", "Total"}, New Integer() {110, 80, 80, 80, 80}, Consonants)
        FillPanel(VowelPanel, "Vowel Repertoire", New String() {"Vowel", "Initial", "Medial", "Final", "Total"}, New Integer() {110, 80, 80, 80, 80}, Vowels)
        FillPanel(ClusterPanel, "Cluster Repertoire", New String() {"Cluster", "Word-initial", "Word-final"}, New Integer() {110, 100, 100}, Clusters)
        OriginalPositionConsPanel = ConsPanel.AutoScrollPosition
        OriginalPositionVowelPanel = VowelPanel.AutoScrollPosition
        OriginalPositionClusterPanel = ClusterPanel.AutoScrollPosition
        ConsPanel.BringToFront()
    End Sub

    ''' <summary>
    ''' The statistics table in TableLayoutPanel1: class, number, frequency and descriptive label of
    ''' each row of StatisticsDataGridView, under a row of headers. The table draws its cells' text
    ''' itself (CellPaint), so that the image Form8 takes of it with DrawToBitmap holds the text on
    ''' every platform; Form8 prints its own "Statistics" caption above it.
    ''' </summary>
    Public Sub Statistics_Analyses()
        StatisticsRows = New ArrayList
        StatisticsRows.Add(New String() {"Class", "Number", "Frequency", "Descriptive"})
        For Each StatisticsRow As DataGridViewRow In Analysis_Form.StatisticsDataGridView.Rows
            If Not StatisticsRow.IsNewRow Then
                StatisticsRows.Add(RowText(StatisticsRow, 0, 1, 2, 3))
            End If
        Next

        TableLayoutPanel1.SuspendLayout()
        TableLayoutPanel1.ColumnStyles.Clear()
        For Column As Integer = 0 To 3
            Dim Widest As Integer = 0
            For Each Cells() As String In StatisticsRows
                Widest = Math.Max(Widest, TextRenderer.MeasureText(Cells(Column), StatisticsFont(True)).Width)
            Next
            TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, Widest + 12))
        Next
        TableLayoutPanel1.RowStyles.Clear()
        TableLayoutPanel1.RowCount = StatisticsRows.Count
        For Row As Integer = 0 To StatisticsRows.Count - 1
            TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 22))
        Next
        TableLayoutPanel1.ResumeLayout()
        TableLayoutPanel1.Invalidate()
        Panel20.AutoScrollPosition = New Point(0, 0)
        OriginalPanelStatsPanel = Panel20.AutoScrollPosition
    End Sub

    Private Sub TableLayoutPanel1_CellPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.TableLayoutCellPaintEventArgs) Handles TableLayoutPanel1.CellPaint
        If e.Row < StatisticsRows.Count And e.Column < 4 Then
            TextRenderer.DrawText(e.Graphics, CType(StatisticsRows(e.Row), String())(e.Column), StatisticsFont(e.Row = 0), New Point(e.CellBounds.X + 5, e.CellBounds.Y + 3), Color.Black)
        End If
    End Sub

    Private Function StatisticsFont(ByVal Header As Boolean) As Font
        If Not Header Then Return TableLayoutPanel1.Font
        If StatisticsHeaderFont Is Nothing Then StatisticsHeaderFont = New Font(TableLayoutPanel1.Font, FontStyle.Bold)
        Return StatisticsHeaderFont
    End Function

    ''' <summary>
    ''' Each phoneme with a substitution and its initial, medial and final substitutions (IPA
    ''' definitions columns 10 to 12, Sub I, Sub M and Sub F).
    ''' </summary>
    Public Sub Fill_PhonemeSubstitutionTable()
        FillPanel(PhonemeSub_Panel, "Phoneme Substitutions", New String() {"Phoneme", "Initial", "Medial", "Final"}, New Integer() {90, 180, 180, 180}, SubstitutionRows(Analysis_Form.IPA_DefsDataGridView, 10))
    End Sub

    ''' <summary>
    ''' The same for clusters, from ClustersDataGridView columns 5 to 7.
    ''' </summary>
    Public Sub ClusterSubstitutions()
        FillPanel(ClusterSub_Panel, "Cluster Substitutions", New String() {"Cluster", "Initial", "Medial", "Final"}, New Integer() {90, 180, 180, 180}, SubstitutionRows(Analysis_Form.ClustersDataGridView, 5))
    End Sub

    ''' <summary>
    ''' The whole speech sample: the utterance and the columns the check boxes choose.
    ''' </summary>
    Public Sub CompleteWordList()
        Dim Columns As New ArrayList
        Columns.Add(0)
        If TargetCheckBox.Checked Then Columns.Add(1)
        If SyllableCountCheckBox.Checked Then Columns.Add(3)
        If SyllableCheckBox.Checked Then Columns.Add(2)
        If HarmonyCheckBox.Checked Then Columns.AddRange(New Integer() {11, 12, 13})
        If ClusterCheckBox.Checked Then Columns.AddRange(New Integer() {4, 5, 6, 7, 8, 9})
        If CommentsCheckBox.Checked Then Columns.Add(14)
        WordListColumns(Columns.ToArray(GetType(Integer)))
        For Each Word As DataGridViewRow In Form1.DataGridView1.Rows
            If Not Word.IsNewRow Then AddWord(Word)
        Next
    End Sub

    ''' <summary>
    ''' Words with an initial, medial or final cluster (speech sample columns 4 to 9).
    ''' </summary>
    Public Sub WordListClusters()
        WordListColumns(New Integer() {0, 4, 5, 6, 7, 8, 9})
        For Each Word As DataGridViewRow In Form1.DataGridView1.Rows
            If Not Word.IsNewRow Then
                For Column As Integer = 4 To 9
                    If CellNumber(Word, Column) > 0 Then
                        AddWord(Word)
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Every word with its C/V shape (speech sample column 2).
    ''' </summary>
    Public Sub WordListSyllableShapes()
        WordListColumns(New Integer() {0, 2})
        For Each Word As DataGridViewRow In Form1.DataGridView1.Rows
            If Not Word.IsNewRow Then AddWord(Word)
        Next
    End Sub

    ''' <summary>
    ''' Words of one syllable (speech sample column 3).
    ''' </summary>
    Public Sub WordListMono()
        WordListColumns(New Integer() {0, 3})
        For Each Word As DataGridViewRow In Form1.DataGridView1.Rows
            If Not Word.IsNewRow AndAlso CellNumber(Word, 3) = 1 Then AddWord(Word)
        Next
    End Sub

    ''' <summary>
    ''' Words of more than one syllable.
    ''' </summary>
    Public Sub WordListMulti()
        WordListColumns(New Integer() {0, 3})
        For Each Word As DataGridViewRow In Form1.DataGridView1.Rows
            If Not Word.IsNewRow AndAlso CellNumber(Word, 3) > 1 Then AddWord(Word)
        Next
    End Sub

    ''' <summary>
    ''' Words with consonant harmony, vowel harmony or reduplication (speech sample columns 11 to
    ''' 13).
    ''' </summary>
    Public Sub WordListHarmony()
        WordListColumns(New Integer() {0, 11, 12, 13})
        For Each Word As DataGridViewRow In Form1.DataGridView1.Rows
            If Not Word.IsNewRow Then
                If CellNumber(Word, 11) > 0 Or CellNumber(Word, 12) > 0 Or CellNumber(Word, 13) > 0 Then AddWord(Word)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Empties DataGridView1 and gives it one column per speech sample column, with that column's
    ''' header.
    ''' </summary>
    Private Sub WordListColumns(ByVal SourceColumns() As Integer)
        WordListSourceColumns = SourceColumns
        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        DataGridView1.ColumnCount = SourceColumns.Length
        For Column As Integer = 0 To SourceColumns.Length - 1
            DataGridView1.Columns(Column).HeaderText = Form1.DataGridView1.Columns(SourceColumns(Column)).HeaderText
            DataGridView1.Columns(Column).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(Column).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        Next
    End Sub

    Private Sub AddWord(ByVal Word As DataGridViewRow)
        Dim Values(WordListSourceColumns.Length - 1) As Object
        For Column As Integer = 0 To WordListSourceColumns.Length - 1
            Values(Column) = Word.Cells(WordListSourceColumns(Column)).Value
        Next
        DataGridView1.Rows.Add(Values)
    End Sub

    ''' <summary>
    ''' The rows of a grid whose three substitution columns, from FirstColumn on, hold anything.
    ''' OrderedRuleList leaves "0" where it found nothing and FilterRuleList an empty string.
    ''' </summary>
    Private Function SubstitutionRows(ByVal Grid As DataGridView, ByVal FirstColumn As Integer) As ArrayList
        SubstitutionRows = New ArrayList
        For Each GridRow As DataGridViewRow In Grid.Rows
            If Not GridRow.IsNewRow Then
                Dim Found As Boolean = False
                For Column As Integer = FirstColumn To FirstColumn + 2
                    Dim Value As String = Trim(GridRow.Cells(Column).Value & "")
                    If Value <> "" And Value <> "0" Then Found = True
                Next
                If Found Then SubstitutionRows.Add(RowText(GridRow, 0, FirstColumn, FirstColumn + 1, FirstColumn + 2))
            End If
        Next
    End Function

    ''' <summary>
    ''' Replaces a panel's contents with a title and a table of Labels, one per cell, placed by
    ''' Location so that Form8 prints them where they stand.
    ''' </summary>
    Private Sub FillPanel(ByVal ThePanel As Panel, ByVal Title As String, ByVal Headers() As String, ByVal Widths() As Integer, ByVal Rows As ArrayList)
        ThePanel.SuspendLayout()
        ThePanel.AutoScrollPosition = New Point(0, 0)
        Do While ThePanel.Controls.Count > 0
            ThePanel.Controls(0).Dispose()
        Loop

        Dim TitleLabel As Label = NewLabel(Title, True)
        TitleLabel.Font = New Font(ThePanel.Font.FontFamily, 12, FontStyle.Bold)
        TitleLabel.Location = New Point(20, 12)
        ThePanel.Controls.Add(TitleLabel)

        Dim CellLeft As Integer = 20
        For Column As Integer = 0 To Headers.Length - 1
            Dim HeaderLabel As Label = NewLabel(Headers(Column), True)
            HeaderLabel.AutoSize = False
            HeaderLabel.Location = New Point(CellLeft, 50)
            HeaderLabel.Size = New Size(Widths(Column), 20)
            ThePanel.Controls.Add(HeaderLabel)

            Dim CellTop As Integer = 74
            For Each Cells() As String In Rows
                Dim CellLabel As Label = NewLabel(Cells(Column), False)
                CellLabel.AutoSize = False
                CellLabel.Location = New Point(CellLeft, CellTop)
                CellLabel.Size = New Size(Widths(Column), 20)
                ThePanel.Controls.Add(CellLabel)
                CellTop += 20
            Next
            CellLeft += Widths(Column)
        Next
        ThePanel.ResumeLayout()
    End Sub

    Private Function NewLabel(ByVal Text As String, ByVal Bold As Boolean) As Label
        NewLabel = New Label
        NewLabel.AutoSize = True
        NewLabel.Text = Text
        NewLabel.TextAlign = ContentAlignment.TopLeft
        NewLabel.UseMnemonic = False
        If Bold Then NewLabel.Font = New Font(Font.FontFamily, 9.75, FontStyle.Bold)
    End Function

    Private Function RowText(ByVal GridRow As DataGridViewRow, ByVal ParamArray Columns() As Integer) As String()
        Dim Cells(Columns.Length - 1) As String
        For Column As Integer = 0 To Columns.Length - 1
            Cells(Column) = GridRow.Cells(Columns(Column)).Value & ""
        Next
        Return Cells
    End Function

    ''' <summary>
    ''' A count cell as a number; an empty or DBNull cell gives 0.
    ''' </summary>
    Private Function CellNumber(ByVal GridRow As DataGridViewRow, ByVal Column As Integer) As Double
        Return Val(GridRow.Cells(Column).Value & "")
    End Function

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ConsPanel.BringToFront()
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        VowelPanel.BringToFront()
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ClusterPanel.BringToFront()
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Panel20.BringToFront()
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        PhonemeSub_Panel.BringToFront()
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ClusterSub_Panel.BringToFront()
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        CompleteWordList()
        DataGridView1.BringToFront()
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        WordListClusters()
        DataGridView1.BringToFront()
    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        WordListSyllableShapes()
        DataGridView1.BringToFront()
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        WordListMono()
        DataGridView1.BringToFront()
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        WordListMulti()
        DataGridView1.BringToFront()
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        WordListHarmony()
        DataGridView1.BringToFront()
    End Sub
    ''' <summary>
    ''' Opens the printing options.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Form8.Show()
    End Sub

    ''' <summary>
    ''' A changed column choice shows the speech sample again with that choice. The designer's
    ''' Checked settings raise this before the form exists, when there is nothing to show.
    ''' </summary>
    Private Sub SpeechSampleColumns_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetCheckBox.CheckedChanged, SyllableCountCheckBox.CheckedChanged, SyllableCheckBox.CheckedChanged, HarmonyCheckBox.CheckedChanged, ClusterCheckBox.CheckedChanged, CommentsCheckBox.CheckedChanged
        If Not Created Then Exit Sub
        CompleteWordList()
        DataGridView1.BringToFront()
    End Sub
End Class
