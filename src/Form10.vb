''' <summary>
''' Builds a cover sheet from the client grid on Analysis_Form, showing only the fields whose
''' checkboxes are ticked on Form8. On load, the two DisplayTextlabels methods set captions and fill
''' the Number fields slot by slot. LoadLabelNames then copies those fields into the value labels,
''' so it must run after them. Column 1 draws on name, sex, diagnosis and examiner, and column 2 on
''' the two dates and age, with column 2 values also gated by flags on Form1. A separate grid paints
''' a 1-based row number into each row header.
''' </summary>
Public Class Form10
    ''' <summary>
    ''' Count of ticked fields so far in column 1; each ticked field increments it, and the new
    ''' count picks the slot it fills.
    ''' </summary>
    Dim NumberofLabels As Integer = 0
    Dim NumberofLabels2 As Integer = 0
    ''' <summary>
    ''' Values waiting for the column 1 value labels. They are never cleared, so a slot left empty
    ''' on this load keeps whatever it held before, which is Nothing the first time.
    ''' </summary>
    Dim Number1 As String
    Dim Number2 As String
    Dim Number3 As String
    Dim Number4 As String
    ''' <summary>
    ''' Column 2 has three slots, one per column 2 field.
    ''' </summary>
    Dim Number1Column2 As String
    Dim Number2Column2 As String
    Dim Number3Column2 As String


    
    ''' <summary>
    ''' Copies the values gathered by the DisplayTextlabels methods into the value labels, and fills
    ''' TextBox1 from row 12 of the client grid.
    ''' </summary>
    Public Sub LoadLabelNames()
        TextBox1.Text = Analysis_Form.Client_InfoDataGridView.Rows(12).Cells(1).Value
        Column1First.Text = Number1
        Column1Second.Text = Number2
        Column1Third.Text = Number3
        Column1Fourth.Text = Number4
        Column2First.Text = Number1Column2
        Column2Second.Text = Number2Column2
        Column2Third.Text = Number3Column2
        ' Scrolls the cover sheet panel back to near its top-left corner each time the form loads.
        CoverSheetPanel.AutoScrollPosition = New Point(5, 5)


    End Sub

    ''' <summary>
    ''' Ticked fields take the next free slot in the fixed order name, sex, diagnosis, examiner. If
    ''' only sex and examiner are ticked, sex lands in slot 1 and examiner in slot 2. A field can
    ''' only reach slot n when n-1 earlier fields are ticked, so name can only fill slot 1 and
    ''' examiner up to slot 4.
    ''' </summary>
    Public Sub DisplayTextlabelsColumn1()
        ' Reset so that calling the method again numbers the slots from 1.
        NumberofLabels = 0

        'Used to display the selcted text labels

        If Form8.TitleNameCheckBox.Checked = True Then
            NumberofLabels = NumberofLabels + 1
            If NumberofLabels = 1 Then
                Column1FirstLabel.Text = "Client Name: "
                ' Joins grid rows 0 and 1 with a comma and a space, so "X" and "Y" give "X, Y".
                Number1 = Analysis_Form.Client_InfoDataGridView.Rows(0).Cells(1).Value & ", " & Analysis_Form.Client_InfoDataGridView.Rows(1).Cells(1).Value
            End If
        End If

        If Form8.TitleSexCheckBox1.Checked = True Then
            NumberofLabels = NumberofLabels + 1
            If NumberofLabels = 1 Then
                Column1FirstLabel.Text = "Sex: "
                Number1 = Analysis_Form.Client_InfoDataGridView.Rows(2).Cells(1).Value
            End If
            If NumberofLabels = 2 Then
                Column1SecondLabel.Text = "Sex: "
                Number2 = Analysis_Form.Client_InfoDataGridView.Rows(2).Cells(1).Value
            End If
        End If

        If Form8.TitleDiagCheckBox.Checked = True Then
            NumberofLabels = NumberofLabels + 1
            If NumberofLabels = 1 Then
                Column1FirstLabel.Text = "Diagnosis: "
                Number1 = Analysis_Form.Client_InfoDataGridView.Rows(11).Cells(1).Value
            End If
            If NumberofLabels = 2 Then
                Column1SecondLabel.Text = "Diagnosis: "
                Number2 = Analysis_Form.Client_InfoDataGridView.Rows(11).Cells(1).Value
            End If
            If NumberofLabels = 3 Then
                Column1ThirdLabel.Text = "Diagnosis: "
                Number3 = Analysis_Form.Client_InfoDataGridView.Rows(11).Cells(1).Value
            End If
        End If

        If Form8.TitleExaminerCheckBox.Checked = True Then
            NumberofLabels = NumberofLabels + 1
            If NumberofLabels = 1 Then
                Column1FirstLabel.Text = "Examiner: "
                Number1 = Analysis_Form.Client_InfoDataGridView.Rows(13).Cells(1).Value
            End If
            If NumberofLabels = 2 Then
                Column1SecondLabel.Text = "Examiner: "
                Number2 = Analysis_Form.Client_InfoDataGridView.Rows(13).Cells(1).Value
            End If
            If NumberofLabels = 3 Then
                Column1ThirdLabel.Text = "Examiner: "
                Number3 = Analysis_Form.Client_InfoDataGridView.Rows(13).Cells(1).Value
            End If
            If NumberofLabels = 4 Then
                Column1FourthLabel.Text = "Examiner: "
                Number4 = Analysis_Form.Client_InfoDataGridView.Rows(13).Cells(1).Value
            End If
        End If
        
       
    End Sub

    ''' <summary>
    ''' Uses the same slot scheme in the order birth date, testing date, age. The caption is set
    ''' even when the matching Form1 flag is false; the value is then not written, and the label
    ''' shows the field's earlier value.
    ''' </summary>
    Public Sub DisplayTextlabelsColumn2()

        NumberofLabels2 = 0



        If Form8.TitleDOBCheckBox.Checked = True Then
            NumberofLabels2 = NumberofLabels2 + 1
            If NumberofLabels2 = 1 Then
                Column2FirstLabel.Text = "Date of Birth: "
                If Form1.DOBLabelOK = True Then
                    ' Joins rows 3, 4 and 5 with slashes, so 4, 12 and 2001 give "4/12/2001".
                    Number1Column2 = Analysis_Form.Client_InfoDataGridView.Rows(3).Cells(1).Value & "/" & Analysis_Form.Client_InfoDataGridView.Rows(4).Cells(1).Value & "/" & Analysis_Form.Client_InfoDataGridView.Rows(5).Cells(1).Value
                End If
            End If
        End If

        If Form8.TitleDOTCheckBox.Checked = True Then
            NumberofLabels2 = NumberofLabels2 + 1
            If NumberofLabels2 = 1 Then
                Column2FirstLabel.Text = "Date of Testing: "
                If Form1.DOTLabelOK = True Then
                    ' Testing date uses rows 6 to 8, joined the same way.
                    Number1Column2 = Analysis_Form.Client_InfoDataGridView.Rows(6).Cells(1).Value & "/" & Analysis_Form.Client_InfoDataGridView.Rows(7).Cells(1).Value & "/" & Analysis_Form.Client_InfoDataGridView.Rows(8).Cells(1).Value
                End If
            End If


            If NumberofLabels2 = 2 Then
                Column2SecondLabel.Text = "Date of Testing: "
                If Form1.DOTLabelOK = True Then
                    Number2Column2 = Analysis_Form.Client_InfoDataGridView.Rows(6).Cells(1).Value & "/" & Analysis_Form.Client_InfoDataGridView.Rows(7).Cells(1).Value & "/" & Analysis_Form.Client_InfoDataGridView.Rows(8).Cells(1).Value
                End If
            End If
        End If


        If Form8.TitleAgeCheckBox.Checked = True Then
            NumberofLabels2 = NumberofLabels2 + 1
            If NumberofLabels2 = 1 Then
                Column2FirstLabel.Text = "Age: "
                If Form1.AgeLabelOK = True Then
                    ' Joins rows 9 and 10 with a semicolon, so 7 and 3 give "7;3".
                    Number1Column2 = Analysis_Form.Client_InfoDataGridView.Rows(9).Cells(1).Value & ";" & Analysis_Form.Client_InfoDataGridView.Rows(10).Cells(1).Value
                End If
            End If
            If NumberofLabels2 = 2 Then
                Column2SecondLabel.Text = "Age: "
                If Form1.AgeLabelOK = True Then
                    Number2Column2 = Analysis_Form.Client_InfoDataGridView.Rows(9).Cells(1).Value & ";" & Analysis_Form.Client_InfoDataGridView.Rows(10).Cells(1).Value
                End If
            End If
            If NumberofLabels2 = 3 Then
                Column2ThirdLabel.Text = "Age: "
                If Form1.AgeLabelOK = True Then
                    Number3Column2 = Analysis_Form.Client_InfoDataGridView.Rows(9).Cells(1).Value & ";" & Analysis_Form.Client_InfoDataGridView.Rows(10).Cells(1).Value
                End If
            End If

        End If

    End Sub
    Private Sub Form10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both column methods must finish before LoadLabelNames reads the Number fields.
        DisplayTextlabelsColumn1()
        DisplayTextlabelsColumn2()
        LoadLabelNames()
    End Sub

    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) _
     Handles DataGridView1.RowPostPaint
        Using b As SolidBrush = New SolidBrush(DataGridView1.RowHeadersDefaultCellStyle.ForeColor)
            ' The row index plus one is drawn, so row 0 shows 1. The text sits 4 pixels below the
            ' row's top edge.
            e.Graphics.DrawString((e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture)), DataGridView1.RowHeadersDefaultCellStyle.Font, b, e.RowBounds.Location.X, e.RowBounds.Location.Y + 4)
            ' From row index 100 onward, when three-digit numbers appear, the row header width is
            ' set to 30.
            If e.RowIndex > 99 Then
                DataGridView1.RowHeadersWidth = 30
            End If
        End Using
    End Sub

    

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
