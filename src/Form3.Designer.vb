<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.ConsPanel = New System.Windows.Forms.Panel()
        Me.VowelPanel = New System.Windows.Forms.Panel()
        Me.ClusterPanel = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PhonemeSub_Panel = New System.Windows.Forms.Panel()
        Me.ClusterSub_Panel = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TargetCheckBox = New System.Windows.Forms.CheckBox()
        Me.SyllableCountCheckBox = New System.Windows.Forms.CheckBox()
        Me.SyllableCheckBox = New System.Windows.Forms.CheckBox()
        Me.HarmonyCheckBox = New System.Windows.Forms.CheckBox()
        Me.ClusterCheckBox = New System.Windows.Forms.CheckBox()
        Me.CommentsCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Panel20.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConsPanel
        '
        Me.ConsPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConsPanel.AutoScroll = True
        Me.ConsPanel.BackColor = System.Drawing.Color.White
        Me.ConsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConsPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConsPanel.Location = New System.Drawing.Point(205, 42)
        Me.ConsPanel.Name = "ConsPanel"
        Me.ConsPanel.Size = New System.Drawing.Size(783, 626)
        Me.ConsPanel.TabIndex = 0
        '
        'VowelPanel
        '
        Me.VowelPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VowelPanel.AutoScroll = True
        Me.VowelPanel.BackColor = System.Drawing.Color.White
        Me.VowelPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VowelPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VowelPanel.Location = New System.Drawing.Point(205, 42)
        Me.VowelPanel.Name = "VowelPanel"
        Me.VowelPanel.Size = New System.Drawing.Size(783, 626)
        Me.VowelPanel.TabIndex = 1
        '
        'ClusterPanel
        '
        Me.ClusterPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClusterPanel.AutoScroll = True
        Me.ClusterPanel.BackColor = System.Drawing.Color.White
        Me.ClusterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClusterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClusterPanel.Location = New System.Drawing.Point(205, 42)
        Me.ClusterPanel.Name = "ClusterPanel"
        Me.ClusterPanel.Size = New System.Drawing.Size(783, 626)
        Me.ClusterPanel.TabIndex = 2
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel20.AutoScroll = True
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel20.Location = New System.Drawing.Point(205, 42)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(783, 626)
        Me.Panel20.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(5, 2)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PhonemeSub_Panel
        '
        Me.PhonemeSub_Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhonemeSub_Panel.AutoScroll = True
        Me.PhonemeSub_Panel.BackColor = System.Drawing.Color.White
        Me.PhonemeSub_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhonemeSub_Panel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhonemeSub_Panel.Location = New System.Drawing.Point(205, 42)
        Me.PhonemeSub_Panel.Name = "PhonemeSub_Panel"
        Me.PhonemeSub_Panel.Size = New System.Drawing.Size(783, 626)
        Me.PhonemeSub_Panel.TabIndex = 4
        '
        'ClusterSub_Panel
        '
        Me.ClusterSub_Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClusterSub_Panel.AutoScroll = True
        Me.ClusterSub_Panel.BackColor = System.Drawing.Color.White
        Me.ClusterSub_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClusterSub_Panel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClusterSub_Panel.Location = New System.Drawing.Point(205, 42)
        Me.ClusterSub_Panel.Name = "ClusterSub_Panel"
        Me.ClusterSub_Panel.Size = New System.Drawing.Size(783, 626)
        Me.ClusterSub_Panel.TabIndex = 5
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(205, 42)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(783, 626)
        Me.DataGridView1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(205, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Speech sample columns:"
        '
        'TargetCheckBox
        '
        Me.TargetCheckBox.AutoSize = True
        Me.TargetCheckBox.Checked = True
        Me.TargetCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TargetCheckBox.Location = New System.Drawing.Point(355, 15)
        Me.TargetCheckBox.Name = "TargetCheckBox"
        Me.TargetCheckBox.Size = New System.Drawing.Size(60, 17)
        Me.TargetCheckBox.TabIndex = 8
        Me.TargetCheckBox.Text = "Target"
        Me.TargetCheckBox.UseVisualStyleBackColor = True
        '
        'SyllableCountCheckBox
        '
        Me.SyllableCountCheckBox.AutoSize = True
        Me.SyllableCountCheckBox.Checked = True
        Me.SyllableCountCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SyllableCountCheckBox.Location = New System.Drawing.Point(425, 15)
        Me.SyllableCountCheckBox.Name = "SyllableCountCheckBox"
        Me.SyllableCountCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.SyllableCountCheckBox.TabIndex = 9
        Me.SyllableCountCheckBox.Text = "Syllable Counts"
        Me.SyllableCountCheckBox.UseVisualStyleBackColor = True
        '
        'SyllableCheckBox
        '
        Me.SyllableCheckBox.AutoSize = True
        Me.SyllableCheckBox.Checked = True
        Me.SyllableCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SyllableCheckBox.Location = New System.Drawing.Point(535, 15)
        Me.SyllableCheckBox.Name = "SyllableCheckBox"
        Me.SyllableCheckBox.Size = New System.Drawing.Size(108, 17)
        Me.SyllableCheckBox.TabIndex = 10
        Me.SyllableCheckBox.Text = "Syllable Types"
        Me.SyllableCheckBox.UseVisualStyleBackColor = True
        '
        'HarmonyCheckBox
        '
        Me.HarmonyCheckBox.AutoSize = True
        Me.HarmonyCheckBox.Checked = True
        Me.HarmonyCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HarmonyCheckBox.Location = New System.Drawing.Point(640, 15)
        Me.HarmonyCheckBox.Name = "HarmonyCheckBox"
        Me.HarmonyCheckBox.Size = New System.Drawing.Size(66, 17)
        Me.HarmonyCheckBox.TabIndex = 11
        Me.HarmonyCheckBox.Text = "Harmony"
        Me.HarmonyCheckBox.UseVisualStyleBackColor = True
        '
        'ClusterCheckBox
        '
        Me.ClusterCheckBox.AutoSize = True
        Me.ClusterCheckBox.Checked = True
        Me.ClusterCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ClusterCheckBox.Location = New System.Drawing.Point(720, 15)
        Me.ClusterCheckBox.Name = "ClusterCheckBox"
        Me.ClusterCheckBox.Size = New System.Drawing.Size(72, 17)
        Me.ClusterCheckBox.TabIndex = 12
        Me.ClusterCheckBox.Text = "Clusters"
        Me.ClusterCheckBox.UseVisualStyleBackColor = True
        '
        'CommentsCheckBox
        '
        Me.CommentsCheckBox.AutoSize = True
        Me.CommentsCheckBox.Checked = True
        Me.CommentsCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CommentsCheckBox.Location = New System.Drawing.Point(795, 15)
        Me.CommentsCheckBox.Name = "CommentsCheckBox"
        Me.CommentsCheckBox.Size = New System.Drawing.Size(72, 17)
        Me.CommentsCheckBox.TabIndex = 13
        Me.CommentsCheckBox.Text = "Comments"
        Me.CommentsCheckBox.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Report"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 266)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Word Lists"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 48)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(180, 28)
        Me.Button10.TabIndex = 16
        Me.Button10.Text = "Consonant Repertoire"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(12, 82)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(180, 28)
        Me.Button11.TabIndex = 17
        Me.Button11.Text = "Vowel Repertoire"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(12, 116)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(180, 28)
        Me.Button12.TabIndex = 18
        Me.Button12.Text = "Cluster Repertoire"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(12, 150)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(180, 28)
        Me.Button13.TabIndex = 19
        Me.Button13.Text = "Statistics"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(12, 184)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(180, 28)
        Me.Button14.TabIndex = 20
        Me.Button14.Text = "Phoneme Substitutions"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(12, 218)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(180, 28)
        Me.Button15.TabIndex = 21
        Me.Button15.Text = "Cluster Substitutions"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(12, 286)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(180, 28)
        Me.Button16.TabIndex = 22
        Me.Button16.Text = "Speech Sample"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(12, 320)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(180, 28)
        Me.Button17.TabIndex = 23
        Me.Button17.Text = "Words with Clusters"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(12, 354)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(180, 28)
        Me.Button18.TabIndex = 24
        Me.Button18.Text = "Syllable Shapes"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(12, 388)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(180, 28)
        Me.Button19.TabIndex = 25
        Me.Button19.Text = "Monosyllabic Words"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(12, 422)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(180, 28)
        Me.Button20.TabIndex = 26
        Me.Button20.Text = "Multisyllabic Words"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(12, 456)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(180, 28)
        Me.Button21.TabIndex = 27
        Me.Button21.Text = "Harmony && Reduplication"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(12, 524)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(180, 28)
        Me.Button23.TabIndex = 28
        Me.Button23.Text = "Print..."
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CommentsCheckBox)
        Me.Controls.Add(Me.ClusterCheckBox)
        Me.Controls.Add(Me.HarmonyCheckBox)
        Me.Controls.Add(Me.SyllableCheckBox)
        Me.Controls.Add(Me.SyllableCountCheckBox)
        Me.Controls.Add(Me.TargetCheckBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ClusterSub_Panel)
        Me.Controls.Add(Me.PhonemeSub_Panel)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.ClusterPanel)
        Me.Controls.Add(Me.VowelPanel)
        Me.Controls.Add(Me.ConsPanel)
        Me.MinimumSize = New System.Drawing.Size(640, 600)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PAL Report"
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConsPanel As System.Windows.Forms.Panel
    Friend WithEvents VowelPanel As System.Windows.Forms.Panel
    Friend WithEvents ClusterPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PhonemeSub_Panel As System.Windows.Forms.Panel
    Friend WithEvents ClusterSub_Panel As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TargetCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SyllableCountCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SyllableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HarmonyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClusterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CommentsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
End Class
