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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ConsPanel = New System.Windows.Forms.Panel
        Me.VowelPanel = New System.Windows.Forms.Panel
        Me.ClusterPanel = New System.Windows.Forms.Panel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.PhonemeSub_Panel = New System.Windows.Forms.Panel
        Me.ClusterSub_Panel = New System.Windows.Forms.Panel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TargetCheckBox = New System.Windows.Forms.CheckBox
        Me.ClusterCheckBox = New System.Windows.Forms.CheckBox
        Me.CommentsCheckBox = New System.Windows.Forms.CheckBox
        Me.SyllableCountCheckBox = New System.Windows.Forms.CheckBox
        Me.HarmonyCheckBox = New System.Windows.Forms.CheckBox
        Me.SyllableCheckBox = New System.Windows.Forms.CheckBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Panel20.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ConsPanel)
        Me.Controls.Add(Me.VowelPanel)
        Me.Controls.Add(Me.ClusterPanel)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.PhonemeSub_Panel)
        Me.Controls.Add(Me.ClusterSub_Panel)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TargetCheckBox)
        Me.Controls.Add(Me.ClusterCheckBox)
        Me.Controls.Add(Me.CommentsCheckBox)
        Me.Controls.Add(Me.SyllableCountCheckBox)
        Me.Controls.Add(Me.HarmonyCheckBox)
        Me.Controls.Add(Me.SyllableCheckBox)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button23)
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Name = "Form3"
        Me.Text = "PAL Report"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents ConsPanel As System.Windows.Forms.Panel
    Friend WithEvents VowelPanel As System.Windows.Forms.Panel
    Friend WithEvents ClusterPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PhonemeSub_Panel As System.Windows.Forms.Panel
    Friend WithEvents ClusterSub_Panel As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TargetCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClusterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CommentsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SyllableCountCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HarmonyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SyllableCheckBox As System.Windows.Forms.CheckBox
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
