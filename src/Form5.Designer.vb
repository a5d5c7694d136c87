<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LastNameTextbox = New System.Windows.Forms.TextBox
        Me.DiagTextBox = New System.Windows.Forms.TextBox
        Me.SexTextBox = New System.Windows.Forms.TextBox
        Me.AgeYTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.CommentsTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.AgeMTextBox = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.DOBYTextBox = New System.Windows.Forms.TextBox
        Me.DOBDTextBox = New System.Windows.Forms.TextBox
        Me.DOBMTextBox = New System.Windows.Forms.TextBox
        Me.DOTMTextBox = New System.Windows.Forms.TextBox
        Me.DOTDTextBox = New System.Windows.Forms.TextBox
        Me.DOTYTextBox = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ExaminerTextBox = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label1.Size = New System.Drawing.Size(53, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label4.Size = New System.Drawing.Size(40, 26)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Age:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(326, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label2.Size = New System.Drawing.Size(38, 26)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Sex:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label3.Size = New System.Drawing.Size(97, 26)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Date of Birth:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label5.Size = New System.Drawing.Size(118, 26)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Date of Testing:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label6.Size = New System.Drawing.Size(82, 26)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Diagnosis:"
        '
        'LastNameTextbox
        '
        Me.LastNameTextbox.Location = New System.Drawing.Point(114, 27)
        Me.LastNameTextbox.Name = "LastNameTextbox"
        Me.LastNameTextbox.Size = New System.Drawing.Size(120, 20)
        Me.LastNameTextbox.TabIndex = 0
        '
        'DiagTextBox
        '
        Me.DiagTextBox.Location = New System.Drawing.Point(114, 132)
        Me.DiagTextBox.Name = "DiagTextBox"
        Me.DiagTextBox.Size = New System.Drawing.Size(235, 20)
        Me.DiagTextBox.TabIndex = 11
        '
        'SexTextBox
        '
        Me.SexTextBox.Location = New System.Drawing.Point(365, 53)
        Me.SexTextBox.MaxLength = 1
        Me.SexTextBox.Name = "SexTextBox"
        Me.SexTextBox.Size = New System.Drawing.Size(34, 20)
        Me.SexTextBox.TabIndex = 5
        Me.SexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AgeYTextBox
        '
        Me.AgeYTextBox.Location = New System.Drawing.Point(144, 105)
        Me.AgeYTextBox.MaxLength = 2
        Me.AgeYTextBox.Name = "AgeYTextBox"
        Me.AgeYTextBox.Size = New System.Drawing.Size(37, 20)
        Me.AgeYTextBox.TabIndex = 9
        Me.AgeYTextBox.Text = "YY"
        Me.AgeYTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(174, 181)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label7.Size = New System.Drawing.Size(80, 26)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Comments"
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.AcceptsReturn = True
        Me.CommentsTextBox.Location = New System.Drawing.Point(54, 205)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Size = New System.Drawing.Size(328, 124)
        Me.CommentsTextBox.TabIndex = 13
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(63, 364)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(144, 364)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'AgeMTextBox
        '
        Me.AgeMTextBox.Location = New System.Drawing.Point(244, 105)
        Me.AgeMTextBox.MaxLength = 2
        Me.AgeMTextBox.Name = "AgeMTextBox"
        Me.AgeMTextBox.Size = New System.Drawing.Size(37, 20)
        Me.AgeMTextBox.TabIndex = 10
        Me.AgeMTextBox.Text = "MM"
        Me.AgeMTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(94, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label9.Size = New System.Drawing.Size(44, 26)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Years"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(187, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label10.Size = New System.Drawing.Size(51, 26)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Months"
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.Location = New System.Drawing.Point(279, 27)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(120, 20)
        Me.FirstNameTextBox.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(240, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label11.Size = New System.Drawing.Size(33, 26)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "First"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(75, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label12.Size = New System.Drawing.Size(33, 26)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Last"
        '
        'DOBYTextBox
        '
        Me.DOBYTextBox.Location = New System.Drawing.Point(251, 53)
        Me.DOBYTextBox.MaxLength = 4
        Me.DOBYTextBox.Name = "DOBYTextBox"
        Me.DOBYTextBox.Size = New System.Drawing.Size(37, 20)
        Me.DOBYTextBox.TabIndex = 4
        Me.DOBYTextBox.Text = "YY"
        Me.DOBYTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DOBDTextBox
        '
        Me.DOBDTextBox.Location = New System.Drawing.Point(197, 53)
        Me.DOBDTextBox.MaxLength = 2
        Me.DOBDTextBox.Name = "DOBDTextBox"
        Me.DOBDTextBox.Size = New System.Drawing.Size(37, 20)
        Me.DOBDTextBox.TabIndex = 3
        Me.DOBDTextBox.Text = "DD"
        Me.DOBDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DOBMTextBox
        '
        Me.DOBMTextBox.Location = New System.Drawing.Point(144, 53)
        Me.DOBMTextBox.MaxLength = 2
        Me.DOBMTextBox.Name = "DOBMTextBox"
        Me.DOBMTextBox.Size = New System.Drawing.Size(37, 20)
        Me.DOBMTextBox.TabIndex = 2
        Me.DOBMTextBox.Text = "MM"
        Me.DOBMTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DOTMTextBox
        '
        Me.DOTMTextBox.Location = New System.Drawing.Point(144, 79)
        Me.DOTMTextBox.MaxLength = 2
        Me.DOTMTextBox.Name = "DOTMTextBox"
        Me.DOTMTextBox.Size = New System.Drawing.Size(37, 20)
        Me.DOTMTextBox.TabIndex = 6
        Me.DOTMTextBox.Text = "MM"
        Me.DOTMTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DOTDTextBox
        '
        Me.DOTDTextBox.Location = New System.Drawing.Point(197, 79)
        Me.DOTDTextBox.MaxLength = 2
        Me.DOTDTextBox.Name = "DOTDTextBox"
        Me.DOTDTextBox.Size = New System.Drawing.Size(37, 20)
        Me.DOTDTextBox.TabIndex = 7
        Me.DOTDTextBox.Text = "DD"
        Me.DOTDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DOTYTextBox
        '
        Me.DOTYTextBox.Location = New System.Drawing.Point(251, 79)
        Me.DOTYTextBox.MaxLength = 4
        Me.DOTYTextBox.Name = "DOTYTextBox"
        Me.DOTYTextBox.Size = New System.Drawing.Size(37, 20)
        Me.DOTYTextBox.TabIndex = 8
        Me.DOTYTextBox.Text = "YY"
        Me.DOTYTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = My.Resources.Resources.list
        Me.PictureBox1.Location = New System.Drawing.Point(5, 357)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(184, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label15.Size = New System.Drawing.Size(12, 26)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "/"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(184, 73)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label13.Size = New System.Drawing.Size(12, 26)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "/"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(240, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label14.Size = New System.Drawing.Size(12, 26)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "/"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(240, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label16.Size = New System.Drawing.Size(12, 26)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "/"
        '
        'ExaminerTextBox
        '
        Me.ExaminerTextBox.Location = New System.Drawing.Point(114, 158)
        Me.ExaminerTextBox.Name = "ExaminerTextBox"
        Me.ExaminerTextBox.Size = New System.Drawing.Size(235, 20)
        Me.ExaminerTextBox.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(20, 153)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label17.Size = New System.Drawing.Size(76, 26)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Examiner:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ExaminerTextBox)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.DOTYTextBox)
        Me.GroupBox1.Controls.Add(Me.DOBYTextBox)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.DOTMTextBox)
        Me.GroupBox1.Controls.Add(Me.DOTDTextBox)
        Me.GroupBox1.Controls.Add(Me.DOBMTextBox)
        Me.GroupBox1.Controls.Add(Me.DOBDTextBox)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.FirstNameTextBox)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.AgeMTextBox)
        Me.GroupBox1.Controls.Add(Me.CommentsTextBox)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.AgeYTextBox)
        Me.GroupBox1.Controls.Add(Me.SexTextBox)
        Me.GroupBox1.Controls.Add(Me.DiagTextBox)
        Me.GroupBox1.Controls.Add(Me.LastNameTextbox)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 348)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client Information"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(225, 364)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(445, 395)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Information"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LastNameTextbox As System.Windows.Forms.TextBox
    Friend WithEvents DiagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AgeYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AgeMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DOBYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DOBDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DOBMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DOTMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DOTDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DOTYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ExaminerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
