<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container
        Me.IPAdefsDataSet = New PAL.IPAdefsDataSet
        Me.Speech_SampleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Settings_DataGridView = New System.Windows.Forms.DataGridView
        CType(Me.IPAdefsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Speech_SampleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settings_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IPAdefsDataSet
        '
        Me.IPAdefsDataSet.DataSetName = "IPAdefsDataSet"
        Me.IPAdefsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Speech_SampleBindingSource
        '
        Me.Speech_SampleBindingSource.DataMember = "Speech_Sample"
        Me.Speech_SampleBindingSource.DataSource = Me.IPAdefsDataSet
        '
        'DataGridView1
        '
        Me.DataGridView1.DataSource = Me.Speech_SampleBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(784, 541)
        Me.DataGridView1.TabIndex = 0
        '
        'Settings_DataGridView
        '
        Me.Settings_DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Settings_DataGridView.Name = "Settings_DataGridView"
        Me.Settings_DataGridView.Size = New System.Drawing.Size(240, 150)
        Me.Settings_DataGridView.TabIndex = 1
        Me.Settings_DataGridView.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 541)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Settings_DataGridView)
        Me.Name = "Form1"
        Me.Text = "PAL"
        CType(Me.IPAdefsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Speech_SampleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Settings_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IPAdefsDataSet As PAL.IPAdefsDataSet
    Friend WithEvents Speech_SampleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Settings_DataGridView As System.Windows.Forms.DataGridView
End Class
