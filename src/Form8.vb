' Prints an assessment report built from sections the user ticks, sending each section as its own
' print job that shares the printer settings chosen once in a print dialog. CountCheckedBoxes puts
' the chosen panels into the Number1 to Number7 slots in a fixed order. PrintDocument1's page
' handler then takes one slot per page through GetCurrentPanel and draws labels and text boxes as
' text and child panels as bitmaps, with a header line above. Speech sample and word list sections
' work differently. Form3 refills its grid, GetDataFromDataGridview copies it into Form10's grid
' with a numbered first column, and a DataGridViewPrinter is called by the matching page handler
' until it reports no more pages. Form3's buttons are hidden for the whole run and shown again
' before both forms close.
Option Explicit On
Option Strict Off

Imports System.Drawing.Printing
Imports System.Windows.Forms

Public Class Form8
    ''' <summary>
    ''' Replaced before each grid job, so the PrintDocument2 to PrintDocument7 handlers draw from
    ''' whichever printer was built last.
    ''' </summary>
    Dim MyDataGridViewPrinter As DataGridViewPrinter
    ''' <summary>
    ''' Count of selected panel sections, set by CountCheckedBoxes; it also becomes TotalPages,
    ''' since each panel is printed as one page.
    ''' </summary>
    Public NumberofCheckedBoxes As Integer = 0
    ''' <summary>
    ''' Panel drawn on the current page of PrintDocument1, chosen from the Number slots by
    ''' GetCurrentPanel.
    ''' </summary>
    Public CurrentPanel As System.Windows.Forms.Control
    ''' <summary>
    ''' 1-based index of the slot to print next; Button1_Click resets it to 1, and each page that
    ''' asks for another page advances it.
    ''' </summary>
    Dim PanelNumber As Integer = 1
    ''' <summary>
    ''' Number1 to Number7 hold the selected panels in print order: slot k gets the k-th checked
    ''' section in CountCheckedBoxes.
    ''' </summary>
    Dim Number1 As System.Windows.Forms.Control
    Dim Number2 As System.Windows.Forms.Control
    Dim Number3 As System.Windows.Forms.Control
    Dim Number4 As System.Windows.Forms.Control
    Dim Number5 As System.Windows.Forms.Control
    Dim Number6 As System.Windows.Forms.Control
    Dim Number7 As System.Windows.Forms.Control
    ''' <summary>
    ''' Header texts drawn on every non-cover page; HeaderLabelsPrinting fills them and leaves each
    ''' one unchanged when its header box is unchecked.
    ''' </summary>
    Public ClientNameLabelPrint As String = ""
    Public DOTLabelPrint As String = ""
    Public ExaminerLabelPrint As String = ""
    ''' <summary>
    ''' Page within the current panel; reset to 1 before PrintDocument1 prints and again whenever
    ''' another panel follows.
    ''' </summary>
    Dim page As Integer = 1
    ''' <summary>
    ''' 1-based number of the page being printed across the whole PrintDocument1 job; compared with
    ''' TotalPages to decide whether more pages follow.
    ''' </summary>
    Dim PageNumber As Integer = 1
    Dim TotalPages As Integer

    ''' <summary>
    ''' Brings the eight section boxes in line with the select-all box when the form opens.
    ''' </summary>
    Private Sub Form8_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetDefaultCheckedState()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
    ''' <summary>
    ''' Every toggle of the select-all box overwrites each section box, so individual choices made
    ''' before it are lost.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllPrintCheckBox.CheckedChanged
        SetDefaultCheckedState()
    End Sub
    ''' <summary>
    ''' Setting these boxes raises their own CheckedChanged handlers, so the speech sample and word
    ''' list sub-options are enabled or disabled along with them.
    ''' </summary>
    Public Sub SetDefaultCheckedState()
        If SelectAllPrintCheckBox.Checked = True Then
            ConsPrintCheckBox.Checked = True
            VowelPrintCheckBox.Checked = True
            StatsPrintCheckBox.Checked = True
            ClusterPrintCheckBox.Checked = True
            SpeechPrintCheckBox.Checked = True
            PhonemeSubstitutionsPrintCheckBox.Checked = True
            ClusterSubstitutionsPrintCheckBox.Checked = True
            WordLists_CheckBox.Checked = True
        Else
            ConsPrintCheckBox.Checked = False
            VowelPrintCheckBox.Checked = False
            StatsPrintCheckBox.Checked = False
            ClusterPrintCheckBox.Checked = False
            SpeechPrintCheckBox.Checked = False
            PhonemeSubstitutionsPrintCheckBox.Checked = False
            ClusterSubstitutionsPrintCheckBox.Checked = False
            WordLists_CheckBox.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Runs the whole print job. Unregistered copies only get a message, and an empty selection
    ''' only gets a prompt. Otherwise each chosen section is printed after the dialog is accepted,
    ''' as its own document, in a fixed order: panels, speech sample, then each word list. Form10 is
    ''' shown first and closed at the end together with this form, whether or not the dialog was
    ''' accepted.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Printing goes ahead only when the registered level equals this exact string; any other
        ' value leads to the message in the Else branch.
        If ActivelockValues.RegisteredLevel = "Full Version-USA" Then
            ' Must run before the test below, because it sets NumberofCheckedBoxes and fills the
            ' panel slots that PrintDocument1 reads.
            CountCheckedBoxes()
            ' The cover sheet box counts toward NumberofCheckedBoxes, so it alone is enough to
            ' pass; speech sample and word lists are tested separately because they are not
            ' counted.
            If NumberofCheckedBoxes > 0 Or SpeechPrintCheckBox.Checked = True Or WordLists_CheckBox.Checked = True Then
                Form10.Show()
                HideForm3Buttons()
                ' Header strings are built before any page is drawn, because
                ' PrintDocument1_PrintPage reads them.
                HeaderLabelsPrinting()

                Dim MyPrintDialog As PrintDialog = New PrintDialog()

                ' On Cancel nothing prints, but the buttons are restored and both forms close just
                ' the same.
                If MyPrintDialog.ShowDialog() = DialogResult.OK Then
                    ' Each scrollable panel is returned to its stored scroll position, because
                    ' child control Left and Top, which the page handler uses for placement, move
                    ' with the scroll offset.
                    Form3.ConsPanel.AutoScrollPosition = Form3.OriginalPositionConsPanel
                    Form3.VowelPanel.AutoScrollPosition = Form3.OriginalPositionVowelPanel
                    Form3.ClusterPanel.AutoScrollPosition = Form3.OriginalPositionClusterPanel
                    Form3.Panel20.AutoScrollPosition = Form3.OriginalPanelStatsPanel

                    ' One settings object is shared by all seven documents, so every section goes
                    ' to the printer and options picked once in the dialog.
                    Dim MyPrinterSettings As PrinterSettings = MyPrintDialog.PrinterSettings

                    MyPrintDialog.PrinterSettings = MyPrinterSettings
                    PrintDocument1.PrinterSettings = MyPrinterSettings
                    PrintDocument2.PrinterSettings = MyPrinterSettings
                    PrintDocument3.PrinterSettings = MyPrinterSettings
                    PrintDocument4.PrinterSettings = MyPrinterSettings
                    PrintDocument5.PrinterSettings = MyPrinterSettings
                    PrintDocument6.PrinterSettings = MyPrinterSettings
                    PrintDocument7.PrinterSettings = MyPrinterSettings

                    ' All selected panels print as one document, one page per panel; the counters
                    ' are reset here so a repeated print run starts again at the first slot.
                    If NumberofCheckedBoxes > 0 Then
                        PrintDocument1.DocumentName = "Phoneme Repertoires"

                        page = 1
                        PageNumber = 1
                        PanelNumber = 1

                        ' Print runs PrintDocument1_PrintPage once per page until that handler
                        ' sets HasMorePages to False.
                        PrintDocument1.Print()
                    End If


                    If SpeechPrintCheckBox.Checked = True Then
                        ' Copies the sample options onto Form3's boxes before Form3 rebuilds its
                        ' grid; only then is the grid copied into Form10.
                        SpeechSamplePrintCheckBoxes()
                        Form3.CompleteWordList()
                        GetDataFromDataGridview()
                        ' The printer must be created after GetDataFromDataGridview has filled
                        ' Form10's grid and before Print, because the PrintDocument2 handler reads
                        ' MyDataGridViewPrinter.
                        MyDataGridViewPrinter = New DataGridViewPrinter(Form10.DataGridView1, PrintDocument2, False, True, "Speech Sample", New Font("Tahoma", 14, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                        PrintDocument2.DocumentName = "Speech Sample"
                        PrintDocument2.Print()
                    End If

                    ' Each of the five word list kinds repeats the same three steps: Form3
                    ' rebuilds its grid for that kind, the grid is copied into Form10, and a fresh
                    ' printer drives that kind's own PrintDocument. Form10's grid is overwritten
                    ' each time, so each Print must finish before the next kind starts.
                    If WordLists_CheckBox.Checked = True Then
                        If WordLists_clusters_CheckBox.Checked = True Then
                            Form3.WordListClusters()
                            GetDataFromDataGridview()
                            MyDataGridViewPrinter = New DataGridViewPrinter(Form10.DataGridView1, PrintDocument3, False, True, "Words with Clusters", New Font("Tahoma", 14, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                            PrintDocument3.DocumentName = "Word List Clusters"
                            PrintDocument3.Print()
                        End If

                        If WordLists_Syllables_CheckBox.Checked = True Then
                            Form3.WordListSyllableShapes()
                            GetDataFromDataGridview()
                            MyDataGridViewPrinter = New DataGridViewPrinter(Form10.DataGridView1, PrintDocument4, False, True, "Syllable Shapes", New Font("Tahoma", 14, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                            PrintDocument4.DocumentName = "Word List Syllables"
                            PrintDocument4.Print()
                        End If

                        If WordLists_Mono_CheckBox.Checked = True Then
                            Form3.WordListMono()
                            GetDataFromDataGridview()
                            MyDataGridViewPrinter = New DataGridViewPrinter(Form10.DataGridView1, PrintDocument5, False, True, "Monosyllabic Words", New Font("Tahoma", 14, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                            PrintDocument5.DocumentName = "Word List Mono"
                            PrintDocument5.Print()
                        End If

                        If WordLists_Multi_CheckBox.Checked = True Then
                            Form3.WordListMulti()
                            GetDataFromDataGridview()
                            MyDataGridViewPrinter = New DataGridViewPrinter(Form10.DataGridView1, PrintDocument6, False, True, "Multisyllabic Words", New Font("Tahoma", 14, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                            PrintDocument6.DocumentName = "Word List Multi"
                            PrintDocument6.Print()
                        End If

                        If WordLists_Harmony_CheckBox.Checked = True Then
                            Form3.WordListHarmony()
                            GetDataFromDataGridview()
                            MyDataGridViewPrinter = New DataGridViewPrinter(Form10.DataGridView1, PrintDocument7, False, True, "Words with Harmony & Reduplication", New Font("Tahoma", 14, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True)
                            PrintDocument7.DocumentName = "Word List Harmony"
                            PrintDocument7.Print()
                        End If
                    End If
                End If
                ' Reached whether or not the dialog was accepted, so Form3's buttons come back on
                ' every path that hid them.
                ShowForm3Buttons()
            Else
                ' Exit Sub here skips the closing below, so both forms stay open and the user can
                ' change the selection.
                MsgBox("You have not selected any reports to print.  Please choose a report, then continue.", vbInformation)
                Exit Sub
            End If
            Form10.Close()
            Close()
        Else
            MsgBox("This copy of PAL has not been registered.  Please register to enable printing.", vbExclamation)
        End If
    End Sub
    ''' <summary>
    ''' Draws one selected panel per page. Labels and text boxes become text at their control
    ''' position, pushed down to leave room for the header. Child panels and table layouts become
    ''' bitmaps, and the header strings go on top unless the panel is the cover sheet. Each call
    ''' ends by deciding from PageNumber and TotalPages whether another panel follows.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Depends on PanelNumber, so it must run before anything below reads CurrentPanel.
        GetCurrentPanel()
        ' Under Mono text is placed in points whatever the page unit, while shapes and images
        ' follow it. Points scaled to hundredths of an inch put all three where the panel has them.
        e.Graphics.PageUnit = GraphicsUnit.Point
        e.Graphics.Transform = New Drawing2D.Matrix(0.72!, 0, 0, 0.72!, 0, 0)
        ' Offset of this page within a tall panel, subtracted from each text control's Top: page 1
        ' gives 0, and page 2 with a bounds height of 1100 would give 1100.
        Dim verticalOffset As Integer = (page - 1) * PrintDocument1.DefaultPageSettings.Bounds.Height
        Dim SingleControl As System.Windows.Forms.Control
        ' One page per selected panel, so the page total equals the panel count.
        TotalPages = NumberofCheckedBoxes

        Dim Height As Integer

        ' Top margin kept free for the header line drawn at y 25; every control is drawn this much
        ' lower than its Top.
        Height = 50

        If page = 1 Then
            For Each SingleControl In CurrentPanel.Controls
                If TypeOf SingleControl Is System.Windows.Forms.Label Or TypeOf SingleControl Is System.Windows.Forms.TableLayoutPanel _
                    Or TypeOf SingleControl Is System.Windows.Forms.TextBox Or TypeOf SingleControl Is System.Windows.Forms.DataGridView _
                    Or TypeOf SingleControl Is System.Windows.Forms.Panel Then
                    ' Stores on each control the page it would end on. With a page bounds height
                    ' of 1100, a control at Top 1000, Height 150 gets Int(1150 / 1100) + 1 = 2.
                    ' Only controls tagged 1 are drawn, because page is always 1. This overwrites
                    ' Tag on Form3's and Form10's controls. The page height is e.PageBounds' (under
                    ' Mono DefaultPageSettings.Bounds is the margin bounds).
                    SingleControl.Tag = Int((SingleControl.Top + SingleControl.Height) / e.PageBounds.Height) + 1
                End If
            Next
        End If

        ' Only direct children of the current panel are visited; anything nested deeper appears
        ' only inside its parent's bitmap.
        For Each SingleControl In CurrentPanel.Controls


            ' Tag was set above only for the five drawn control types; the comparison works on the
            ' boxed Integer because Option Strict is Off.
            If SingleControl.Tag = page Then
                If TypeOf SingleControl Is System.Windows.Forms.Label Then

                    ' TopLeft maps to Near and TopRight to Far; any other TextAlign keeps the
                    ' StringFormat default, Near.
                    Dim currentstringformat As New StringFormat
                    If TypeOf SingleControl Is System.Windows.Forms.Label Then
                        If CType(SingleControl, System.Windows.Forms.Label).TextAlign = ContentAlignment.TopLeft Then
                            currentstringformat.Alignment = StringAlignment.Near
                        ElseIf CType(SingleControl, System.Windows.Forms.Label).TextAlign = ContentAlignment.TopRight Then
                            currentstringformat.Alignment = StringAlignment.Far
                        End If
                    End If
                    ' NoClip lets text run past the layout rectangle instead of being cut off, and
                    ' the rectangle is 50 wider than the control before wrapping applies.
                    currentstringformat.FormatFlags = StringFormatFlags.NoClip

                    Dim TextBrush As New SolidBrush(SingleControl.ForeColor)
                    e.Graphics.DrawString(SingleControl.Text, _
                        SingleControl.Font, _
                        TextBrush, _
                        New RectangleF(SingleControl.Left, SingleControl.Top - verticalOffset + Height, SingleControl.Width + 50, SingleControl.Height), _
                        currentstringformat)
                    ' A new brush is made for each control from its ForeColor, so each one is
                    ' disposed right after use.
                    TextBrush.Dispose()

                End If

                If TypeOf SingleControl Is System.Windows.Forms.TextBox Then

                    ' Right maps to Far and Center to Center; Left keeps the Near default.
                    Dim currentstringformat As New StringFormat
                    If TypeOf SingleControl Is System.Windows.Forms.TextBox Then
                        If CType(SingleControl, System.Windows.Forms.TextBox).TextAlign = HorizontalAlignment.Right Then
                            currentstringformat.Alignment = StringAlignment.Far
                        ElseIf CType(SingleControl, System.Windows.Forms.TextBox).TextAlign = HorizontalAlignment.Center Then
                            currentstringformat.Alignment = StringAlignment.Center
                        End If
                    End If
                    currentstringformat.FormatFlags = StringFormatFlags.NoClip

                    Dim TextBrush As New SolidBrush(SingleControl.ForeColor)
                    e.Graphics.DrawString(SingleControl.Text, _
                        SingleControl.Font, _
                        TextBrush, _
                        New RectangleF(SingleControl.Left, SingleControl.Top - verticalOffset + Height, SingleControl.Width + 50, SingleControl.Height), _
                        currentstringformat)
                    TextBrush.Dispose()

                End If


                ' For the stats panel this branch draws nothing, so its child panels are not
                ' imaged here; its table layouts are still drawn by the branch below.
                If CurrentPanel Is Form3.Panel20 Then

                ElseIf TypeOf SingleControl Is System.Windows.Forms.Panel Then
                    ' The child is rendered off screen at its full size with DrawToBitmap, then
                    ' placed at its Location plus the header margin.
                    Dim bm As New Bitmap(SingleControl.Width, SingleControl.Height)
                    Dim b As Integer = SingleControl.Location.X
                    Dim y As Integer = SingleControl.Location.Y

                    SingleControl.DrawToBitmap(bm, New System.Drawing.Rectangle(0, 0, bm.Width, bm.Height))
                    e.Graphics.DrawImage(bm, b, y + Height)
                    bm.Dispose()

                End If

                If TypeOf SingleControl Is System.Windows.Forms.TableLayoutPanel Then
                    Dim bm As New Bitmap(SingleControl.Width, SingleControl.Height)
                    Dim b As Integer = SingleControl.Location.X
                    Dim y As Integer = SingleControl.Location.Y

                    ' The control named TableLayoutPanel1 gets a Statistics title at y Height + 18
                    ' and is drawn 47 units lower to sit below it; a table at Y 10 lands at 10 +
                    ' 50 + 47 = 107.
                    If SingleControl.Name = "TableLayoutPanel1" Then
                        e.Graphics.DrawString("Statistics", SingleControl.Font, Brushes.Black, 200, Height + 18)
                        SingleControl.DrawToBitmap(bm, New System.Drawing.Rectangle(0, 0, bm.Width, bm.Height))
                        e.Graphics.DrawImage(bm, b, y + Height + 47)
                    Else
                        SingleControl.DrawToBitmap(bm, New System.Drawing.Rectangle(0, 0, bm.Width, bm.Height))
                        e.Graphics.DrawImage(bm, b, y + Height)
                    End If
                    ' Each bitmap is freed right after drawing, so large panels do not hold memory
                    ' across pages.
                    bm.Dispose()

                End If
            End If
        Next

        ' The cover sheet prints without the header line; every other panel gets name, date and
        ' examiner at x 30, 295 and 500.
        If CurrentPanel.Name = "CoverSheetPanel" Then
        Else
            Dim HeaderFont As New Font("Arial", 10, FontStyle.Regular)
            e.Graphics.DrawString(ClientNameLabelPrint, HeaderFont, Brushes.Black, 30, 25)
            e.Graphics.DrawString(DOTLabelPrint, HeaderFont, Brushes.Black, 295, 25)
            e.Graphics.DrawString(ExaminerLabelPrint, HeaderFont, Brushes.Black, 500, 25)
            HeaderFont.Dispose()
        End If

        ' With three panels, the first call has PageNumber 1 < 3, so another page follows with
        ' PanelNumber 2. The third call finds 3 < 3 false, and printing stops. PageNumber rises
        ' after the test in every case.
        If TotalPages > PageNumber Then
            e.HasMorePages = True
            PanelNumber = PanelNumber + 1
            page = 1
        Else
            e.HasMorePages = False
        End If
        PageNumber = PageNumber + 1
    End Sub

    ''' <summary>
    ''' Copies each of the six sample options onto the matching Form3 box, both checked and
    ''' unchecked, so Form3's state follows this form and not any earlier setting.
    ''' </summary>
    Public Sub SpeechSamplePrintCheckBoxes()
        If Sample_Target_CheckBox.Checked = True Then
            Form3.TargetCheckBox.Checked = True
        Else
            Form3.TargetCheckBox.Checked = False
        End If
        If Sample_Clusters_CheckBox.Checked = True Then
            Form3.ClusterCheckBox.Checked = True
        Else
            Form3.ClusterCheckBox.Checked = False
        End If
        If Sample_Comments_CheckBox.Checked = True Then
            Form3.CommentsCheckBox.Checked = True
        Else
            Form3.CommentsCheckBox.Checked = False
        End If
        If Sample_Counts_CheckBox.Checked = True Then
            Form3.SyllableCountCheckBox.Checked = True
        Else
            Form3.SyllableCountCheckBox.Checked = False
        End If
        If Sample_Harmony_CheckBox.Checked = True Then
            Form3.HarmonyCheckBox.Checked = True
        Else
            Form3.HarmonyCheckBox.Checked = False
        End If
        If Sample_Types_CheckBox.Checked = True Then
            Form3.SyllableCheckBox.Checked = True
        Else
            Form3.SyllableCheckBox.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Hides thirteen Form3 buttons for the print run; ShowForm3Buttons reverses exactly the same
    ''' set.
    ''' </summary>
    Public Sub HideForm3Buttons()
        Form3.Button10.Hide()
        Form3.Button11.Hide()
        Form3.Button12.Hide()
        Form3.Button13.Hide()
        Form3.Button14.Hide()
        Form3.Button15.Hide()
        Form3.Button16.Hide()
        Form3.Button17.Hide()
        Form3.Button18.Hide()
        Form3.Button19.Hide()
        Form3.Button20.Hide()
        Form3.Button23.Hide()
        Form3.Button21.Hide()
    End Sub
    Public Sub ShowForm3Buttons()
        Form3.Button10.Show()
        Form3.Button11.Show()
        Form3.Button12.Show()
        Form3.Button13.Show()
        Form3.Button14.Show()
        Form3.Button15.Show()
        Form3.Button16.Show()
        Form3.Button17.Show()
        Form3.Button18.Show()
        Form3.Button19.Show()
        Form3.Button20.Show()
        Form3.Button23.Show()
        Form3.Button21.Show()
    End Sub

    ''' <summary>
    ''' Reads fixed rows of the client info grid's second column: rows 0 and 1 for the name, rows 6,
    ''' 7 and 8 for the date parts joined by slashes, and row 13 for the examiner. Values a, b and c
    ''' in rows 6 to 8 give "Testing Date: a/b/c".
    ''' </summary>
    Public Sub HeaderLabelsPrinting()


        If HeaderLastNameCheckBox.Checked = True Then
            ClientNameLabelPrint = "Client Name: " & Analysis_Form.Client_InfoDataGridView.Rows(0).Cells(1).Value & ", " & Analysis_Form.Client_InfoDataGridView.Rows(1).Cells(1).Value
        End If

        If HeaderDateCheckBox.Checked = True Then
            ' The date is used only when Form1 marks it valid; otherwise the date header is
            ' cleared.
            If Form1.DOTLabelOK = True Then
                DOTLabelPrint = "Testing Date: " & Analysis_Form.Client_InfoDataGridView.Rows(6).Cells(1).Value & "/" & Analysis_Form.Client_InfoDataGridView.Rows(7).Cells(1).Value & "/" & Analysis_Form.Client_InfoDataGridView.Rows(8).Cells(1).Value
            Else
                DOTLabelPrint = ""
            End If
        End If

        If HeaderExaminerCheckBox.Checked = True Then
            ExaminerLabelPrint = "Examiner: " & Analysis_Form.Client_InfoDataGridView.Rows(13).Cells(1).Value
        End If

    End Sub
    ''' <summary>
    ''' Counts the checked panel sections in this fixed order: CoverSheetPanel, ConsPanel,
    ''' VowelPanel, ClusterPanel, Panel20, PhonemeSub_Panel, ClusterSub_Panel. Each checked panel
    ''' goes into the slot numbered by its place among the checked ones, so with only the vowel and
    ''' stats boxes checked, VowelPanel fills Number1 and Panel20 fills Number2. Slots above the
    ''' count may hold panels from an earlier run but are never read, since PanelNumber never goes
    ''' past TotalPages.
    ''' </summary>
    Public Sub CountCheckedBoxes()
        ' Reset first, so a repeated print run does not add to the previous count.
        NumberofCheckedBoxes = 0
        If DisplayCheckBox.Checked Then
            NumberofCheckedBoxes += 1
            If NumberofCheckedBoxes = 1 Then
                Number1 = Form10.CoverSheetPanel
            End If
        End If

        If ConsPrintCheckBox.Checked Then
            NumberofCheckedBoxes += 1
            If NumberofCheckedBoxes = 1 Then
                Number1 = Form3.ConsPanel
            End If
            If NumberofCheckedBoxes = 2 Then
                Number2 = Form3.ConsPanel
            End If
        End If

        If VowelPrintCheckBox.Checked Then
            NumberofCheckedBoxes += 1
            If NumberofCheckedBoxes = 1 Then
                Number1 = Form3.VowelPanel
            End If
            If NumberofCheckedBoxes = 2 Then
                Number2 = Form3.VowelPanel
            End If
            If NumberofCheckedBoxes = 3 Then
                Number3 = Form3.VowelPanel
            End If
        End If

        If ClusterPrintCheckBox.Checked Then
            NumberofCheckedBoxes += 1
            If NumberofCheckedBoxes = 1 Then
                Number1 = Form3.ClusterPanel
            End If
            If NumberofCheckedBoxes = 2 Then
                Number2 = Form3.ClusterPanel
            End If
            If NumberofCheckedBoxes = 3 Then
                Number3 = Form3.ClusterPanel
            End If
            If NumberofCheckedBoxes = 4 Then
                Number4 = Form3.ClusterPanel
            End If
        End If

        If StatsPrintCheckBox.Checked Then
            NumberofCheckedBoxes += 1
            If NumberofCheckedBoxes = 1 Then
                Number1 = Form3.Panel20
            End If
            If NumberofCheckedBoxes = 2 Then
                Number2 = Form3.Panel20
            End If
            If NumberofCheckedBoxes = 3 Then
                Number3 = Form3.Panel20
            End If
            If NumberofCheckedBoxes = 4 Then
                Number4 = Form3.Panel20
            End If
            If NumberofCheckedBoxes = 5 Then
                Number5 = Form3.Panel20
            End If
        End If

        If PhonemeSubstitutionsPrintCheckBox.Checked Then
            NumberofCheckedBoxes += 1
            If NumberofCheckedBoxes = 1 Then
                Number1 = Form3.PhonemeSub_Panel
            End If
            If NumberofCheckedBoxes = 2 Then
                Number2 = Form3.PhonemeSub_Panel
            End If
            If NumberofCheckedBoxes = 3 Then
                Number3 = Form3.PhonemeSub_Panel
            End If
            If NumberofCheckedBoxes = 4 Then
                Number4 = Form3.PhonemeSub_Panel
            End If
            If NumberofCheckedBoxes = 5 Then
                Number5 = Form3.PhonemeSub_Panel
            End If
            If NumberofCheckedBoxes = 6 Then
                Number6 = Form3.PhonemeSub_Panel
            End If

        End If

        If ClusterSubstitutionsPrintCheckBox.Checked Then
            NumberofCheckedBoxes += 1
            If NumberofCheckedBoxes = 1 Then
                Number1 = Form3.ClusterSub_Panel
            End If
            If NumberofCheckedBoxes = 2 Then
                Number2 = Form3.ClusterSub_Panel
            End If
            If NumberofCheckedBoxes = 3 Then
                Number3 = Form3.ClusterSub_Panel
            End If
            If NumberofCheckedBoxes = 4 Then
                Number4 = Form3.ClusterSub_Panel
            End If
            If NumberofCheckedBoxes = 5 Then
                Number5 = Form3.ClusterSub_Panel
            End If
            If NumberofCheckedBoxes = 6 Then
                Number6 = Form3.ClusterSub_Panel
            End If
            If NumberofCheckedBoxes = 7 Then
                Number7 = Form3.ClusterSub_Panel
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps PanelNumber 1 to 7 onto the matching slot; any other value leaves CurrentPanel
    ''' unchanged.
    ''' </summary>
    Public Sub GetCurrentPanel()
        If PanelNumber = 1 Then
            CurrentPanel = Number1
        End If
        If PanelNumber = 2 Then
            CurrentPanel = Number2
        End If
        If PanelNumber = 3 Then
            CurrentPanel = Number3
        End If
        If PanelNumber = 4 Then
            CurrentPanel = Number4
        End If
        If PanelNumber = 5 Then
            CurrentPanel = Number5
        End If
        If PanelNumber = 6 Then
            CurrentPanel = Number6
        End If
        If PanelNumber = 7 Then
            CurrentPanel = Number7
        End If
    End Sub
    ''' <summary>
    ''' The title option boxes can be changed only while the cover sheet box is checked.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayCheckBox.CheckedChanged
        If DisplayCheckBox.Checked = True Then
            TitleNameCheckBox.Enabled = True
            TitleExaminerCheckBox.Enabled = True
            TitleDOBCheckBox.Enabled = True
            TitleDiagCheckBox.Enabled = True
            TitleDOTCheckBox.Enabled = True
            TitleSexCheckBox1.Enabled = True
            TitleAgeCheckBox.Enabled = True
        Else
            TitleNameCheckBox.Enabled = False
            TitleExaminerCheckBox.Enabled = False
            TitleDOBCheckBox.Enabled = False
            TitleDiagCheckBox.Enabled = False
            TitleDOTCheckBox.Enabled = False
            TitleSexCheckBox1.Enabled = False
            TitleAgeCheckBox.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The six sample option boxes can be changed only while the speech sample box is checked;
    ''' disabling keeps their checked state, and Button1_Click reads them only when that box is on.
    ''' </summary>
    Private Sub SpeechPrintCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeechPrintCheckBox.CheckedChanged
        If SpeechPrintCheckBox.Checked = True Then
            Sample_Target_CheckBox.Enabled = True
            Sample_Comments_CheckBox.Enabled = True
            Sample_Counts_CheckBox.Enabled = True
            Sample_Harmony_CheckBox.Enabled = True
            Sample_Clusters_CheckBox.Enabled = True
            Sample_Types_CheckBox.Enabled = True
        Else
            Sample_Target_CheckBox.Enabled = False
            Sample_Comments_CheckBox.Enabled = False
            Sample_Counts_CheckBox.Enabled = False
            Sample_Harmony_CheckBox.Enabled = False
            Sample_Clusters_CheckBox.Enabled = False
            Sample_Types_CheckBox.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the five word list kinds; Button1_Click reads them only while
    ''' WordLists_CheckBox is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordLists_CheckBox.CheckedChanged
        If WordLists_CheckBox.Checked = True Then
            WordLists_clusters_CheckBox.Enabled = True
            WordLists_Harmony_CheckBox.Enabled = True
            WordLists_Mono_CheckBox.Enabled = True
            WordLists_Multi_CheckBox.Enabled = True
            WordLists_Syllables_CheckBox.Enabled = True
        Else
            WordLists_clusters_CheckBox.Enabled = False
            WordLists_Harmony_CheckBox.Enabled = False
            WordLists_Mono_CheckBox.Enabled = False
            WordLists_Multi_CheckBox.Enabled = False
            WordLists_Syllables_CheckBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Copies Form3's grid into Form10's grid shifted one column right, leaving column 0 for a row
    ''' number. A source of 3 columns and 5 rows gives 4 columns and 5 rows: cell (r, c) lands at
    ''' (r, c + 1), and rows 0 to 3 get numbers 1 to 4.
    ''' </summary>
    Public Sub GetDataFromDataGridview()
        Dim DataGridRowCount As Integer
        Dim DataGridColumnCount As Integer

        Dim i As Integer
        Dim x As Integer
        Dim i2 As Integer
        Dim i3 As Integer
        Dim i4 As Integer
        Dim i5 As Integer
        Dim i6 As Integer
        Dim i7 As Integer

        ' Every row and column, hidden ones too, is counted and copied (under Mono
        ' GetRowCount(DataGridViewElementStates.None) and GetColumnCount count none).
        DataGridRowCount = Form3.DataGridView1.Rows.Count
        DataGridColumnCount = Form3.DataGridView1.Columns.Count

        ' Setting RowCount and ColumnCount resizes Form10's grid to the new shape, dropping rows
        ' and columns left from an earlier copy.
        Form10.DataGridView1.RowCount = DataGridRowCount
        Form10.DataGridView1.ColumnCount = DataGridColumnCount + 1

        i = 1
        For i2 = 1 To DataGridColumnCount
            Form10.DataGridView1.Columns(i).HeaderText = Form3.DataGridView1.Columns(i - 1).HeaderText
            i = i + 1
        Next
        ' The number column gets a blank header; columns 1 and up take the source headers in
        ' order.
        Form10.DataGridView1.Columns(0).HeaderText = ""

        i3 = 0
        x = 0
        For i4 = 1 To DataGridColumnCount
            i3 = 0
            For i5 = 1 To DataGridRowCount
                ' i3 and x carry the row and column indexes; the loop counters only set how many
                ' times each loop repeats.
                Form10.DataGridView1.Rows.Item(i3).Cells(x + 1).Value = Form3.DataGridView1.Rows.Item(i3).Cells(x).Value
                i3 = i3 + 1
            Next
            x = x + 1
        Next

        i6 = 0
        ' Runs DataGridRowCount - 1 times, so the final row gets no number; with one row or none,
        ' nothing is numbered.
        For i7 = 1 To DataGridRowCount - 1
            Form10.DataGridView1.Rows.Item(i6).Cells(0).Value = i6 + 1
            i6 = i6 + 1
        Next
    End Sub
    ''' <summary>
    ''' HasMorePages is set only when DrawDataGridView returns True; otherwise it stays False and
    ''' the job ends. An exception inside the Try also leaves it False, so the job stops after that
    ''' page without any message.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Try
            Dim more As Boolean
            more = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)

            If more = True Then
                e.HasMorePages = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same page logic as PrintDocument2_PrintPage, here for the cluster word list.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        Try
            Dim more As Boolean
            more = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)

            If more = True Then
                e.HasMorePages = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same page logic as PrintDocument2_PrintPage, here for the syllable shapes word list.
    ''' </summary>
    Private Sub PrintDocument4_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage
        Try
            Dim more As Boolean
            more = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)

            If more = True Then
                e.HasMorePages = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same page logic as PrintDocument2_PrintPage, here for the monosyllabic word list.
    ''' </summary>
    Private Sub PrintDocument5_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument5.PrintPage
        Try
            Dim more As Boolean
            more = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)

            If more = True Then
                e.HasMorePages = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same page logic as PrintDocument2_PrintPage, here for the multisyllabic word list.
    ''' </summary>
    Private Sub PrintDocument6_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument6.PrintPage
        Try
            Dim more As Boolean
            more = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)

            If more = True Then
                e.HasMorePages = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same page logic as PrintDocument2_PrintPage, here for the harmony and reduplication word
    ''' list.
    ''' </summary>
    Private Sub PrintDocument7_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument7.PrintPage
        Try
            Dim more As Boolean
            more = MyDataGridViewPrinter.DrawDataGridView(e.Graphics)

            If more = True Then
                e.HasMorePages = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Passes an address to Process.Start, which hands it to the system's default handler to open
    ''' the help page.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        System.Diagnostics.Process.Start("www.help-center.example/help/index.html")
    End Sub


    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub PhonemeSubstitutionsPrintCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhonemeSubstitutionsPrintCheckBox.CheckedChanged

    End Sub
End Class
