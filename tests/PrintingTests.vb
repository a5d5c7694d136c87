Imports System.IO
Imports System.Reflection

''' <summary>
''' Printing (Form8, Form10). Continue stays behind the licence check, so the tests start behind it:
''' they call Form8's and Form10's members as Continue does, print to the CUPS-PDF printer and read
''' the PDF that comes out (one string per page).
''' </summary>
<TestFixture>
Public Class PrintingTests
    ''' <summary>Where CUPS-PDF writes ("Out ${HOME}/PDF" in /etc/cups/cups-pdf.conf).</summary>
    Shared ReadOnly PdfFolder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    ''' <summary>Prints the document and returns the text of each page of the PDF it gave.</summary>
    Shared Function PrintedPages(ByVal document As Printing.PrintDocument) As String()
        Directory.CreateDirectory(PdfFolder)
        Dim before As New List(Of String)(Directory.GetFiles(PdfFolder, "*.pdf"))
        document.Print()
        For i As Integer = 1 To 120
            For Each pdf As String In Directory.GetFiles(PdfFolder, "*.pdf")
                If Not before.Contains(pdf) Then
                    Dim tool As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                    Dim text As String = tool.StandardOutput.ReadToEnd()
                    tool.StandardError.ReadToEnd()
                    tool.WaitForExit()
                    If tool.ExitCode = 0 Then Return text.TrimEnd(ChrW(12)).Split(ChrW(12))
                End If
            Next
            Threading.Thread.Sleep(500)
        Next
        Throw New TimeoutException("No PDF came out in " & PdfFolder)
    End Function

    ''' <summary>The client information, entered in Form5 from Form1's menu and saved.</summary>
    Shared Sub EnterClientInformation()
        Dim values() As String = {"Smith", "Ann", "F", "4", "12", "2005", "3", "9", "2010", "5", "3", "Delay", "Reads well", "Dr Jones"}
        PAL.My.MyProject.Forms.Form1.Show()
        PAL.My.MyProject.Forms.Form1.ClientInformationToolStripMenuItem.PerformClick()
        Dim form5 As PAL.Form5 = PAL.My.MyProject.Forms.Form5
        Dim boxes() As TextBox = {form5.LastNameTextbox, form5.FirstNameTextBox, form5.SexTextBox, form5.DOBMTextBox, form5.DOBDTextBox, form5.DOBYTextBox, form5.DOTMTextBox, form5.DOTDTextBox, form5.DOTYTextBox, form5.AgeYTextBox, form5.AgeMTextBox, form5.DiagTextBox, form5.CommentsTextBox, form5.ExaminerTextBox}
        For i As Integer = 0 To 13
            boxes(i).Text = values(i)
        Next
        form5.Button1.PerformClick()
    End Sub

    <TearDown>
    Public Sub PutBack()
        PAL.My.MyProject.Forms.Form10 = Nothing
        PAL.My.MyProject.Forms.Form8 = Nothing
        PAL.My.MyProject.Forms.Form1.NewSample()
    End Sub

    ''' <summary>
    ''' Unregistered, Continue only says so (a message box, closed here and read): it counts nothing,
    ''' opens no cover sheet and keeps the dialog open.
    ''' </summary>
    <Test>
    Public Sub ContinueRefusesWhileUnregistered()
        Dim form8 As PAL.Form8 = PAL.My.MyProject.Forms.Form8
        form8.Show()
        Dim messages As New List(Of String)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms
                                        If open.GetType().Name = "MessageBoxForm" Then
                                            messages.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open)))
                                            open.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        form8.Button1.PerformClick()
        closer.Stop()
        Assert.AreEqual({"This copy of PAL has not been registered.  Please register to enable printing."}, messages.ToArray())
        Assert.AreEqual(0, form8.NumberofCheckedBoxes)
        Assert.IsFalse(form8.IsDisposed)
        Assert.IsFalse(PAL.My.MyProject.Forms.Form10.Visible)
    End Sub

    ''' <summary>
    ''' The cover sheet from the client information, then each chosen panel on a page of its own
    ''' under the header line; the statistics page carries its caption.
    ''' </summary>
    <Test>
    Public Sub CoverSheetAndChosenPanelsPrintOnePageEach()
        EnterClientInformation()
        Dim form8 As PAL.Form8 = PAL.My.MyProject.Forms.Form8
        form8.ConsPrintCheckBox.Checked = True
        form8.StatsPrintCheckBox.Checked = True
        form8.CountCheckedBoxes()
        PAL.My.MyProject.Forms.Form10.Show()
        form8.HeaderLabelsPrinting()
        form8.PrintDocument1.DocumentName = "Phoneme Repertoires"
        Dim pages() As String = PrintedPages(form8.PrintDocument1)

        Assert.AreEqual(3, pages.Length)
        For Each shown As String In {"Client Name:", "Smith, Ann", "Sex:", "Diagnosis:", "Delay", "Examiner:", "Dr Jones", "Date of Birth:", "4/12/2005", "Date of Testing:", "3/9/2010", "Age:", "5;3", "Comments:", "Reads well", "Copyright"}
            StringAssert.Contains(shown, pages(0))
        Next
        StringAssert.DoesNotContain("Testing Date:", pages(0))
        For Each page As String In {pages(1), pages(2)}
            StringAssert.Contains("Client Name: Smith, Ann", page)
            StringAssert.Contains("Testing Date: 3/9/2010", page)
            StringAssert.Contains("Examiner: Dr Jones", page)
        Next
        StringAssert.Contains("Statistics", pages(2))
    End Sub

    ''' <summary>
    ''' Sixty words (every other one of two syllables, every third with a cluster, every fourth with
    ''' harmony): the speech sample and each word list print from Form3 through Form10's grid over as
    ''' many pages as they take, each page under its title.
    ''' </summary>
    <Test>
    Public Sub SpeechSampleAndWordListsPrintOverTheirPages()
        PAL.My.MyProject.Forms.Form1.Show()
        Dim sample As DataTable = PAL.My.MyProject.Forms.Form1.IPAdefsDataSet.Tables("Speech_Sample")
        For i As Integer = 1 To 60
            Dim word As DataRow = sample.NewRow()
            word(0) = If(i Mod 2 = 0, "ba.bi", "dog")
            word(1) = word(0)
            word(2) = If(i Mod 2 = 0, "CV.CV", "CVC")
            word(3) = If(i Mod 2 = 0, 2, 1)
            For column As Integer = 4 To 13
                word(column) = 0
            Next
            If i Mod 3 = 0 Then word(4) = 1
            If i Mod 4 = 0 Then word(11) = 1
            word(14) = "w" & i
            sample.Rows.Add(word)
        Next
        Dim form8 As PAL.Form8 = PAL.My.MyProject.Forms.Form8
        Dim form3 As PAL.Form3 = PAL.My.MyProject.Forms.Form3
        Dim printer As FieldInfo = GetType(PAL.Form8).GetField("MyDataGridViewPrinter", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' Routine, document, title, words, pages.
        Dim lists() As Object = {
            New Object() {New Action(AddressOf form3.CompleteWordList), form8.PrintDocument2, "Speech Sample", 60, 3},
            New Object() {New Action(AddressOf form3.WordListClusters), form8.PrintDocument3, "Words with Clusters", 20, 1},
            New Object() {New Action(AddressOf form3.WordListSyllableShapes), form8.PrintDocument4, "Syllable Shapes", 60, 3},
            New Object() {New Action(AddressOf form3.WordListMono), form8.PrintDocument5, "Monosyllabic Words", 30, 2},
            New Object() {New Action(AddressOf form3.WordListMulti), form8.PrintDocument6, "Multisyllabic Words", 30, 2},
            New Object() {New Action(AddressOf form3.WordListHarmony), form8.PrintDocument7, "Words with Harmony & Reduplication", 15, 1}}
        form8.SpeechSamplePrintCheckBoxes()
        For Each list As Object() In lists
            CType(list(0), Action).Invoke()
            form8.GetDataFromDataGridview()
            printer.SetValue(form8, New PAL.DataGridViewPrinter(PAL.My.MyProject.Forms.Form10.DataGridView1, list(1), False, True, list(2), New Font("Tahoma", 14, FontStyle.Bold, GraphicsUnit.Point), Color.Black, True))
            Dim pages() As String = PrintedPages(list(1))
            Assert.AreEqual(list(4), pages.Length, list(2))
            ' Each word once, on a line of its own that starts with its row number.
            Assert.AreEqual(list(3), Text.RegularExpressions.Regex.Matches(String.Join(vbLf, pages), "^ *\d+ ", Text.RegularExpressions.RegexOptions.Multiline).Count, list(2))
            For page As Integer = 1 To pages.Length
                StringAssert.Contains(list(2), pages(page - 1))
                StringAssert.Contains("Page " & page, pages(page - 1))
            Next
        Next
    End Sub
End Class
