' Stand-in for the outside DataGridViewPrinter class (no registry serves it), written from its
' callers in Form8. It prints a DataGridView through a PrintDocument: each DrawDataGridView call
' draws one page (the title, the column headers and as many rows as fit) and returns True while
' rows remain for another page.
Imports System.Drawing.Printing

Public Class DataGridViewPrinter
    Dim Grid As DataGridView
    Dim Document As PrintDocument
    Dim CenterOnPage As Boolean
    Dim WithTitle As Boolean
    Dim TitleText As String
    Dim TitleFont As Font
    Dim TitleColor As Color
    Dim WithPaging As Boolean
    ' Next grid row to print and the number of the page being drawn.
    Dim CurrentRow As Integer = 0
    Dim PageNumber As Integer = 0
    ' Printed columns and their widths, worked out on the first page.
    Dim Columns As List(Of DataGridViewColumn)
    Dim Widths As List(Of Single)
    Const CellPadding As Single = 4

    Public Sub New(ByVal grid As DataGridView, ByVal printDocument As PrintDocument, ByVal centerOnPage As Boolean, ByVal withTitle As Boolean, ByVal titleText As String, ByVal titleFont As Font, ByVal titleColor As Color, ByVal withPaging As Boolean)
        Me.Grid = grid
        Me.Document = printDocument
        Me.CenterOnPage = centerOnPage
        Me.WithTitle = withTitle
        Me.TitleText = titleText
        Me.TitleFont = titleFont
        Me.TitleColor = titleColor
        Me.WithPaging = withPaging
    End Sub

    Private Function CellFont() As Font
        If Grid.DefaultCellStyle.Font IsNot Nothing Then Return Grid.DefaultCellStyle.Font
        Return Grid.Font
    End Function

    Private Function HeaderFont() As Font
        If Grid.ColumnHeadersDefaultCellStyle.Font IsNot Nothing Then Return Grid.ColumnHeadersDefaultCellStyle.Font
        Return Grid.Font
    End Function

    Private Function CellText(ByVal row As DataGridViewRow, ByVal column As DataGridViewColumn) As String
        Dim value As Object = row.Cells(column.Index).Value
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return value.ToString()
    End Function

    ' The rows that print: visible rows with something in them (not the empty new-row line, nor
    ' its blank copy).
    Private Function Printable(ByVal row As DataGridViewRow) As Boolean
        If Not row.Visible OrElse row.IsNewRow Then Return False
        For Each column As DataGridViewColumn In Grid.Columns
            If CellText(row, column) <> "" Then Return True
        Next
        Return False
    End Function

    ' Each visible column is as wide as its widest cell and the longest word of its header. When
    ' the table is wider than the page, headers wrap first (each column keeps its widest cell and
    ' shares what room is left); only when the cells alone are too wide do all columns shrink.
    Private Sub MeasureColumns(ByVal g As Graphics, ByVal pageWidth As Single)
        Columns = New List(Of DataGridViewColumn)
        Widths = New List(Of Single)
        Dim cells As New List(Of Single)
        Dim cellsTotal As Single = 0
        Dim total As Single = 0
        For Each column As DataGridViewColumn In Grid.Columns
            If column.Visible Then
                Dim cell As Single = 0
                For Each row As DataGridViewRow In Grid.Rows
                    If Printable(row) Then cell = Math.Max(cell, g.MeasureString(CellText(row, column), CellFont()).Width)
                Next
                Dim width As Single = cell
                For Each word As String In column.HeaderText.Split(" "c)
                    width = Math.Max(width, g.MeasureString(word, HeaderFont()).Width)
                Next
                Columns.Add(column)
                cells.Add(cell + 2 * CellPadding + 1)
                Widths.Add(width + 2 * CellPadding + 1)
                cellsTotal += cells(cells.Count - 1)
                total += Widths(Widths.Count - 1)
            End If
        Next
        For i As Integer = 0 To Widths.Count - 1
            If total <= pageWidth Then
            ElseIf cellsTotal < pageWidth Then
                Widths(i) = cells(i) + (Widths(i) - cells(i)) * (pageWidth - cellsTotal) / (total - cellsTotal)
            Else
                Widths(i) = cells(i) * pageWidth / cellsTotal
            End If
        Next
    End Sub

    ' Height of one line of cells: the tallest text once wrapped to its column width.
    Private Function LineHeight(ByVal g As Graphics, ByVal texts As List(Of String), ByVal font As Font) As Single
        Dim height As Single = font.GetHeight(g)
        For i As Integer = 0 To Columns.Count - 1
            height = Math.Max(height, g.MeasureString(texts(i), font, CInt(Math.Max(1, Widths(i) - 2 * CellPadding))).Height)
        Next
        Return height + 2 * CellPadding
    End Function

    Private Sub DrawLine(ByVal g As Graphics, ByVal texts As List(Of String), ByVal font As Font, ByVal left As Single, ByVal top As Single, ByVal height As Single, ByVal fill As Brush)
        Dim x As Single = left
        For i As Integer = 0 To Columns.Count - 1
            Dim box As New RectangleF(x, top, Widths(i), height)
            If fill IsNot Nothing Then g.FillRectangle(fill, box)
            g.DrawRectangle(Pens.Black, box.X, box.Y, box.Width, box.Height)
            g.DrawString(texts(i), font, Brushes.Black, New RectangleF(x + CellPadding, top + CellPadding, Widths(i) - 2 * CellPadding, height - 2 * CellPadding))
            x += Widths(i)
        Next
    End Sub

    Public Function DrawDataGridView(ByVal g As Graphics) As Boolean
        ' Drawn in points (Mono's printer places text in points whatever the page unit); the page
        ' settings are in hundredths of an inch.
        g.PageUnit = GraphicsUnit.Point
        ' The page size comes from the paper (Mono's PageSettings.Bounds gives the margin bounds).
        Dim settings As PageSettings = Document.DefaultPageSettings
        Dim paper As New SizeF(settings.PaperSize.Width, settings.PaperSize.Height)
        If settings.Landscape Then paper = New SizeF(paper.Height, paper.Width)
        Dim margins As New RectangleF(settings.Margins.Left * 0.72!, settings.Margins.Top * 0.72!, (paper.Width - settings.Margins.Left - settings.Margins.Right) * 0.72!, (paper.Height - settings.Margins.Top - settings.Margins.Bottom) * 0.72!)
        Dim left As Single = margins.Left
        Dim top As Single = margins.Top
        Dim pageWidth As Single = margins.Width
        Dim bottom As Single = margins.Bottom
        If Columns Is Nothing Then MeasureColumns(g, pageWidth)
        PageNumber += 1

        Dim tableWidth As Single = 0
        For Each width As Single In Widths
            tableWidth += width
        Next
        If CenterOnPage Then left += (pageWidth - tableWidth) / 2

        If WithTitle Then
            Dim titleSize As SizeF = g.MeasureString(TitleText, TitleFont)
            Dim titleLeft As Single = left
            If CenterOnPage Then titleLeft = margins.Left + (pageWidth - titleSize.Width) / 2
            Using brush As New SolidBrush(TitleColor)
                g.DrawString(TitleText, TitleFont, brush, titleLeft, top)
            End Using
            top += titleSize.Height + 10
        End If

        Dim headers As New List(Of String)
        For Each column As DataGridViewColumn In Columns
            headers.Add(column.HeaderText)
        Next
        Dim headerHeight As Single = LineHeight(g, headers, HeaderFont())
        DrawLine(g, headers, HeaderFont(), left, top, headerHeight, Brushes.LightGray)
        top += headerHeight

        ' At least one row goes on every page, so a row taller than the page cannot stall the job.
        Dim drawn As Integer = 0
        Do While CurrentRow < Grid.Rows.Count
            Dim row As DataGridViewRow = Grid.Rows(CurrentRow)
            If Printable(row) Then
                Dim texts As New List(Of String)
                For Each column As DataGridViewColumn In Columns
                    texts.Add(CellText(row, column))
                Next
                Dim height As Single = LineHeight(g, texts, CellFont())
                If drawn > 0 AndAlso top + height > bottom Then Exit Do
                DrawLine(g, texts, CellFont(), left, top, height, Nothing)
                top += height
                drawn += 1
            End If
            CurrentRow += 1
        Loop

        If WithPaging Then
            Dim pageText As String = "Page " & PageNumber
            Dim pageSize As SizeF = g.MeasureString(pageText, CellFont())
            g.DrawString(pageText, CellFont(), Brushes.Black, margins.Left + (pageWidth - pageSize.Width) / 2, bottom + 5)
        End If

        ' True while printable rows remain; at the end the printer is ready to print the grid again.
        For i As Integer = CurrentRow To Grid.Rows.Count - 1
            If Printable(Grid.Rows(i)) Then Return True
        Next
        CurrentRow = 0
        PageNumber = 0
        Columns = Nothing
        Return False
    End Function
End Class
