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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.UtteranceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TargetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CVsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SyllablesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ICCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ICCCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCCCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FCCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FCCCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SyllablesGlottalStopsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HarmCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HarmVDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RedupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IllegalSyllableShapeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OmissionEpenthesisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Settings_DataGridView = New System.Windows.Forms.DataGridView
        Me.SettingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnalyzeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientInfoLabel = New System.Windows.Forms.Label
        Me.KeyMapLabel = New System.Windows.Forms.Label
        CType(Me.IPAdefsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settings_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IPAdefsDataSet
        '
        Me.IPAdefsDataSet.DataSetName = "IPAdefsDataSet"
        Me.IPAdefsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UtteranceDataGridViewTextBoxColumn, Me.TargetDataGridViewTextBoxColumn, Me.CVsDataGridViewTextBoxColumn, Me.SyllablesDataGridViewTextBoxColumn, Me.ICCDataGridViewTextBoxColumn, Me.ICCCDataGridViewTextBoxColumn, Me.MCCDataGridViewTextBoxColumn, Me.MCCCDataGridViewTextBoxColumn, Me.FCCDataGridViewTextBoxColumn, Me.FCCCDataGridViewTextBoxColumn, Me.SyllablesGlottalStopsDataGridViewTextBoxColumn, Me.HarmCDataGridViewTextBoxColumn, Me.HarmVDataGridViewTextBoxColumn, Me.RedupDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.IllegalSyllableShapeDataGridViewTextBoxColumn, Me.OmissionEpenthesisDataGridViewTextBoxColumn})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 44)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 55
        Me.DataGridView1.Size = New System.Drawing.Size(544, 497)
        Me.DataGridView1.TabIndex = 0
        '
        'UtteranceDataGridViewTextBoxColumn
        '
        Me.UtteranceDataGridViewTextBoxColumn.DataPropertyName = "Utterance"
        Me.UtteranceDataGridViewTextBoxColumn.HeaderText = "Utterance"
        Me.UtteranceDataGridViewTextBoxColumn.Name = "UtteranceDataGridViewTextBoxColumn"
        '
        'TargetDataGridViewTextBoxColumn
        '
        Me.TargetDataGridViewTextBoxColumn.DataPropertyName = "Target"
        Me.TargetDataGridViewTextBoxColumn.HeaderText = "Target"
        Me.TargetDataGridViewTextBoxColumn.Name = "TargetDataGridViewTextBoxColumn"
        '
        'CVsDataGridViewTextBoxColumn
        '
        Me.CVsDataGridViewTextBoxColumn.DataPropertyName = "CV's"
        Me.CVsDataGridViewTextBoxColumn.HeaderText = "CV's"
        Me.CVsDataGridViewTextBoxColumn.Name = "CVsDataGridViewTextBoxColumn"
        Me.CVsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SyllablesDataGridViewTextBoxColumn
        '
        Me.SyllablesDataGridViewTextBoxColumn.DataPropertyName = "Syllables"
        Me.SyllablesDataGridViewTextBoxColumn.HeaderText = "Syllables"
        Me.SyllablesDataGridViewTextBoxColumn.Name = "SyllablesDataGridViewTextBoxColumn"
        Me.SyllablesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ICCDataGridViewTextBoxColumn
        '
        Me.ICCDataGridViewTextBoxColumn.DataPropertyName = "ICC"
        Me.ICCDataGridViewTextBoxColumn.HeaderText = "ICC"
        Me.ICCDataGridViewTextBoxColumn.Name = "ICCDataGridViewTextBoxColumn"
        Me.ICCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ICCCDataGridViewTextBoxColumn
        '
        Me.ICCCDataGridViewTextBoxColumn.DataPropertyName = "ICCC"
        Me.ICCCDataGridViewTextBoxColumn.HeaderText = "ICCC"
        Me.ICCCDataGridViewTextBoxColumn.Name = "ICCCDataGridViewTextBoxColumn"
        Me.ICCCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MCCDataGridViewTextBoxColumn
        '
        Me.MCCDataGridViewTextBoxColumn.DataPropertyName = "MCC"
        Me.MCCDataGridViewTextBoxColumn.HeaderText = "MCC"
        Me.MCCDataGridViewTextBoxColumn.Name = "MCCDataGridViewTextBoxColumn"
        Me.MCCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MCCCDataGridViewTextBoxColumn
        '
        Me.MCCCDataGridViewTextBoxColumn.DataPropertyName = "MCCC"
        Me.MCCCDataGridViewTextBoxColumn.HeaderText = "MCCC"
        Me.MCCCDataGridViewTextBoxColumn.Name = "MCCCDataGridViewTextBoxColumn"
        Me.MCCCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FCCDataGridViewTextBoxColumn
        '
        Me.FCCDataGridViewTextBoxColumn.DataPropertyName = "FCC"
        Me.FCCDataGridViewTextBoxColumn.HeaderText = "FCC"
        Me.FCCDataGridViewTextBoxColumn.Name = "FCCDataGridViewTextBoxColumn"
        Me.FCCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FCCCDataGridViewTextBoxColumn
        '
        Me.FCCCDataGridViewTextBoxColumn.DataPropertyName = "FCCC"
        Me.FCCCDataGridViewTextBoxColumn.HeaderText = "FCCC"
        Me.FCCCDataGridViewTextBoxColumn.Name = "FCCCDataGridViewTextBoxColumn"
        Me.FCCCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SyllablesGlottalStopsDataGridViewTextBoxColumn
        '
        Me.SyllablesGlottalStopsDataGridViewTextBoxColumn.DataPropertyName = "Syllables Glottal Stops"
        Me.SyllablesGlottalStopsDataGridViewTextBoxColumn.HeaderText = "Syllables Glottal Stops"
        Me.SyllablesGlottalStopsDataGridViewTextBoxColumn.Name = "SyllablesGlottalStopsDataGridViewTextBoxColumn"
        Me.SyllablesGlottalStopsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HarmCDataGridViewTextBoxColumn
        '
        Me.HarmCDataGridViewTextBoxColumn.DataPropertyName = "HarmC"
        Me.HarmCDataGridViewTextBoxColumn.HeaderText = "HarmC"
        Me.HarmCDataGridViewTextBoxColumn.Name = "HarmCDataGridViewTextBoxColumn"
        Me.HarmCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HarmVDataGridViewTextBoxColumn
        '
        Me.HarmVDataGridViewTextBoxColumn.DataPropertyName = "HarmV"
        Me.HarmVDataGridViewTextBoxColumn.HeaderText = "HarmV"
        Me.HarmVDataGridViewTextBoxColumn.Name = "HarmVDataGridViewTextBoxColumn"
        Me.HarmVDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RedupDataGridViewTextBoxColumn
        '
        Me.RedupDataGridViewTextBoxColumn.DataPropertyName = "Redup"
        Me.RedupDataGridViewTextBoxColumn.HeaderText = "Redup"
        Me.RedupDataGridViewTextBoxColumn.Name = "RedupDataGridViewTextBoxColumn"
        Me.RedupDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        '
        'IllegalSyllableShapeDataGridViewTextBoxColumn
        '
        Me.IllegalSyllableShapeDataGridViewTextBoxColumn.DataPropertyName = "Illegal Syllable Shape"
        Me.IllegalSyllableShapeDataGridViewTextBoxColumn.HeaderText = "Illegal Syllable Shape"
        Me.IllegalSyllableShapeDataGridViewTextBoxColumn.Name = "IllegalSyllableShapeDataGridViewTextBoxColumn"
        Me.IllegalSyllableShapeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OmissionEpenthesisDataGridViewTextBoxColumn
        '
        Me.OmissionEpenthesisDataGridViewTextBoxColumn.DataPropertyName = "Omission Epenthesis"
        Me.OmissionEpenthesisDataGridViewTextBoxColumn.HeaderText = "Omission Epenthesis"
        Me.OmissionEpenthesisDataGridViewTextBoxColumn.Name = "OmissionEpenthesisDataGridViewTextBoxColumn"
        Me.OmissionEpenthesisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Settings_DataGridView
        '
        Me.Settings_DataGridView.AllowUserToAddRows = False
        Me.Settings_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SettingDataGridViewTextBoxColumn, Me.ValueDataGridViewTextBoxColumn})
        Me.Settings_DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Settings_DataGridView.Name = "Settings_DataGridView"
        Me.Settings_DataGridView.Size = New System.Drawing.Size(240, 150)
        Me.Settings_DataGridView.TabIndex = 1
        Me.Settings_DataGridView.Visible = False
        '
        'SettingDataGridViewTextBoxColumn
        '
        Me.SettingDataGridViewTextBoxColumn.HeaderText = "Setting"
        Me.SettingDataGridViewTextBoxColumn.Name = "SettingDataGridViewTextBoxColumn"
        '
        'ValueDataGridViewTextBoxColumn
        '
        Me.ValueDataGridViewTextBoxColumn.HeaderText = "Value"
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ClientInformationToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.AnalyzeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Text = "&Open..."
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ClientInformationToolStripMenuItem
        '
        Me.ClientInformationToolStripMenuItem.Name = "ClientInformationToolStripMenuItem"
        Me.ClientInformationToolStripMenuItem.Text = "&Client Information"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Text = "S&ettings"
        '
        'AnalyzeToolStripMenuItem
        '
        Me.AnalyzeToolStripMenuItem.Name = "AnalyzeToolStripMenuItem"
        Me.AnalyzeToolStripMenuItem.Text = "&Analyze"
        '
        'ClientInfoLabel
        '
        Me.ClientInfoLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ClientInfoLabel.Location = New System.Drawing.Point(0, 24)
        Me.ClientInfoLabel.Name = "ClientInfoLabel"
        Me.ClientInfoLabel.Size = New System.Drawing.Size(784, 20)
        Me.ClientInfoLabel.TabIndex = 3
        Me.ClientInfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KeyMapLabel
        '
        Me.KeyMapLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyMapLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.KeyMapLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyMapLabel.Location = New System.Drawing.Point(544, 44)
        Me.KeyMapLabel.Name = "KeyMapLabel"
        Me.KeyMapLabel.Size = New System.Drawing.Size(240, 497)
        Me.KeyMapLabel.TabIndex = 4
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 541)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.KeyMapLabel)
        Me.Controls.Add(Me.ClientInfoLabel)
        Me.Controls.Add(Me.Settings_DataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "PAL"
        CType(Me.IPAdefsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Settings_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IPAdefsDataSet As PAL.IPAdefsDataSet
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents UtteranceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TargetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CVsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SyllablesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ICCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ICCCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCCCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FCCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FCCCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SyllablesGlottalStopsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HarmCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HarmVDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RedupDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IllegalSyllableShapeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OmissionEpenthesisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Settings_DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SettingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalyzeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientInfoLabel As System.Windows.Forms.Label
    Friend WithEvents KeyMapLabel As System.Windows.Forms.Label
End Class
