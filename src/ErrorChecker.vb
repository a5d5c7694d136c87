''' <summary>
''' Checks Form1's grid in two passes, first for rows whose column 0 (utterance) or column 1
''' (target) is empty, and then for characters in those cells that are missing from the first column
''' of Analysis_Form's IPA definitions grid. Each pass stops at the first flagged row and shows it
''' through Response or Response2, then waits. Button1 writes the correction back, Button2 skips the
''' row, and Button3 abandons the current pass. The two running flags tell the buttons which pass to
''' resume, and the saved position fields let each resume start after the flagged row.
''' BeginErrorChecking must start the sequence, and when the second pass ends the form closes and
''' Form1.Analysis runs.
''' </summary>
Public Class ErrorChecker
    Dim ErrorMsgString As String = ""
    ''' <summary>
    ''' While a pass waits on the user, exactly one of this flag and IPACheckerRunning is True, and
    ''' the three button handlers branch on them.
    ''' </summary>
    Dim TargetandUtteranceCheckerRunning As Boolean
    Dim IPACheckerRunning As Boolean
    ''' <summary>
    ''' These flags are set per row by TargetandUtteranceDefined_ErrorChecker, then read by Response
    ''' to choose which box to fill and by Button1 to choose which cells to write.
    ''' </summary>
    Dim UtteranceNotDefined As Boolean
    Dim TargetNotDefined As Boolean
    Dim NonIPACharFound As Boolean
    ''' <summary>
    ''' Index of the next row the first pass examines; after a hit it is one past the flagged row.
    ''' </summary>
    Dim RowNumber_TargetandUtteranceDefined As Integer
    ''' <summary>
    ''' Column 0 is scanned through all rows before the scan switches to column 1; after a hit
    ''' currentRow is one past the flagged row.
    ''' </summary>
    Dim currentRow As Integer
    Dim currentCol As Integer
    Dim SearchChar As String
    ''' <summary>
    ''' Comma-separated list of the offending characters, built by SearchWithinWord and shown by
    ''' Response2.
    ''' </summary>
    Dim InvalidChars As String

    Private Sub ErrorChecker_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The form is kept nearly opaque while active and mostly see-through otherwise, so the
        ' grid behind stays visible.
        Me.Opacity = 0.99
    End Sub

    Private Sub ErrorChecker_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Me.Opacity = 0.35
    End Sub

    Private Sub ErrorChecker_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' Forcing activation on focus makes the Activated handler restore full opacity.
        Me.Activate()
    End Sub

    Private Sub ErrorChecker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Resetting the row counter to 0 makes the first pass start at the top of the grid, whatever
    ''' an earlier run left behind.
    ''' </summary>
    Public Sub BeginErrorChecking()
        RowNumber_TargetandUtteranceDefined = 0
        TargetandUtteranceCheckerRunning = True
        IPACheckerRunning = False
        Button3.Text = "Ignore All Missing Target/Utterance"
        Button3.Update()
        TargetandUtteranceDefined_ErrorChecker() 'end begin Error Checking
    End Sub
    ''' <summary>
    ''' A cell counts as missing when it holds DBNull, "" or " ", or has a length under 1. For
    ''' example, if row index 2 lacks a target, the counter becomes 3, the loop stops, and since 3
    ''' &lt;= NumberOfRows Response reports row 3 and edits index 2.
    ''' </summary>
    Public Sub TargetandUtteranceDefined_ErrorChecker()
        Dim NumberOfRows As Integer
        Dim EndMeNow2 As Boolean
        ' This is the last row index, so every row down to Count - 1 is checked.
        NumberOfRows = Form1.DataGridView1.Rows.Count - 1
        EndMeNow2 = False
        While EndMeNow2 = False
            UtteranceNotDefined = False
            TargetNotDefined = False
            ' RowNumber_TargetandUtteranceDefined is kept between calls, so Change and Ignore
            ' resume after the flagged row instead of restarting at row 0.
            If RowNumber_TargetandUtteranceDefined <= NumberOfRows Then
                'Utterance Defined Check
                If TypeName(Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(0).Value) = "DBNull" Then
                    UtteranceNotDefined = True
                ElseIf Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(0).Value = "" Or Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(0).Value = " " Then
                    UtteranceNotDefined = True
                ElseIf Len(Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(0).Value) < 1 Then
                    UtteranceNotDefined = True
                End If
                'Target Defined Check
                If TypeName(Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(1).Value) = "DBNull" Then
                    TargetNotDefined = True
                ElseIf Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(1).Value = "" Or Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(1).Value = " " Then
                    TargetNotDefined = True
                ElseIf Len(Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined).Cells(1).Value) < 1 Then
                    TargetNotDefined = True
                End If
                'Jump out of loop if error found:
                If TargetNotDefined = True Or UtteranceNotDefined = True Then
                    EndMeNow2 = True
                End If
                ' This runs after an error is found, leaving the row number one past the flagged
                ' row. That makes it the 1-based row number shown, and one less the row to edit.
                RowNumber_TargetandUtteranceDefined += 1
            Else
                EndMeNow2 = True
            End If
        End While
        ' The row number can only stay within range when the loop stopped on an error. A clean
        ' pass goes straight to the character check.
        If RowNumber_TargetandUtteranceDefined <= NumberOfRows Then
            Response()
        Else
            StartCheckForNonIPACharacters_PreEvents()
        End If
    End Sub
    ''' <summary>
    ''' The scan restarts at row 0 of column 0, the flags switch so the buttons drive the character
    ''' check, and Button3 is relabelled for that pass.
    ''' </summary>
    Public Sub StartCheckForNonIPACharacters_PreEvents()
        currentRow = 0
        currentCol = 0
        TargetandUtteranceCheckerRunning = False
        IPACheckerRunning = True
        Button3.Text = "Ignore All IPA Character Errors"
        Button3.Update()
        CheckForNonIPAChars_ErrorChecker() 'begin Error Checking
    End Sub
    ''' <summary>
    ''' Only the missing cell's box is highlighted for editing, and the other box is prefilled from
    ''' the grid. The row number in the message is the one-past counter, so it reads as 1-based.
    ''' </summary>
    Public Sub Response()
        ClearTextBoxesandLabels()
        If UtteranceNotDefined = True Or TargetNotDefined = True Then
            If UtteranceNotDefined = True And TargetNotDefined = True Then
                ErrorMsgString = "An error was found in row number " & CStr(RowNumber_TargetandUtteranceDefined) & ".  Neither the target nor the utterance were defined.  Please enter your correction."
                TextBox1.BackColor = Color.Yellow
                Label1.ForeColor = Color.Red
                TextBox2.BackColor = Color.Yellow
                Label2.ForeColor = Color.Red
                TextBox1.Select()
            ElseIf UtteranceNotDefined = True And TargetNotDefined = False Then
                ErrorMsgString = "An error was found in row number " & CStr(RowNumber_TargetandUtteranceDefined) & ".  The utterance was not defined.  Please enter your correction."
                TextBox2.Text = Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined - 1).Cells(1).Value
                TextBox1.Select()
                TextBox1.BackColor = Color.Yellow
                Label1.ForeColor = Color.Red
            ElseIf TargetNotDefined = True And UtteranceNotDefined = False Then
                ErrorMsgString = "An error was found in row number " & CStr(RowNumber_TargetandUtteranceDefined) & ".  The target was not defined.  Please enter your correction."
                TextBox1.Text = Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined - 1).Cells(0).Value
                TextBox2.Select()
                TextBox2.BackColor = Color.Yellow
                Label2.ForeColor = Color.Red
            End If
            Label1.Text = "Utterance"
            Label2.Text = "Target"
            ErrorLabel.Text = ErrorMsgString
            ErrorMsgTitle.Text = "Target/Utterance not Defined"
            UpdateLabelsandTextBoxes()
        End If 'if utt or target not defined
    End Sub
    ''' <summary>
    ''' Rows 0 to NumberOfRows - 1 of column 0 are scanned, then the scan wraps to column 1. Cells
    ''' holding DBNull, "" or " " are skipped. With Count 5 (NumberOfRows 4), indices 0 to 3 of
    ''' column 0 are checked, and at 4 the scan moves to column 1. At 4 in column 1 currentRow
    ''' becomes 5, which exceeds 4, so the form closes and analysis starts.
    ''' </summary>
    Private Sub CheckForNonIPAChars_ErrorChecker()
        Dim NumberOfRows As Integer
        Dim EndMeNow2 As Boolean
        NumberOfRows = Form1.DataGridView1.Rows.Count - 1
        EndMeNow2 = False
        While EndMeNow2 = False
            If currentRow < NumberOfRows Then
                If TypeName(Form1.DataGridView1.Rows(currentRow).Cells(currentCol).Value) = "DBNull" Then
                ElseIf Form1.DataGridView1.Rows(currentRow).Cells(currentCol).Value = "" Or Form1.DataGridView1.Rows(currentRow).Cells(currentCol).Value = " " Then
                Else
                    'found row with target in context of an utterance
                    'find each target/character within the utterance and display all target/character
                    SearchWithinWord() 'found have an utterance
                    If NonIPACharFound = True Then
                        EndMeNow2 = True
                    End If
                End If
                ' This increment also runs after a hit, so currentRow stays at most NumberOfRows
                ' and the branch below goes to Response2.
                currentRow += 1
            ElseIf currentRow >= NumberOfRows And currentCol = 1 Then
                currentRow += 1
                EndMeNow2 = True
            ElseIf currentRow >= NumberOfRows And currentCol = 0 Then
                currentRow = 0
                currentCol = 1
            End If
        End While
        If currentRow <= NumberOfRows Then
            Response2()
        ElseIf currentRow > NumberOfRows And currentCol = 1 Then
            IPACheckerRunning = False
            Me.Close()
            Form1.Analysis()
        End If
    End Sub
    ''' <summary>
    ''' Both boxes receive the offending cell. TextBox1 is made read-only as a reference copy, and
    ''' only TextBox2 is written back by Button1.
    ''' </summary>
    Public Sub Response2()
        ClearTextBoxesandLabels()
        If NonIPACharFound = True Then
            IPACharsLabel.Show()
            ErrorMsgString = "An error was found in row number " & CStr(currentRow) & "  The following non-IPA characters were found: "
            IPACharsLabel.Text = InvalidChars
            TextBox1.Text = Form1.DataGridView1.Rows(currentRow - 1).Cells(currentCol).Value
            TextBox2.Text = Form1.DataGridView1.Rows(currentRow - 1).Cells(currentCol).Value
            TextBox2.Select()
            TextBox1.ReadOnly = True
            TextBox1.BackColor = System.Drawing.SystemColors.ControlLight

            Label1.Text = "Original Text"
            Label2.Text = "Enter Corrected Text Here"
            ErrorLabel.Text = ErrorMsgString
            ErrorMsgTitle.Text = "Non-IPA Characters Found"
            TextBox2.BackColor = Color.Yellow
            Label2.ForeColor = Color.Red
            UpdateLabelsandTextBoxes()
        End If 'if there is a non-IPA character within a target
    End Sub
    ''' <summary>
    ''' Colours return to their defaults so highlighting from the previous error does not carry
    ''' over.
    ''' </summary>
    Public Sub ClearTextBoxesandLabels()
        TextBox1.Text = ""
        TextBox2.Text = ""
        ErrorLabel.Text = ""
        IPACharsLabel.Text = ""
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black
        TextBox1.BackColor = Color.White
        TextBox2.BackColor = Color.White
        UpdateLabelsandTextBoxes()
    End Sub
    ''' <summary>
    ''' Update repaints each control at once, because the checks run inside event handlers and would
    ''' otherwise delay drawing.
    ''' </summary>
    Public Sub UpdateLabelsandTextBoxes()
        TextBox1.Update()
        TextBox2.Update()
        ErrorLabel.Update()
        Label1.Update()
        Label2.Update()
        IPACharsLabel.Update()
    End Sub
#Region "Button Events"
    ''' <summary>
    ''' The correction goes to the row one before the saved counter. The pass then resumes from the
    ''' saved counter, so the corrected row is not checked again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TargetandUtteranceCheckerRunning = True Then
            If TargetNotDefined = True Then
                Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined - 1).Cells(1).Value = TextBox2.Text
            End If
            If UtteranceNotDefined = True Then
                Form1.DataGridView1.Rows(RowNumber_TargetandUtteranceDefined - 1).Cells(0).Value = TextBox1.Text
            End If
            TargetandUtteranceDefined_ErrorChecker()
        ElseIf IPACheckerRunning = True Then
            Form1.DataGridView1.Rows(currentRow - 1).Cells(currentCol).Value = TextBox2.Text
            CheckForNonIPAChars_ErrorChecker()
        End If
    End Sub
    ''' <summary>
    ''' In the first pass this skips any remaining missing cells and starts the character check. In
    ''' the second pass it goes straight to analysis without checking the rest.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If TargetandUtteranceCheckerRunning = True Then
            StartCheckForNonIPACharacters_PreEvents()
        ElseIf IPACheckerRunning = True Then
            Me.Close()
            Form1.Analysis()
        End If
    End Sub
    ''' <summary>
    ''' The pass resumes after the flagged row and leaves that cell unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TargetandUtteranceCheckerRunning = True Then
            TargetandUtteranceDefined_ErrorChecker()
        ElseIf IPACheckerRunning = True Then
            CheckForNonIPAChars_ErrorChecker()
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Repeated bad characters are each listed, so "a!!", where "!" has no definition, gives "!,
    ''' !".
    ''' </summary>
    Sub SearchWithinWord()
        Dim theUtterance As String = Form1.DataGridView1.Rows(currentRow).Cells(currentCol).Value
        InvalidChars = ""
        For Each ch As Char In theUtterance
            SearchChar = ch
            CheckForValidChar()
            If NonIPACharFound = True Then
                If InvalidChars = "" Then
                    InvalidChars = SearchChar
                Else
                    InvalidChars = InvalidChars & ", " & SearchChar
                End If
            End If
        Next
        ' The flag is recomputed from the list because, after the loop, CheckForValidChar has left
        ' it holding only the last character's result.
        NonIPACharFound = (InvalidChars <> "")
    End Sub
    ''' <summary>
    ''' The definitions grid is searched linearly by string equality, so a definition entry longer
    ''' than one character never matches. The search stops at the first match, or sets the flag on
    ''' reaching the last index. With 3 definition rows and no match, indices 0, 1 and 2 are
    ''' compared, and at 2 the counter equals NumberOfRows, which sets the flag.
    ''' </summary>
    Public Sub CheckForValidChar()
        Dim TemporyBaseCounter As Integer = 0
        Dim tempstring As String
        Dim NumberOfRows As Integer
        Dim EndMeNow1 As Boolean
        NumberOfRows = Analysis_Form.IPA_DefsDataGridView.Rows.Count - 1
        EndMeNow1 = False
        While EndMeNow1 = False
            tempstring = Analysis_Form.IPA_DefsDataGridView.Rows(TemporyBaseCounter).Cells(0).Value
            If tempstring = SearchChar Then
                NonIPACharFound = False
                EndMeNow1 = True 'jump out of loop
            ElseIf TemporyBaseCounter = NumberOfRows Then
                NonIPACharFound = True
                EndMeNow1 = True 'jump out of loop
            End If
            TemporyBaseCounter += 1
        End While
    End Sub
End Class
