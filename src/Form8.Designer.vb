<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.ConsPrintCheckBox = New System.Windows.Forms.CheckBox()
        Me.VowelPrintCheckBox = New System.Windows.Forms.CheckBox()
        Me.StatsPrintCheckBox = New System.Windows.Forms.CheckBox()
        Me.ClusterPrintCheckBox = New System.Windows.Forms.CheckBox()
        Me.SpeechPrintCheckBox = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WordLists_Mono_CheckBox = New System.Windows.Forms.CheckBox()
        Me.WordLists_Harmony_CheckBox = New System.Windows.Forms.CheckBox()
        Me.WordLists_Multi_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Sample_Comments_CheckBox = New System.Windows.Forms.CheckBox()
        Me.WordLists_Syllables_CheckBox = New System.Windows.Forms.CheckBox()
        Me.WordLists_clusters_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Sample_Harmony_CheckBox = New System.Windows.Forms.CheckBox()
        Me.WordLists_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Sample_Target_CheckBox = New System.Windows.Forms.CheckBox()
        Me.ClusterSubstitutionsPrintCheckBox = New System.Windows.Forms.CheckBox()
        Me.Sample_Clusters_CheckBox = New System.Windows.Forms.CheckBox()
        Me.PhonemeSubstitutionsPrintCheckBox = New System.Windows.Forms.CheckBox()
        Me.Sample_Types_CheckBox = New System.Windows.Forms.CheckBox()
        Me.SelectAllPrintCheckBox = New System.Windows.Forms.CheckBox()
        Me.Sample_Counts_CheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DisplayCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HeaderExaminerCheckBox = New System.Windows.Forms.CheckBox()
        Me.HeaderDateCheckBox = New System.Windows.Forms.CheckBox()
        Me.HeaderLastNameCheckBox = New System.Windows.Forms.CheckBox()
        Me.TitleAgeCheckBox = New System.Windows.Forms.CheckBox()
        Me.TitleSexCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TitleNameCheckBox = New System.Windows.Forms.CheckBox()
        Me.TitleExaminerCheckBox = New System.Windows.Forms.CheckBox()
        Me.TitleDOBCheckBox = New System.Windows.Forms.CheckBox()
        Me.TitleDiagCheckBox = New System.Windows.Forms.CheckBox()
        Me.TitleDOTCheckBox = New System.Windows.Forms.CheckBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument5 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument6 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument7 = New System.Drawing.Printing.PrintDocument()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConsPrintCheckBox
        '
        Me.ConsPrintCheckBox.AutoSize = True
        Me.ConsPrintCheckBox.Location = New System.Drawing.Point(23, 20)
        Me.ConsPrintCheckBox.Name = "ConsPrintCheckBox"
        Me.ConsPrintCheckBox.Size = New System.Drawing.Size(129, 17)
        Me.ConsPrintCheckBox.TabIndex = 1
        Me.ConsPrintCheckBox.Text = "Consonant Repertoire"
        Me.ConsPrintCheckBox.UseVisualStyleBackColor = True
        '
        'VowelPrintCheckBox
        '
        Me.VowelPrintCheckBox.AutoSize = True
        Me.VowelPrintCheckBox.Location = New System.Drawing.Point(23, 43)
        Me.VowelPrintCheckBox.Name = "VowelPrintCheckBox"
        Me.VowelPrintCheckBox.Size = New System.Drawing.Size(107, 17)
        Me.VowelPrintCheckBox.TabIndex = 2
        Me.VowelPrintCheckBox.Text = "Vowel Repertoire"
        Me.VowelPrintCheckBox.UseVisualStyleBackColor = True
        '
        'StatsPrintCheckBox
        '
        Me.StatsPrintCheckBox.AutoSize = True
        Me.StatsPrintCheckBox.Location = New System.Drawing.Point(23, 89)
        Me.StatsPrintCheckBox.Name = "StatsPrintCheckBox"
        Me.StatsPrintCheckBox.Size = New System.Drawing.Size(68, 17)
        Me.StatsPrintCheckBox.TabIndex = 4
        Me.StatsPrintCheckBox.Text = "Statistics"
        Me.StatsPrintCheckBox.UseVisualStyleBackColor = True
        '
        'ClusterPrintCheckBox
        '
        Me.ClusterPrintCheckBox.AutoSize = True
        Me.ClusterPrintCheckBox.Location = New System.Drawing.Point(23, 66)
        Me.ClusterPrintCheckBox.Name = "ClusterPrintCheckBox"
        Me.ClusterPrintCheckBox.Size = New System.Drawing.Size(110, 17)
        Me.ClusterPrintCheckBox.TabIndex = 3
        Me.ClusterPrintCheckBox.Text = "Cluster Repertoire"
        Me.ClusterPrintCheckBox.UseVisualStyleBackColor = True
        '
        'SpeechPrintCheckBox
        '
        Me.SpeechPrintCheckBox.AutoSize = True
        Me.SpeechPrintCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.SpeechPrintCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeechPrintCheckBox.Location = New System.Drawing.Point(163, 19)
        Me.SpeechPrintCheckBox.Name = "SpeechPrintCheckBox"
        Me.SpeechPrintCheckBox.Size = New System.Drawing.Size(101, 17)
        Me.SpeechPrintCheckBox.TabIndex = 5
        Me.SpeechPrintCheckBox.Text = "Speech Sample"
        Me.SpeechPrintCheckBox.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(145, 224)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 25)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(62, 224)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 25)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Continue"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.WordLists_Mono_CheckBox)
        Me.GroupBox1.Controls.Add(Me.SpeechPrintCheckBox)
        Me.GroupBox1.Controls.Add(Me.WordLists_Harmony_CheckBox)
        Me.GroupBox1.Controls.Add(Me.WordLists_Multi_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Sample_Comments_CheckBox)
        Me.GroupBox1.Controls.Add(Me.WordLists_Syllables_CheckBox)
        Me.GroupBox1.Controls.Add(Me.WordLists_clusters_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Sample_Harmony_CheckBox)
        Me.GroupBox1.Controls.Add(Me.WordLists_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Sample_Target_CheckBox)
        Me.GroupBox1.Controls.Add(Me.ClusterSubstitutionsPrintCheckBox)
        Me.GroupBox1.Controls.Add(Me.Sample_Clusters_CheckBox)
        Me.GroupBox1.Controls.Add(Me.PhonemeSubstitutionsPrintCheckBox)
        Me.GroupBox1.Controls.Add(Me.Sample_Types_CheckBox)
        Me.GroupBox1.Controls.Add(Me.SelectAllPrintCheckBox)
        Me.GroupBox1.Controls.Add(Me.Sample_Counts_CheckBox)
        Me.GroupBox1.Controls.Add(Me.ConsPrintCheckBox)
        Me.GroupBox1.Controls.Add(Me.VowelPrintCheckBox)
        Me.GroupBox1.Controls.Add(Me.ClusterPrintCheckBox)
        Me.GroupBox1.Controls.Add(Me.StatsPrintCheckBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(389, 205)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Report to Print"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(265, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Columns to Include"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(237, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Lists to Include"
        '
        'WordLists_Mono_CheckBox
        '
        Me.WordLists_Mono_CheckBox.AutoSize = True
        Me.WordLists_Mono_CheckBox.Checked = True
        Me.WordLists_Mono_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WordLists_Mono_CheckBox.Enabled = False
        Me.WordLists_Mono_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordLists_Mono_CheckBox.Location = New System.Drawing.Point(183, 180)
        Me.WordLists_Mono_CheckBox.Name = "WordLists_Mono_CheckBox"
        Me.WordLists_Mono_CheckBox.Size = New System.Drawing.Size(87, 17)
        Me.WordLists_Mono_CheckBox.TabIndex = 20
        Me.WordLists_Mono_CheckBox.Text = "Monosyllabic"
        Me.WordLists_Mono_CheckBox.UseVisualStyleBackColor = True
        '
        'WordLists_Harmony_CheckBox
        '
        Me.WordLists_Harmony_CheckBox.AutoSize = True
        Me.WordLists_Harmony_CheckBox.Checked = True
        Me.WordLists_Harmony_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WordLists_Harmony_CheckBox.Enabled = False
        Me.WordLists_Harmony_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordLists_Harmony_CheckBox.Location = New System.Drawing.Point(281, 157)
        Me.WordLists_Harmony_CheckBox.Name = "WordLists_Harmony_CheckBox"
        Me.WordLists_Harmony_CheckBox.Size = New System.Drawing.Size(68, 17)
        Me.WordLists_Harmony_CheckBox.TabIndex = 13
        Me.WordLists_Harmony_CheckBox.Text = "Harmony"
        Me.WordLists_Harmony_CheckBox.UseVisualStyleBackColor = True
        '
        'WordLists_Multi_CheckBox
        '
        Me.WordLists_Multi_CheckBox.AutoSize = True
        Me.WordLists_Multi_CheckBox.Checked = True
        Me.WordLists_Multi_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WordLists_Multi_CheckBox.Enabled = False
        Me.WordLists_Multi_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordLists_Multi_CheckBox.Location = New System.Drawing.Point(281, 134)
        Me.WordLists_Multi_CheckBox.Name = "WordLists_Multi_CheckBox"
        Me.WordLists_Multi_CheckBox.Size = New System.Drawing.Size(82, 17)
        Me.WordLists_Multi_CheckBox.TabIndex = 12
        Me.WordLists_Multi_CheckBox.Text = "Multisyllabic"
        Me.WordLists_Multi_CheckBox.UseVisualStyleBackColor = True
        '
        'Sample_Comments_CheckBox
        '
        Me.Sample_Comments_CheckBox.AutoSize = True
        Me.Sample_Comments_CheckBox.Checked = True
        Me.Sample_Comments_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Sample_Comments_CheckBox.Enabled = False
        Me.Sample_Comments_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample_Comments_CheckBox.Location = New System.Drawing.Point(281, 88)
        Me.Sample_Comments_CheckBox.Name = "Sample_Comments_CheckBox"
        Me.Sample_Comments_CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.Sample_Comments_CheckBox.TabIndex = 19
        Me.Sample_Comments_CheckBox.Text = "Comments"
        Me.Sample_Comments_CheckBox.UseVisualStyleBackColor = True
        '
        'WordLists_Syllables_CheckBox
        '
        Me.WordLists_Syllables_CheckBox.AutoSize = True
        Me.WordLists_Syllables_CheckBox.Checked = True
        Me.WordLists_Syllables_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WordLists_Syllables_CheckBox.Enabled = False
        Me.WordLists_Syllables_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordLists_Syllables_CheckBox.Location = New System.Drawing.Point(183, 157)
        Me.WordLists_Syllables_CheckBox.Name = "WordLists_Syllables_CheckBox"
        Me.WordLists_Syllables_CheckBox.Size = New System.Drawing.Size(67, 17)
        Me.WordLists_Syllables_CheckBox.TabIndex = 11
        Me.WordLists_Syllables_CheckBox.Text = "Syllables"
        Me.WordLists_Syllables_CheckBox.UseVisualStyleBackColor = True
        '
        'WordLists_clusters_CheckBox
        '
        Me.WordLists_clusters_CheckBox.AutoSize = True
        Me.WordLists_clusters_CheckBox.Checked = True
        Me.WordLists_clusters_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WordLists_clusters_CheckBox.Enabled = False
        Me.WordLists_clusters_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordLists_clusters_CheckBox.Location = New System.Drawing.Point(183, 134)
        Me.WordLists_clusters_CheckBox.Name = "WordLists_clusters_CheckBox"
        Me.WordLists_clusters_CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.WordLists_clusters_CheckBox.TabIndex = 10
        Me.WordLists_clusters_CheckBox.Text = "Clusters"
        Me.WordLists_clusters_CheckBox.UseVisualStyleBackColor = True
        '
        'Sample_Harmony_CheckBox
        '
        Me.Sample_Harmony_CheckBox.AutoSize = True
        Me.Sample_Harmony_CheckBox.Checked = True
        Me.Sample_Harmony_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Sample_Harmony_CheckBox.Enabled = False
        Me.Sample_Harmony_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample_Harmony_CheckBox.Location = New System.Drawing.Point(183, 88)
        Me.Sample_Harmony_CheckBox.Name = "Sample_Harmony_CheckBox"
        Me.Sample_Harmony_CheckBox.Size = New System.Drawing.Size(68, 17)
        Me.Sample_Harmony_CheckBox.TabIndex = 18
        Me.Sample_Harmony_CheckBox.Text = "Harmony"
        Me.Sample_Harmony_CheckBox.UseVisualStyleBackColor = True
        '
        'WordLists_CheckBox
        '
        Me.WordLists_CheckBox.AutoSize = True
        Me.WordLists_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordLists_CheckBox.Location = New System.Drawing.Point(163, 111)
        Me.WordLists_CheckBox.Name = "WordLists_CheckBox"
        Me.WordLists_CheckBox.Size = New System.Drawing.Size(76, 17)
        Me.WordLists_CheckBox.TabIndex = 9
        Me.WordLists_CheckBox.Text = "Word Lists"
        Me.WordLists_CheckBox.UseVisualStyleBackColor = True
        '
        'Sample_Target_CheckBox
        '
        Me.Sample_Target_CheckBox.AutoSize = True
        Me.Sample_Target_CheckBox.Checked = True
        Me.Sample_Target_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Sample_Target_CheckBox.Enabled = False
        Me.Sample_Target_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample_Target_CheckBox.Location = New System.Drawing.Point(183, 42)
        Me.Sample_Target_CheckBox.Name = "Sample_Target_CheckBox"
        Me.Sample_Target_CheckBox.Size = New System.Drawing.Size(57, 17)
        Me.Sample_Target_CheckBox.TabIndex = 14
        Me.Sample_Target_CheckBox.Text = "Target"
        Me.Sample_Target_CheckBox.UseVisualStyleBackColor = True
        '
        'ClusterSubstitutionsPrintCheckBox
        '
        Me.ClusterSubstitutionsPrintCheckBox.AutoSize = True
        Me.ClusterSubstitutionsPrintCheckBox.Location = New System.Drawing.Point(23, 135)
        Me.ClusterSubstitutionsPrintCheckBox.Name = "ClusterSubstitutionsPrintCheckBox"
        Me.ClusterSubstitutionsPrintCheckBox.Size = New System.Drawing.Size(121, 17)
        Me.ClusterSubstitutionsPrintCheckBox.TabIndex = 8
        Me.ClusterSubstitutionsPrintCheckBox.Text = "Cluster Substitutions"
        Me.ClusterSubstitutionsPrintCheckBox.UseVisualStyleBackColor = True
        '
        'Sample_Clusters_CheckBox
        '
        Me.Sample_Clusters_CheckBox.AutoSize = True
        Me.Sample_Clusters_CheckBox.Checked = True
        Me.Sample_Clusters_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Sample_Clusters_CheckBox.Enabled = False
        Me.Sample_Clusters_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample_Clusters_CheckBox.Location = New System.Drawing.Point(281, 65)
        Me.Sample_Clusters_CheckBox.Name = "Sample_Clusters_CheckBox"
        Me.Sample_Clusters_CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.Sample_Clusters_CheckBox.TabIndex = 17
        Me.Sample_Clusters_CheckBox.Text = "Clusters"
        Me.Sample_Clusters_CheckBox.UseVisualStyleBackColor = True
        '
        'PhonemeSubstitutionsPrintCheckBox
        '
        Me.PhonemeSubstitutionsPrintCheckBox.AutoSize = True
        Me.PhonemeSubstitutionsPrintCheckBox.Location = New System.Drawing.Point(23, 112)
        Me.PhonemeSubstitutionsPrintCheckBox.Name = "PhonemeSubstitutionsPrintCheckBox"
        Me.PhonemeSubstitutionsPrintCheckBox.Size = New System.Drawing.Size(134, 17)
        Me.PhonemeSubstitutionsPrintCheckBox.TabIndex = 7
        Me.PhonemeSubstitutionsPrintCheckBox.Text = "Phoneme Substitutions"
        Me.PhonemeSubstitutionsPrintCheckBox.UseVisualStyleBackColor = True
        '
        'Sample_Types_CheckBox
        '
        Me.Sample_Types_CheckBox.AutoSize = True
        Me.Sample_Types_CheckBox.Checked = True
        Me.Sample_Types_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Sample_Types_CheckBox.Enabled = False
        Me.Sample_Types_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample_Types_CheckBox.Location = New System.Drawing.Point(183, 65)
        Me.Sample_Types_CheckBox.Name = "Sample_Types_CheckBox"
        Me.Sample_Types_CheckBox.Size = New System.Drawing.Size(94, 17)
        Me.Sample_Types_CheckBox.TabIndex = 15
        Me.Sample_Types_CheckBox.Text = "Syllable Types"
        Me.Sample_Types_CheckBox.UseVisualStyleBackColor = True
        '
        'SelectAllPrintCheckBox
        '
        Me.SelectAllPrintCheckBox.AutoSize = True
        Me.SelectAllPrintCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllPrintCheckBox.Location = New System.Drawing.Point(23, 159)
        Me.SelectAllPrintCheckBox.Name = "SelectAllPrintCheckBox"
        Me.SelectAllPrintCheckBox.Size = New System.Drawing.Size(80, 17)
        Me.SelectAllPrintCheckBox.TabIndex = 6
        Me.SelectAllPrintCheckBox.Text = "Select All"
        Me.SelectAllPrintCheckBox.UseVisualStyleBackColor = True
        '
        'Sample_Counts_CheckBox
        '
        Me.Sample_Counts_CheckBox.AutoSize = True
        Me.Sample_Counts_CheckBox.Checked = True
        Me.Sample_Counts_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Sample_Counts_CheckBox.Enabled = False
        Me.Sample_Counts_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sample_Counts_CheckBox.Location = New System.Drawing.Point(281, 42)
        Me.Sample_Counts_CheckBox.Name = "Sample_Counts_CheckBox"
        Me.Sample_Counts_CheckBox.Size = New System.Drawing.Size(98, 17)
        Me.Sample_Counts_CheckBox.TabIndex = 16
        Me.Sample_Counts_CheckBox.Text = "Syllable Counts"
        Me.Sample_Counts_CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DisplayCheckBox)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.HeaderExaminerCheckBox)
        Me.GroupBox2.Controls.Add(Me.HeaderDateCheckBox)
        Me.GroupBox2.Controls.Add(Me.HeaderLastNameCheckBox)
        Me.GroupBox2.Controls.Add(Me.TitleAgeCheckBox)
        Me.GroupBox2.Controls.Add(Me.TitleSexCheckBox1)
        Me.GroupBox2.Controls.Add(Me.TitleNameCheckBox)
        Me.GroupBox2.Controls.Add(Me.TitleExaminerCheckBox)
        Me.GroupBox2.Controls.Add(Me.TitleDOBCheckBox)
        Me.GroupBox2.Controls.Add(Me.TitleDiagCheckBox)
        Me.GroupBox2.Controls.Add(Me.TitleDOTCheckBox)
        Me.GroupBox2.Location = New System.Drawing.Point(407, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(222, 237)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Client Info"
        '
        'DisplayCheckBox
        '
        Me.DisplayCheckBox.AutoSize = True
        Me.DisplayCheckBox.Checked = True
        Me.DisplayCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DisplayCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayCheckBox.Location = New System.Drawing.Point(26, 19)
        Me.DisplayCheckBox.Name = "DisplayCheckBox"
        Me.DisplayCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.DisplayCheckBox.TabIndex = 20
        Me.DisplayCheckBox.Text = "Display title page"
        Me.DisplayCheckBox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Show in header (on every page)"
        '
        'HeaderExaminerCheckBox
        '
        Me.HeaderExaminerCheckBox.AutoSize = True
        Me.HeaderExaminerCheckBox.Checked = True
        Me.HeaderExaminerCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HeaderExaminerCheckBox.Location = New System.Drawing.Point(26, 206)
        Me.HeaderExaminerCheckBox.Name = "HeaderExaminerCheckBox"
        Me.HeaderExaminerCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.HeaderExaminerCheckBox.TabIndex = 16
        Me.HeaderExaminerCheckBox.Text = "Examiner Name"
        Me.HeaderExaminerCheckBox.UseVisualStyleBackColor = True
        '
        'HeaderDateCheckBox
        '
        Me.HeaderDateCheckBox.AutoSize = True
        Me.HeaderDateCheckBox.Checked = True
        Me.HeaderDateCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HeaderDateCheckBox.Location = New System.Drawing.Point(26, 183)
        Me.HeaderDateCheckBox.Name = "HeaderDateCheckBox"
        Me.HeaderDateCheckBox.Size = New System.Drawing.Size(87, 17)
        Me.HeaderDateCheckBox.TabIndex = 15
        Me.HeaderDateCheckBox.Text = "Testing Date"
        Me.HeaderDateCheckBox.UseVisualStyleBackColor = True
        '
        'HeaderLastNameCheckBox
        '
        Me.HeaderLastNameCheckBox.AutoSize = True
        Me.HeaderLastNameCheckBox.Checked = True
        Me.HeaderLastNameCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HeaderLastNameCheckBox.Location = New System.Drawing.Point(26, 160)
        Me.HeaderLastNameCheckBox.Name = "HeaderLastNameCheckBox"
        Me.HeaderLastNameCheckBox.Size = New System.Drawing.Size(77, 17)
        Me.HeaderLastNameCheckBox.TabIndex = 13
        Me.HeaderLastNameCheckBox.Text = "Last Name"
        Me.HeaderLastNameCheckBox.UseVisualStyleBackColor = True
        '
        'TitleAgeCheckBox
        '
        Me.TitleAgeCheckBox.AutoSize = True
        Me.TitleAgeCheckBox.Checked = True
        Me.TitleAgeCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TitleAgeCheckBox.Location = New System.Drawing.Point(144, 65)
        Me.TitleAgeCheckBox.Name = "TitleAgeCheckBox"
        Me.TitleAgeCheckBox.Size = New System.Drawing.Size(45, 17)
        Me.TitleAgeCheckBox.TabIndex = 12
        Me.TitleAgeCheckBox.Text = "Age"
        Me.TitleAgeCheckBox.UseVisualStyleBackColor = True
        '
        'TitleSexCheckBox1
        '
        Me.TitleSexCheckBox1.AutoSize = True
        Me.TitleSexCheckBox1.Checked = True
        Me.TitleSexCheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TitleSexCheckBox1.Location = New System.Drawing.Point(144, 42)
        Me.TitleSexCheckBox1.Name = "TitleSexCheckBox1"
        Me.TitleSexCheckBox1.Size = New System.Drawing.Size(44, 17)
        Me.TitleSexCheckBox1.TabIndex = 11
        Me.TitleSexCheckBox1.Text = "Sex"
        Me.TitleSexCheckBox1.UseVisualStyleBackColor = True
        '
        'TitleNameCheckBox
        '
        Me.TitleNameCheckBox.AutoSize = True
        Me.TitleNameCheckBox.Checked = True
        Me.TitleNameCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TitleNameCheckBox.Location = New System.Drawing.Point(26, 42)
        Me.TitleNameCheckBox.Name = "TitleNameCheckBox"
        Me.TitleNameCheckBox.Size = New System.Drawing.Size(83, 17)
        Me.TitleNameCheckBox.TabIndex = 6
        Me.TitleNameCheckBox.Text = "Client Name"
        Me.TitleNameCheckBox.UseVisualStyleBackColor = True
        '
        'TitleExaminerCheckBox
        '
        Me.TitleExaminerCheckBox.AutoSize = True
        Me.TitleExaminerCheckBox.Checked = True
        Me.TitleExaminerCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TitleExaminerCheckBox.Location = New System.Drawing.Point(26, 111)
        Me.TitleExaminerCheckBox.Name = "TitleExaminerCheckBox"
        Me.TitleExaminerCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.TitleExaminerCheckBox.TabIndex = 7
        Me.TitleExaminerCheckBox.Text = "Examiner Name"
        Me.TitleExaminerCheckBox.UseVisualStyleBackColor = True
        '
        'TitleDOBCheckBox
        '
        Me.TitleDOBCheckBox.AutoSize = True
        Me.TitleDOBCheckBox.Checked = True
        Me.TitleDOBCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TitleDOBCheckBox.Location = New System.Drawing.Point(26, 65)
        Me.TitleDOBCheckBox.Name = "TitleDOBCheckBox"
        Me.TitleDOBCheckBox.Size = New System.Drawing.Size(85, 17)
        Me.TitleDOBCheckBox.TabIndex = 8
        Me.TitleDOBCheckBox.Text = "Date of Birth"
        Me.TitleDOBCheckBox.UseVisualStyleBackColor = True
        '
        'TitleDiagCheckBox
        '
        Me.TitleDiagCheckBox.AutoSize = True
        Me.TitleDiagCheckBox.Checked = True
        Me.TitleDiagCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TitleDiagCheckBox.Location = New System.Drawing.Point(144, 88)
        Me.TitleDiagCheckBox.Name = "TitleDiagCheckBox"
        Me.TitleDiagCheckBox.Size = New System.Drawing.Size(72, 17)
        Me.TitleDiagCheckBox.TabIndex = 10
        Me.TitleDiagCheckBox.Text = "Diagnosis"
        Me.TitleDiagCheckBox.UseVisualStyleBackColor = True
        '
        'TitleDOTCheckBox
        '
        Me.TitleDOTCheckBox.AutoSize = True
        Me.TitleDOTCheckBox.Checked = True
        Me.TitleDOTCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TitleDOTCheckBox.Location = New System.Drawing.Point(26, 88)
        Me.TitleDOTCheckBox.Name = "TitleDOTCheckBox"
        Me.TitleDOTCheckBox.Size = New System.Drawing.Size(87, 17)
        Me.TitleDOTCheckBox.TabIndex = 9
        Me.TitleDOTCheckBox.Text = "Testing Date"
        Me.TitleDOTCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.printer
        Me.PictureBox1.Location = New System.Drawing.Point(11, 222)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(327, 224)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(64, 25)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Help"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(640, 256)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form8"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Printing Options"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConsPrintCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents VowelPrintCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StatsPrintCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClusterPrintCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SpeechPrintCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TitleNameCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TitleExaminerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TitleDOBCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TitleDiagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TitleDOTCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TitleAgeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TitleSexCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HeaderExaminerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HeaderDateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HeaderLastNameCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SelectAllPrintCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents DisplayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PhonemeSubstitutionsPrintCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClusterSubstitutionsPrintCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sample_Clusters_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sample_Counts_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sample_Types_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sample_Target_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WordLists_Harmony_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WordLists_Multi_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WordLists_Syllables_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WordLists_clusters_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WordLists_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sample_Harmony_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Sample_Comments_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WordLists_Mono_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument5 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument6 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument7 As System.Drawing.Printing.PrintDocument
End Class
