<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CoverSheetPanel = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Column2FirstLabel = New System.Windows.Forms.Label
        Me.Column2SecondLabel = New System.Windows.Forms.Label
        Me.Column1ThirdLabel = New System.Windows.Forms.Label
        Me.Column2ThirdLabel = New System.Windows.Forms.Label
        Me.Column1FourthLabel = New System.Windows.Forms.Label
        Me.Column1SecondLabel = New System.Windows.Forms.Label
        Me.Column1FirstLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Column2First = New System.Windows.Forms.Label
        Me.Column2Second = New System.Windows.Forms.Label
        Me.Column1Third = New System.Windows.Forms.Label
        Me.Column2Third = New System.Windows.Forms.Label
        Me.Column1Fourth = New System.Windows.Forms.Label
        Me.Column1Second = New System.Windows.Forms.Label
        Me.Column1First = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CoverSheetPanel.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CoverSheetPanel
        '
        Me.CoverSheetPanel.AutoScroll = True
        Me.CoverSheetPanel.BackColor = System.Drawing.Color.White
        Me.CoverSheetPanel.Controls.Add(Me.TextBox1)
        Me.CoverSheetPanel.Controls.Add(Me.Column2FirstLabel)
        Me.CoverSheetPanel.Controls.Add(Me.Column2SecondLabel)
        Me.CoverSheetPanel.Controls.Add(Me.Column1ThirdLabel)
        Me.CoverSheetPanel.Controls.Add(Me.Column2ThirdLabel)
        Me.CoverSheetPanel.Controls.Add(Me.Column1FourthLabel)
        Me.CoverSheetPanel.Controls.Add(Me.Column1SecondLabel)
        Me.CoverSheetPanel.Controls.Add(Me.Column1FirstLabel)
        Me.CoverSheetPanel.Controls.Add(Me.Label1)
        Me.CoverSheetPanel.Controls.Add(Me.Label10)
        Me.CoverSheetPanel.Controls.Add(Me.Label9)
        Me.CoverSheetPanel.Controls.Add(Me.Column2First)
        Me.CoverSheetPanel.Controls.Add(Me.Column2Second)
        Me.CoverSheetPanel.Controls.Add(Me.Column1Third)
        Me.CoverSheetPanel.Controls.Add(Me.Column2Third)
        Me.CoverSheetPanel.Controls.Add(Me.Column1Fourth)
        Me.CoverSheetPanel.Controls.Add(Me.Column1Second)
        Me.CoverSheetPanel.Controls.Add(Me.Column1First)
        Me.CoverSheetPanel.Controls.Add(Me.Label2)
        Me.CoverSheetPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CoverSheetPanel.Location = New System.Drawing.Point(3, 3)
        Me.CoverSheetPanel.Name = "CoverSheetPanel"
        Me.CoverSheetPanel.Size = New System.Drawing.Size(870, 458)
        Me.CoverSheetPanel.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(68, 363)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(548, 116)
        Me.TextBox1.TabIndex = 19
        '
        'Column2FirstLabel
        '
        Me.Column2FirstLabel.AutoSize = True
        Me.Column2FirstLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2FirstLabel.Location = New System.Drawing.Point(475, 159)
        Me.Column2FirstLabel.Name = "Column2FirstLabel"
        Me.Column2FirstLabel.Padding = New System.Windows.Forms.Padding(5)
        Me.Column2FirstLabel.Size = New System.Drawing.Size(10, 30)
        Me.Column2FirstLabel.TabIndex = 17
        '
        'Column2SecondLabel
        '
        Me.Column2SecondLabel.AutoSize = True
        Me.Column2SecondLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2SecondLabel.Location = New System.Drawing.Point(475, 189)
        Me.Column2SecondLabel.Name = "Column2SecondLabel"
        Me.Column2SecondLabel.Padding = New System.Windows.Forms.Padding(5)
        Me.Column2SecondLabel.Size = New System.Drawing.Size(10, 30)
        Me.Column2SecondLabel.TabIndex = 16
        '
        'Column1ThirdLabel
        '
        Me.Column1ThirdLabel.AutoSize = True
        Me.Column1ThirdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1ThirdLabel.Location = New System.Drawing.Point(64, 219)
        Me.Column1ThirdLabel.Name = "Column1ThirdLabel"
        Me.Column1ThirdLabel.Padding = New System.Windows.Forms.Padding(5)
        Me.Column1ThirdLabel.Size = New System.Drawing.Size(10, 30)
        Me.Column1ThirdLabel.TabIndex = 15
        '
        'Column2ThirdLabel
        '
        Me.Column2ThirdLabel.AutoSize = True
        Me.Column2ThirdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2ThirdLabel.Location = New System.Drawing.Point(475, 219)
        Me.Column2ThirdLabel.Name = "Column2ThirdLabel"
        Me.Column2ThirdLabel.Padding = New System.Windows.Forms.Padding(5)
        Me.Column2ThirdLabel.Size = New System.Drawing.Size(10, 30)
        Me.Column2ThirdLabel.TabIndex = 14
        '
        'Column1FourthLabel
        '
        Me.Column1FourthLabel.AutoSize = True
        Me.Column1FourthLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1FourthLabel.Location = New System.Drawing.Point(64, 249)
        Me.Column1FourthLabel.Name = "Column1FourthLabel"
        Me.Column1FourthLabel.Padding = New System.Windows.Forms.Padding(5)
        Me.Column1FourthLabel.Size = New System.Drawing.Size(10, 30)
        Me.Column1FourthLabel.TabIndex = 13
        '
        'Column1SecondLabel
        '
        Me.Column1SecondLabel.AutoSize = True
        Me.Column1SecondLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1SecondLabel.Location = New System.Drawing.Point(64, 189)
        Me.Column1SecondLabel.Name = "Column1SecondLabel"
        Me.Column1SecondLabel.Padding = New System.Windows.Forms.Padding(5)
        Me.Column1SecondLabel.Size = New System.Drawing.Size(10, 30)
        Me.Column1SecondLabel.TabIndex = 12
        '
        'Column1FirstLabel
        '
        Me.Column1FirstLabel.AutoSize = True
        Me.Column1FirstLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1FirstLabel.Location = New System.Drawing.Point(64, 159)
        Me.Column1FirstLabel.Name = "Column1FirstLabel"
        Me.Column1FirstLabel.Padding = New System.Windows.Forms.Padding(5)
        Me.Column1FirstLabel.Size = New System.Drawing.Size(10, 30)
        Me.Column1FirstLabel.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(63, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(269, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Phonological Analysis"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(256, 1028)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(5)
        Me.Label10.Size = New System.Drawing.Size(383, 23)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Phonological Analysis Lab (PAL) -  Copyright 2010 Bluefield Works Inc."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(64, 330)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(5)
        Me.Label9.Size = New System.Drawing.Size(109, 30)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Comments:"
        '
        'Column2First
        '
        Me.Column2First.AutoSize = True
        Me.Column2First.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2First.Location = New System.Drawing.Point(617, 159)
        Me.Column2First.Name = "Column2First"
        Me.Column2First.Padding = New System.Windows.Forms.Padding(5)
        Me.Column2First.Size = New System.Drawing.Size(10, 30)
        Me.Column2First.TabIndex = 7
        '
        'Column2Second
        '
        Me.Column2Second.AutoSize = True
        Me.Column2Second.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2Second.Location = New System.Drawing.Point(617, 189)
        Me.Column2Second.Name = "Column2Second"
        Me.Column2Second.Padding = New System.Windows.Forms.Padding(5)
        Me.Column2Second.Size = New System.Drawing.Size(10, 30)
        Me.Column2Second.TabIndex = 6
        '
        'Column1Third
        '
        Me.Column1Third.AutoSize = True
        Me.Column1Third.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1Third.Location = New System.Drawing.Point(192, 219)
        Me.Column1Third.Name = "Column1Third"
        Me.Column1Third.Padding = New System.Windows.Forms.Padding(5)
        Me.Column1Third.Size = New System.Drawing.Size(10, 30)
        Me.Column1Third.TabIndex = 5
        '
        'Column2Third
        '
        Me.Column2Third.AutoSize = True
        Me.Column2Third.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2Third.Location = New System.Drawing.Point(617, 219)
        Me.Column2Third.Name = "Column2Third"
        Me.Column2Third.Padding = New System.Windows.Forms.Padding(5)
        Me.Column2Third.Size = New System.Drawing.Size(10, 30)
        Me.Column2Third.TabIndex = 4
        '
        'Column1Fourth
        '
        Me.Column1Fourth.AutoSize = True
        Me.Column1Fourth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1Fourth.Location = New System.Drawing.Point(192, 249)
        Me.Column1Fourth.Name = "Column1Fourth"
        Me.Column1Fourth.Padding = New System.Windows.Forms.Padding(5)
        Me.Column1Fourth.Size = New System.Drawing.Size(10, 30)
        Me.Column1Fourth.TabIndex = 3
        '
        'Column1Second
        '
        Me.Column1Second.AutoSize = True
        Me.Column1Second.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1Second.Location = New System.Drawing.Point(192, 189)
        Me.Column1Second.Name = "Column1Second"
        Me.Column1Second.Padding = New System.Windows.Forms.Padding(5)
        Me.Column1Second.Size = New System.Drawing.Size(10, 30)
        Me.Column1Second.TabIndex = 2
        '
        'Column1First
        '
        Me.Column1First.AutoSize = True
        Me.Column1First.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1First.Location = New System.Drawing.Point(192, 159)
        Me.Column1First.Name = "Column1First"
        Me.Column1First.Padding = New System.Windows.Forms.Padding(5)
        Me.Column1First.Size = New System.Drawing.Size(10, 30)
        Me.Column1First.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 56.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(52, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(625, 85)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "______________"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(884, 490)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CoverSheetPanel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(876, 464)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Cover Page"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(876, 464)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Speech Sample"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(870, 458)
        Me.Panel1.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Doulos SIL", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.Size = New System.Drawing.Size(870, 458)
        Me.DataGridView1.TabIndex = 0
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 490)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximumSize = New System.Drawing.Size(1000, 4000)
        Me.Name = "Form10"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Form10"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.CoverSheetPanel.ResumeLayout(False)
        Me.CoverSheetPanel.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CoverSheetPanel As System.Windows.Forms.Panel
    Friend WithEvents Column1Third As System.Windows.Forms.Label
    Friend WithEvents Column2Third As System.Windows.Forms.Label
    Friend WithEvents Column1Fourth As System.Windows.Forms.Label
    Friend WithEvents Column1Second As System.Windows.Forms.Label
    Friend WithEvents Column1First As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Column2First As System.Windows.Forms.Label
    Friend WithEvents Column2Second As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Column2FirstLabel As System.Windows.Forms.Label
    Friend WithEvents Column2SecondLabel As System.Windows.Forms.Label
    Friend WithEvents Column1ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents Column2ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents Column1FourthLabel As System.Windows.Forms.Label
    Friend WithEvents Column1SecondLabel As System.Windows.Forms.Label
    Friend WithEvents Column1FirstLabel As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
