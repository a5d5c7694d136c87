<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings_Form))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ShowCodes_CheckBox = New System.Windows.Forms.CheckBox
        Me.ErrorChecking_CheckBox = New System.Windows.Forms.CheckBox
        Me.AutoUpdate_CheckBox = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DisplayRowNumbers_CheckBox = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DisplayComments_CheckBox = New System.Windows.Forms.CheckBox
        Me.DisplayTarget_CheckBox = New System.Windows.Forms.CheckBox
        Me.FontSize_ComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.EnableIPATypingAssistantCheckBox = New System.Windows.Forms.CheckBox
        Me.IPAAssistant_CheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ShowCodes_CheckBox)
        Me.GroupBox1.Controls.Add(Me.ErrorChecking_CheckBox)
        Me.GroupBox1.Controls.Add(Me.AutoUpdate_CheckBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(239, 90)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "General Settings"
        '
        'ShowCodes_CheckBox
        '
        Me.ShowCodes_CheckBox.AutoSize = True
        Me.ShowCodes_CheckBox.Checked = True
        Me.ShowCodes_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowCodes_CheckBox.Location = New System.Drawing.Point(6, 42)
        Me.ShowCodes_CheckBox.Name = "ShowCodes_CheckBox"
        Me.ShowCodes_CheckBox.Size = New System.Drawing.Size(154, 17)
        Me.ShowCodes_CheckBox.TabIndex = 8
        Me.ShowCodes_CheckBox.Text = "Show IPA Keyboard Codes"
        Me.ShowCodes_CheckBox.UseVisualStyleBackColor = True
        '
        'ErrorChecking_CheckBox
        '
        Me.ErrorChecking_CheckBox.AutoSize = True
        Me.ErrorChecking_CheckBox.Checked = True
        Me.ErrorChecking_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ErrorChecking_CheckBox.Location = New System.Drawing.Point(6, 19)
        Me.ErrorChecking_CheckBox.Name = "ErrorChecking_CheckBox"
        Me.ErrorChecking_CheckBox.Size = New System.Drawing.Size(209, 17)
        Me.ErrorChecking_CheckBox.TabIndex = 7
        Me.ErrorChecking_CheckBox.Text = "Check for Errors in the Speech Sample"
        Me.ErrorChecking_CheckBox.UseVisualStyleBackColor = True
        '
        'AutoUpdate_CheckBox
        '
        Me.AutoUpdate_CheckBox.AutoSize = True
        Me.AutoUpdate_CheckBox.Checked = True
        Me.AutoUpdate_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoUpdate_CheckBox.Location = New System.Drawing.Point(6, 65)
        Me.AutoUpdate_CheckBox.Name = "AutoUpdate_CheckBox"
        Me.AutoUpdate_CheckBox.Size = New System.Drawing.Size(222, 17)
        Me.AutoUpdate_CheckBox.TabIndex = 6
        Me.AutoUpdate_CheckBox.Text = "Automatically Check for Program Updates"
        Me.AutoUpdate_CheckBox.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 319)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(442, 138)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Program Settings"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(408, 95)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(28, 22)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(408, 39)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 22)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Default Folder For Exported Bitmaps"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(6, 97)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(390, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Default Folder For Analyses"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 41)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(390, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(93, 319)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Apply"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(174, 319)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(275, 319)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(135, 23)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Restore Default Settings"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DisplayRowNumbers_CheckBox)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.DisplayComments_CheckBox)
        Me.GroupBox3.Controls.Add(Me.DisplayTarget_CheckBox)
        Me.GroupBox3.Controls.Add(Me.FontSize_ComboBox)
        Me.GroupBox3.Location = New System.Drawing.Point(254, 156)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(197, 117)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "User Input"
        '
        'DisplayRowNumbers_CheckBox
        '
        Me.DisplayRowNumbers_CheckBox.AutoSize = True
        Me.DisplayRowNumbers_CheckBox.Checked = True
        Me.DisplayRowNumbers_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DisplayRowNumbers_CheckBox.Location = New System.Drawing.Point(6, 92)
        Me.DisplayRowNumbers_CheckBox.Name = "DisplayRowNumbers_CheckBox"
        Me.DisplayRowNumbers_CheckBox.Size = New System.Drawing.Size(130, 17)
        Me.DisplayRowNumbers_CheckBox.TabIndex = 13
        Me.DisplayRowNumbers_CheckBox.Text = "Display Row Numbers"
        Me.DisplayRowNumbers_CheckBox.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Font Size for User Input"
        '
        'DisplayComments_CheckBox
        '
        Me.DisplayComments_CheckBox.AutoSize = True
        Me.DisplayComments_CheckBox.Checked = True
        Me.DisplayComments_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DisplayComments_CheckBox.Location = New System.Drawing.Point(6, 69)
        Me.DisplayComments_CheckBox.Name = "DisplayComments_CheckBox"
        Me.DisplayComments_CheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DisplayComments_CheckBox.TabIndex = 11
        Me.DisplayComments_CheckBox.Text = "Display Comments Column"
        Me.DisplayComments_CheckBox.UseVisualStyleBackColor = True
        '
        'DisplayTarget_CheckBox
        '
        Me.DisplayTarget_CheckBox.AutoSize = True
        Me.DisplayTarget_CheckBox.Checked = True
        Me.DisplayTarget_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DisplayTarget_CheckBox.Location = New System.Drawing.Point(6, 46)
        Me.DisplayTarget_CheckBox.Name = "DisplayTarget_CheckBox"
        Me.DisplayTarget_CheckBox.Size = New System.Drawing.Size(132, 17)
        Me.DisplayTarget_CheckBox.TabIndex = 10
        Me.DisplayTarget_CheckBox.Text = "Display Target Column"
        Me.DisplayTarget_CheckBox.UseVisualStyleBackColor = True
        '
        'FontSize_ComboBox
        '
        Me.FontSize_ComboBox.FormattingEnabled = True
        Me.FontSize_ComboBox.Items.AddRange(New Object() {"6", "8", "10", "12", "14", "16", "18", "20"})
        Me.FontSize_ComboBox.Location = New System.Drawing.Point(130, 19)
        Me.FontSize_ComboBox.Name = "FontSize_ComboBox"
        Me.FontSize_ComboBox.Size = New System.Drawing.Size(59, 21)
        Me.FontSize_ComboBox.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.EnableIPATypingAssistantCheckBox)
        Me.GroupBox4.Controls.Add(Me.IPAAssistant_CheckBox)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 249)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(239, 64)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IPA Typing Assistant"
        '
        'EnableIPATypingAssistantCheckBox
        '
        Me.EnableIPATypingAssistantCheckBox.AutoSize = True
        Me.EnableIPATypingAssistantCheckBox.Checked = True
        Me.EnableIPATypingAssistantCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableIPATypingAssistantCheckBox.Location = New System.Drawing.Point(6, 19)
        Me.EnableIPATypingAssistantCheckBox.Name = "EnableIPATypingAssistantCheckBox"
        Me.EnableIPATypingAssistantCheckBox.Size = New System.Drawing.Size(177, 17)
        Me.EnableIPATypingAssistantCheckBox.TabIndex = 10
        Me.EnableIPATypingAssistantCheckBox.Text = "Enable the IPA Typing Assistant"
        Me.EnableIPATypingAssistantCheckBox.UseVisualStyleBackColor = True
        '
        'IPAAssistant_CheckBox
        '
        Me.IPAAssistant_CheckBox.AutoSize = True
        Me.IPAAssistant_CheckBox.Checked = True
        Me.IPAAssistant_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IPAAssistant_CheckBox.Location = New System.Drawing.Point(6, 42)
        Me.IPAAssistant_CheckBox.Name = "IPAAssistant_CheckBox"
        Me.IPAAssistant_CheckBox.Size = New System.Drawing.Size(160, 17)
        Me.IPAAssistant_CheckBox.TabIndex = 9
        Me.IPAAssistant_CheckBox.Text = "Use Visually Assisted Typing"
        Me.IPAAssistant_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(462, 354)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Settings_Form"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PAL Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents AutoUpdate_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ErrorChecking_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowCodes_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DisplayComments_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DisplayTarget_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FontSize_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DisplayRowNumbers_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents EnableIPATypingAssistantCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IPAAssistant_CheckBox As System.Windows.Forms.CheckBox
End Class
