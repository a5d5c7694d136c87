''' <summary>
''' Edits the current client record, which is kept as a two-column grid on Analysis_Form: one row
''' per field, with the value in column 1.
''' </summary>
Public Class Form5
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load the information in the Client_Information table 
        FillDataFields()
    End Sub
    ''' <summary>
    ''' Row indexes are fixed: 0 last name, 1 first name, 2 sex, 3-5 birth month/day/year, 6-8
    ''' testing month/day/year, 9-10 age years/months, 11 diagnosis, 12 comments, 13 examiner.
    ''' SaveintoDataTable writes the same indexes, so both lists must change together.
    ''' </summary>
    Public Sub FillDataFields()
        'finds the current number of rows in the data table
        Dim NumberofRows As Integer = Analysis_Form.Client_InfoDataGridView.Rows.Count
        ' Show then Hide runs Analysis_Form's load and setup while keeping it off screen, so its
        ' grid can be used from here.
        Analysis_Form.Show()
        Analysis_Form.Hide()
        'if the datatable has information in it - enter the information into the form's datafields
        If NumberofRows > 1 Then
            ' This reads rows 0 to 13, so it needs at least 14 rows; the check above only proves
            ' there are two.
            LastNameTextbox.Text = Analysis_Form.Client_InfoDataGridView.Rows(0).Cells(1).Value
            FirstNameTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(1).Cells(1).Value
            SexTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(2).Cells(1).Value
            DOBMTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(3).Cells(1).Value
            DOBDTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(4).Cells(1).Value
            DOBYTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(5).Cells(1).Value
            DOTMTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(6).Cells(1).Value
            DOTDTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(7).Cells(1).Value
            DOTYTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(8).Cells(1).Value
            AgeYTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(9).Cells(1).Value
            AgeMTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(10).Cells(1).Value
            DiagTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(11).Cells(1).Value
            CommentsTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(12).Cells(1).Value
            ExaminerTextBox.Text = Analysis_Form.Client_InfoDataGridView.Rows(13).Cells(1).Value
        Else
            'if rows does not have any rows in it-
            Analysis_Form.LoadInfoIntoClientInfoDatatable()
        End If
    End Sub

    ''' <summary>
    ''' Empties every field, including the YY, MM and DD hints set in the designer, which are not
    ''' put back.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'if the clear button - clear all the boxes
        LastNameTextbox.Clear()
        DOBYTextBox.Clear()
        DOTMTextBox.Clear()
        DiagTextBox.Clear()
        SexTextBox.Clear()
        AgeYTextBox.Clear()
        CommentsTextBox.Clear()
        AgeMTextBox.Clear()
        FirstNameTextBox.Clear()
        DOBDTextBox.Clear()
        DOBMTextBox.Clear()
        DOTDTextBox.Clear()
        DOTYTextBox.Clear()
        ExaminerTextBox.Clear()
    End Sub

    ''' <summary>
    ''' Save resets the saved flag, makes sure Analysis_Form is set up, writes the record, then
    ''' closes this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'save button pressed 
        'turning to false if a file has already been saved
        Form1.HasFileBeenSaved = False
        'calling the analysis form to dipslay--which initializes everything
        Analysis_Form.Show()
        Analysis_Form.Hide()
        'save the information into the client info datatable
        SaveintoDataTable()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The order matters: the grid rows must exist before they are overwritten, and
    ''' Form1.ClientInfoEvents must run only after all 14 cells hold the new values.
    ''' </summary>
    Public Sub SaveintoDataTable()
        'checks to see if the data has already been loaded or not, if it hasn't then it loads it
        If Not Form1.EditInfoClick Then
            ' If EditInfoClick is True, the rows are expected to be loaded already and are not
            ' loaded again.
            Analysis_Form.LoadInfoIntoClientInfoDatatable()
        End If
        'overwrites the information in the client info datatables cells with all the information entered on the form
        Analysis_Form.Client_InfoDataGridView.Rows(0).Cells(1).Value = LastNameTextbox.Text
        ' Values are stored as the raw text, with no date or number checks, so the hint text or an
        ' empty string is saved as it stands.
        Analysis_Form.Client_InfoDataGridView.Rows(1).Cells(1).Value = FirstNameTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(2).Cells(1).Value = SexTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(3).Cells(1).Value = DOBMTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(4).Cells(1).Value = DOBDTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(5).Cells(1).Value = DOBYTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(6).Cells(1).Value = DOTMTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(7).Cells(1).Value = DOTDTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(8).Cells(1).Value = DOTYTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(9).Cells(1).Value = AgeYTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(10).Cells(1).Value = AgeMTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(11).Cells(1).Value = DiagTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(12).Cells(1).Value = CommentsTextBox.Text
        Analysis_Form.Client_InfoDataGridView.Rows(13).Cells(1).Value = ExaminerTextBox.Text
        'Call a subroutine that saves the client info to the file
        Form1.ClientInfoEvents()
    End Sub

    ''' <summary>
    ''' Selecting all on click lets typing replace the hint text in one step.
    ''' </summary>
    Private Sub DOBMTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DOBMTextBox.MouseClick
        'selects all when clicked on
        DOBMTextBox.SelectAll()
    End Sub

    Private Sub DOBDTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DOBDTextBox.MouseClick
        'selects all when clicked on
        DOBDTextBox.SelectAll()
    End Sub

    Private Sub DOBYTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DOBYTextBox.MouseClick
        'selects all when clicked on
        DOBYTextBox.SelectAll()
    End Sub

    Private Sub DOTMTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DOTMTextBox.MouseClick
        'selects all when clicked on
        DOTMTextBox.SelectAll()
    End Sub

    Private Sub DOTDTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DOTDTextBox.MouseClick
        'selects all when clicked on
        DOTDTextBox.SelectAll()
    End Sub

    Private Sub DOTYTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DOTYTextBox.MouseClick
        'selects all when clicked on
        DOTYTextBox.SelectAll()
    End Sub

    Private Sub AgeYTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AgeYTextBox.MouseClick
        'selects all when clicked on
        AgeYTextBox.SelectAll()
    End Sub

    Private Sub AgeMTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AgeMTextBox.MouseClick
        'selects all when clicked on
        AgeMTextBox.SelectAll()
    End Sub

    Private Sub SexTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SexTextBox.MouseClick
        'selects all when clicked on
        SexTextBox.SelectAll()
    End Sub

    Private Sub LastNameTextbox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LastNameTextbox.MouseClick
        'selects all when clicked on
        LastNameTextbox.SelectAll()
    End Sub

    Private Sub FirstNameTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FirstNameTextBox.MouseClick
        'selects all when clicked on
        FirstNameTextBox.SelectAll()
    End Sub

    Private Sub DiagTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiagTextBox.MouseClick
        'selects all when clicked on
        DiagTextBox.SelectAll()
    End Sub

    Private Sub ExaminerTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExaminerTextBox.MouseClick
        'selects all when clicked on 
        ExaminerTextBox.SelectAll()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Closes without writing, so unsaved edits are dropped.
        Me.Close()
    End Sub
End Class
