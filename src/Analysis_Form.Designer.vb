Partial Class Analysis_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
    DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle
    DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle
    DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle
    DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle
    DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle
    Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TabControl1 = New System.Windows.Forms.TabControl
    Me.TabPage1 = New System.Windows.Forms.TabPage
    Me.IPA_DefsDataGridView = New System.Windows.Forms.DataGridView
    Me.TabPage2 = New System.Windows.Forms.TabPage
    Me.ClustersDataGridView = New System.Windows.Forms.DataGridView
    Me.TabPage3 = New System.Windows.Forms.TabPage
    Me.MonoSyllablesDataGridView = New System.Windows.Forms.DataGridView
    Me.TabPage4 = New System.Windows.Forms.TabPage
    Me.ErrorsDataGridView = New System.Windows.Forms.DataGridView
    Me.TabPage5 = New System.Windows.Forms.TabPage
    Me.StatisticsDataGridView = New System.Windows.Forms.DataGridView
    Me.TabPage6 = New System.Windows.Forms.TabPage
    Me.SpeechSampleCopy = New System.Windows.Forms.DataGridView
    Me.TabPage7 = New System.Windows.Forms.TabPage
    Me.Client_InfoDataGridView = New System.Windows.Forms.DataGridView
    Me.TabPage8 = New System.Windows.Forms.TabPage
    Me.Substitutions = New System.Windows.Forms.DataGridView
    Me.TabPage10 = New System.Windows.Forms.TabPage
    Me.DeletionEpenthesis_Substitutions = New System.Windows.Forms.DataGridView
    Me.TabPage9 = New System.Windows.Forms.TabPage
    Me.Rule_List = New System.Windows.Forms.DataGridView
    Me.TabPage11 = New System.Windows.Forms.TabPage
    Me.SelectedLanguage_Phonemes = New System.Windows.Forms.DataGridView
    Me.AffricatesTable = New System.Windows.Forms.DataGridView
    Me.TabPage13 = New System.Windows.Forms.TabPage
    Me.LangDefs_ClustersDataGridView = New System.Windows.Forms.DataGridView
    Me.InitialClustersDataGridview = New System.Windows.Forms.DataGridView
    Me.TabPage12 = New System.Windows.Forms.TabPage
    Me.TempDataGridView = New System.Windows.Forms.DataGridView
    Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.UtteranceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TargetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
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
    Me.UtteranceDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TargetDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SyllablesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ICCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ICCCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.MCCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.MCCCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.FCCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.FCCCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.HarmCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.HarmVDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.RedupDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.CommentsDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IllegalSyllableShapeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IPADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.InitialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.MedialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.FinalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ClustersIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ClustersMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ClustersFDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IPADataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.NumberDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.InitialDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.MedialDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.FinalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TotalDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ClustersIDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ClustersMDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ClustersFDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SubIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SubMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SubFDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.LanguageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IPADefsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.IPAdefsDataSet = New PAL.IPAdefsDataSet
    Me.ClusterDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.InstancesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.InitialDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.FinalDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SubIDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SubMDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SubFDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ClustersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.MonoSyllablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.SyllableShapeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SyllableUtteranceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SyllableNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ErrorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.StatisticsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.UtteranceDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TargetDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SyllablesDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ICCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ICCCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.MCCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.MCCCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.FCCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.FCCCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.HarmCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.HarmVDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.RedupDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.CommentsDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IllegalSyllableShapeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.OmissionEpenthesisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SpeechSampleBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ClientInfo2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.UtteranceSyllableDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TagetSyllableDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.UtteranceShapeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TargetShapeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.PositionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.CompleteUtteranceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.CompleteTargetDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.HarmonyTypeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.EpenthesisDeletionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SubstitutionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.UtteranceSyllableDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TagetSyllableDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.UtteranceShapeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.TargetShapeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.PositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.CompleteUtteranceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.CompleteTargetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.HarmonyTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.EpenthesisDeletionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DeletionEpenthesisSubstitutionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.IPADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.MDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.FDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.RuleListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.IPADataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.InitialDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.PhonemesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Definitions_EnglishDataSet = New PAL.Definitions_EnglishDataSet
    Me.AffricateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Phoneme1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.Phoneme2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.AffricatesTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ClusterDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.ClustersBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.ClusterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.IDDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.InitialConsonantClustersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.AffricatesTableTableAdapter = New PAL.Definitions_EnglishDataSetTableAdapters.AffricatesTableTableAdapter
    Me.PhonemesTableAdapter = New PAL.Definitions_EnglishDataSetTableAdapters.PhonemesTableAdapter
    Me.Initial_Consonant_ClustersTableAdapter = New PAL.Definitions_EnglishDataSetTableAdapters.Initial_Consonant_ClustersTableAdapter
    Me.ClustersTableAdapter1 = New PAL.Definitions_EnglishDataSetTableAdapters.ClustersTableAdapter
    Me.IPADefsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.IPA_DefsTableAdapter = New PAL.IPAdefsDataSetTableAdapters.IPA_DefsTableAdapter
    Me.TableAdapterManager = New PAL.IPAdefsDataSetTableAdapters.TableAdapterManager
    Me.ClustersTableAdapter = New PAL.IPAdefsDataSetTableAdapters.ClustersTableAdapter
    Me.StatisticsTableAdapter = New PAL.IPAdefsDataSetTableAdapters.StatisticsTableAdapter
    Me.MonoSyllablesTableAdapter = New PAL.IPAdefsDataSetTableAdapters.MonoSyllablesTableAdapter
    Me.ErrorsTableAdapter = New PAL.IPAdefsDataSetTableAdapters.ErrorsTableAdapter
    Me.SpeechSampleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Speech_SampleTableAdapter = New PAL.IPAdefsDataSetTableAdapters.Speech_SampleTableAdapter
    Me.Client_Info_2TableAdapter = New PAL.IPAdefsDataSetTableAdapters.Client_Info_2TableAdapter
    Me.SubstitutionsTableAdapter = New PAL.IPAdefsDataSetTableAdapters.SubstitutionsTableAdapter
    Me.Rule_ListTableAdapter = New PAL.IPAdefsDataSetTableAdapters.Rule_ListTableAdapter
    Me.DeletionEpenthesisSubstitutionsTableAdapter = New PAL.IPAdefsDataSetTableAdapters.DeletionEpenthesisSubstitutionsTableAdapter
    Me.TabControl1.SuspendLayout()
    Me.TabPage1.SuspendLayout()
    CType(Me.IPA_DefsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage2.SuspendLayout()
    CType(Me.ClustersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage3.SuspendLayout()
    CType(Me.MonoSyllablesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage4.SuspendLayout()
    CType(Me.ErrorsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage5.SuspendLayout()
    CType(Me.StatisticsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage6.SuspendLayout()
    CType(Me.SpeechSampleCopy, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage7.SuspendLayout()
    CType(Me.Client_InfoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage8.SuspendLayout()
    CType(Me.Substitutions, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage10.SuspendLayout()
    CType(Me.DeletionEpenthesis_Substitutions, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage9.SuspendLayout()
    CType(Me.Rule_List, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage11.SuspendLayout()
    CType(Me.SelectedLanguage_Phonemes, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AffricatesTable, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage13.SuspendLayout()
    CType(Me.LangDefs_ClustersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InitialClustersDataGridview, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage12.SuspendLayout()
    CType(Me.TempDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IPADefsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IPAdefsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ClustersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MonoSyllablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ErrorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.StatisticsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpeechSampleBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ClientInfo2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SubstitutionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DeletionEpenthesisSubstitutionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RuleListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PhonemesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Definitions_EnglishDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AffricatesTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ClustersBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InitialConsonantClustersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IPADefsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpeechSampleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'DataGridViewTextBoxColumn13
    '
    Me.DataGridViewTextBoxColumn13.DataPropertyName = "Syllable Shape"
    Me.DataGridViewTextBoxColumn13.HeaderText = "Syllable Shape"
    Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
    '
    'DataGridViewTextBoxColumn14
    '
    Me.DataGridViewTextBoxColumn14.DataPropertyName = "Syllable Utterance"
    Me.DataGridViewTextBoxColumn14.HeaderText = "Syllable Utterance"
    Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
    '
    'DataGridViewTextBoxColumn15
    '
    Me.DataGridViewTextBoxColumn15.DataPropertyName = "Line number"
    Me.DataGridViewTextBoxColumn15.HeaderText = "Line number"
    Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
    '
    'DataGridViewTextBoxColumn16
    '
    Me.DataGridViewTextBoxColumn16.DataPropertyName = "Syllable Number"
    Me.DataGridViewTextBoxColumn16.HeaderText = "Syllable Number"
    Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
    '
    'TabControl1
    '
    Me.TabControl1.Controls.Add(Me.TabPage1)
    Me.TabControl1.Controls.Add(Me.TabPage2)
    Me.TabControl1.Controls.Add(Me.TabPage3)
    Me.TabControl1.Controls.Add(Me.TabPage4)
    Me.TabControl1.Controls.Add(Me.TabPage5)
    Me.TabControl1.Controls.Add(Me.TabPage6)
    Me.TabControl1.Controls.Add(Me.TabPage7)
    Me.TabControl1.Controls.Add(Me.TabPage8)
    Me.TabControl1.Controls.Add(Me.TabPage10)
    Me.TabControl1.Controls.Add(Me.TabPage9)
    Me.TabControl1.Controls.Add(Me.TabPage11)
    Me.TabControl1.Controls.Add(Me.TabPage13)
    Me.TabControl1.Controls.Add(Me.TabPage12)
    Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Left
    Me.TabControl1.Location = New System.Drawing.Point(0, 0)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(957, 465)
    Me.TabControl1.TabIndex = 5
    '
    'TabPage1
    '
    Me.TabPage1.Controls.Add(Me.IPA_DefsDataGridView)
    Me.TabPage1.Location = New System.Drawing.Point(4, 22)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage1.Size = New System.Drawing.Size(949, 439)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "IPA"
    Me.TabPage1.UseVisualStyleBackColor = True
    '
    'IPA_DefsDataGridView
    '
    Me.IPA_DefsDataGridView.AutoGenerateColumns = False
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.IPA_DefsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
    Me.IPA_DefsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.IPA_DefsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IPADataGridViewTextBoxColumn2, Me.NumberDataGridViewTextBoxColumn3, Me.IDDataGridViewTextBoxColumn2, Me.InitialDataGridViewTextBoxColumn1, Me.MedialDataGridViewTextBoxColumn1, Me.FinalDataGridViewTextBoxColumn1, Me.TotalDataGridViewTextBoxColumn1, Me.ClustersIDataGridViewTextBoxColumn1, Me.ClustersMDataGridViewTextBoxColumn1, Me.ClustersFDataGridViewTextBoxColumn1, Me.SubIDataGridViewTextBoxColumn, Me.SubMDataGridViewTextBoxColumn, Me.SubFDataGridViewTextBoxColumn, Me.LanguageDataGridViewTextBoxColumn})
    Me.IPA_DefsDataGridView.DataSource = Me.IPADefsBindingSource1
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.IPA_DefsDataGridView.DefaultCellStyle = DataGridViewCellStyle2
    Me.IPA_DefsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.IPA_DefsDataGridView.Location = New System.Drawing.Point(3, 3)
    Me.IPA_DefsDataGridView.Name = "IPA_DefsDataGridView"
    Me.IPA_DefsDataGridView.RightToLeft = System.Windows.Forms.RightToLeft.No
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.IPA_DefsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
    Me.IPA_DefsDataGridView.Size = New System.Drawing.Size(943, 433)
    Me.IPA_DefsDataGridView.TabIndex = 3
    '
    'TabPage2
    '
    Me.TabPage2.Controls.Add(Me.ClustersDataGridView)
    Me.TabPage2.Location = New System.Drawing.Point(4, 22)
    Me.TabPage2.Name = "TabPage2"
    Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage2.Size = New System.Drawing.Size(949, 439)
    Me.TabPage2.TabIndex = 1
    Me.TabPage2.Text = "Clusters"
    Me.TabPage2.UseVisualStyleBackColor = True
    '
    'ClustersDataGridView
    '
    Me.ClustersDataGridView.AutoGenerateColumns = False
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.ClustersDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
    Me.ClustersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.ClustersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClusterDataGridViewTextBoxColumn1, Me.InstancesDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn6, Me.InitialDataGridViewTextBoxColumn3, Me.FinalDataGridViewTextBoxColumn2, Me.SubIDataGridViewTextBoxColumn1, Me.SubMDataGridViewTextBoxColumn1, Me.SubFDataGridViewTextBoxColumn1})
    Me.ClustersDataGridView.DataSource = Me.ClustersBindingSource
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.ClustersDataGridView.DefaultCellStyle = DataGridViewCellStyle5
    Me.ClustersDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ClustersDataGridView.Location = New System.Drawing.Point(3, 3)
    Me.ClustersDataGridView.Name = "ClustersDataGridView"
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.ClustersDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
    Me.ClustersDataGridView.Size = New System.Drawing.Size(943, 433)
    Me.ClustersDataGridView.TabIndex = 3
    '
    'TabPage3
    '
    Me.TabPage3.Controls.Add(Me.MonoSyllablesDataGridView)
    Me.TabPage3.Location = New System.Drawing.Point(4, 22)
    Me.TabPage3.Name = "TabPage3"
    Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage3.Size = New System.Drawing.Size(949, 439)
    Me.TabPage3.TabIndex = 2
    Me.TabPage3.Text = "Syllable Types"
    Me.TabPage3.UseVisualStyleBackColor = True
    '
    'MonoSyllablesDataGridView
    '
    Me.MonoSyllablesDataGridView.AutoGenerateColumns = False
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.MonoSyllablesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
    Me.MonoSyllablesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.MonoSyllablesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
    Me.MonoSyllablesDataGridView.DataSource = Me.MonoSyllablesBindingSource
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.MonoSyllablesDataGridView.DefaultCellStyle = DataGridViewCellStyle8
    Me.MonoSyllablesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.MonoSyllablesDataGridView.Location = New System.Drawing.Point(3, 3)
    Me.MonoSyllablesDataGridView.Name = "MonoSyllablesDataGridView"
    DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.MonoSyllablesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
    Me.MonoSyllablesDataGridView.Size = New System.Drawing.Size(943, 433)
    Me.MonoSyllablesDataGridView.TabIndex = 3
    '
    'TabPage4
    '
    Me.TabPage4.Controls.Add(Me.ErrorsDataGridView)
    Me.TabPage4.Location = New System.Drawing.Point(4, 22)
    Me.TabPage4.Name = "TabPage4"
    Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage4.Size = New System.Drawing.Size(949, 439)
    Me.TabPage4.TabIndex = 3
    Me.TabPage4.Text = "Shapes"
    Me.TabPage4.UseVisualStyleBackColor = True
    '
    'ErrorsDataGridView
    '
    Me.ErrorsDataGridView.AutoGenerateColumns = False
    DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.ErrorsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
    Me.ErrorsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.ErrorsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SyllableShapeDataGridViewTextBoxColumn, Me.SyllableUtteranceDataGridViewTextBoxColumn, Me.SyllableNumberDataGridViewTextBoxColumn})
    Me.ErrorsDataGridView.DataSource = Me.ErrorsBindingSource
    DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.ErrorsDataGridView.DefaultCellStyle = DataGridViewCellStyle11
    Me.ErrorsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ErrorsDataGridView.Location = New System.Drawing.Point(3, 3)
    Me.ErrorsDataGridView.Name = "ErrorsDataGridView"
    DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.ErrorsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
    Me.ErrorsDataGridView.Size = New System.Drawing.Size(943, 433)
    Me.ErrorsDataGridView.TabIndex = 3
    '
    'TabPage5
    '
    Me.TabPage5.Controls.Add(Me.StatisticsDataGridView)
    Me.TabPage5.Location = New System.Drawing.Point(4, 22)
    Me.TabPage5.Name = "TabPage5"
    Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage5.Size = New System.Drawing.Size(949, 439)
    Me.TabPage5.TabIndex = 4
    Me.TabPage5.Text = "Stats"
    Me.TabPage5.UseVisualStyleBackColor = True
    '
    'StatisticsDataGridView
    '
    Me.StatisticsDataGridView.AutoGenerateColumns = False
    DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.StatisticsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
    Me.StatisticsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.StatisticsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
    Me.StatisticsDataGridView.DataSource = Me.StatisticsBindingSource
    DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.StatisticsDataGridView.DefaultCellStyle = DataGridViewCellStyle14
    Me.StatisticsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.StatisticsDataGridView.Location = New System.Drawing.Point(3, 3)
    Me.StatisticsDataGridView.Name = "StatisticsDataGridView"
    DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.StatisticsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
    Me.StatisticsDataGridView.Size = New System.Drawing.Size(943, 433)
    Me.StatisticsDataGridView.TabIndex = 3
    '
    'TabPage6
    '
    Me.TabPage6.Controls.Add(Me.SpeechSampleCopy)
    Me.TabPage6.Location = New System.Drawing.Point(4, 22)
    Me.TabPage6.Name = "TabPage6"
    Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage6.Size = New System.Drawing.Size(949, 439)
    Me.TabPage6.TabIndex = 5
    Me.TabPage6.Text = "Utterances"
    Me.TabPage6.UseVisualStyleBackColor = True
    '
    'SpeechSampleCopy
    '
    Me.SpeechSampleCopy.AllowUserToDeleteRows = False
    Me.SpeechSampleCopy.AutoGenerateColumns = False
    Me.SpeechSampleCopy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.SpeechSampleCopy.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UtteranceDataGridViewTextBoxColumn3, Me.TargetDataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn23, Me.SyllablesDataGridViewTextBoxColumn2, Me.ICCDataGridViewTextBoxColumn2, Me.ICCCDataGridViewTextBoxColumn2, Me.MCCDataGridViewTextBoxColumn2, Me.MCCCDataGridViewTextBoxColumn2, Me.FCCDataGridViewTextBoxColumn2, Me.FCCCDataGridViewTextBoxColumn2, Me.SyllablesGlottalStopsDataGridViewTextBoxColumn2, Me.HarmCDataGridViewTextBoxColumn2, Me.HarmVDataGridViewTextBoxColumn2, Me.RedupDataGridViewTextBoxColumn2, Me.CommentsDataGridViewTextBoxColumn2, Me.IllegalSyllableShapeDataGridViewTextBoxColumn1, Me.OmissionEpenthesisDataGridViewTextBoxColumn})
    Me.SpeechSampleCopy.DataSource = Me.SpeechSampleBindingSource1
    Me.SpeechSampleCopy.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SpeechSampleCopy.Location = New System.Drawing.Point(3, 3)
    Me.SpeechSampleCopy.Name = "SpeechSampleCopy"
    Me.SpeechSampleCopy.Size = New System.Drawing.Size(943, 433)
    Me.SpeechSampleCopy.TabIndex = 0
    '
    'TabPage7
    '
    Me.TabPage7.Controls.Add(Me.Client_InfoDataGridView)
    Me.TabPage7.Location = New System.Drawing.Point(4, 22)
    Me.TabPage7.Name = "TabPage7"
    Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage7.Size = New System.Drawing.Size(949, 439)
    Me.TabPage7.TabIndex = 6
    Me.TabPage7.Text = "Client Info"
    Me.TabPage7.UseVisualStyleBackColor = True
    '
    'Client_InfoDataGridView
    '
    Me.Client_InfoDataGridView.AutoGenerateColumns = False
    Me.Client_InfoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.Client_InfoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
    Me.Client_InfoDataGridView.DataSource = Me.ClientInfo2BindingSource
    Me.Client_InfoDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Client_InfoDataGridView.Location = New System.Drawing.Point(3, 3)
    Me.Client_InfoDataGridView.Name = "Client_InfoDataGridView"
    Me.Client_InfoDataGridView.Size = New System.Drawing.Size(943, 433)
    Me.Client_InfoDataGridView.TabIndex = 0
    '
    'TabPage8
    '
    Me.TabPage8.Controls.Add(Me.Substitutions)
    Me.TabPage8.Location = New System.Drawing.Point(4, 22)
    Me.TabPage8.Name = "TabPage8"
    Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage8.Size = New System.Drawing.Size(949, 439)
    Me.TabPage8.TabIndex = 7
    Me.TabPage8.Text = "Substitutions"
    Me.TabPage8.UseVisualStyleBackColor = True
    '
    'Substitutions
    '
    Me.Substitutions.AutoGenerateColumns = False
    Me.Substitutions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.Substitutions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UtteranceSyllableDataGridViewTextBoxColumn1, Me.TagetSyllableDataGridViewTextBoxColumn1, Me.UtteranceShapeDataGridViewTextBoxColumn1, Me.TargetShapeDataGridViewTextBoxColumn1, Me.PositionDataGridViewTextBoxColumn1, Me.CompleteUtteranceDataGridViewTextBoxColumn1, Me.CompleteTargetDataGridViewTextBoxColumn1, Me.HarmonyTypeDataGridViewTextBoxColumn1, Me.EpenthesisDeletionDataGridViewTextBoxColumn1})
    Me.Substitutions.DataSource = Me.SubstitutionsBindingSource
    Me.Substitutions.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Substitutions.Location = New System.Drawing.Point(3, 3)
    Me.Substitutions.Name = "Substitutions"
    Me.Substitutions.Size = New System.Drawing.Size(943, 433)
    Me.Substitutions.TabIndex = 0
    '
    'TabPage10
    '
    Me.TabPage10.Controls.Add(Me.DeletionEpenthesis_Substitutions)
    Me.TabPage10.Location = New System.Drawing.Point(4, 22)
    Me.TabPage10.Name = "TabPage10"
    Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage10.Size = New System.Drawing.Size(949, 439)
    Me.TabPage10.TabIndex = 9
    Me.TabPage10.Text = "Epethesis/Deletion Substitutions"
    Me.TabPage10.UseVisualStyleBackColor = True
    '
    'DeletionEpenthesis_Substitutions
    '
    Me.DeletionEpenthesis_Substitutions.AutoGenerateColumns = False
    Me.DeletionEpenthesis_Substitutions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DeletionEpenthesis_Substitutions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UtteranceSyllableDataGridViewTextBoxColumn, Me.TagetSyllableDataGridViewTextBoxColumn, Me.UtteranceShapeDataGridViewTextBoxColumn, Me.TargetShapeDataGridViewTextBoxColumn, Me.PositionDataGridViewTextBoxColumn, Me.CompleteUtteranceDataGridViewTextBoxColumn, Me.CompleteTargetDataGridViewTextBoxColumn, Me.HarmonyTypeDataGridViewTextBoxColumn, Me.EpenthesisDeletionDataGridViewTextBoxColumn})
    Me.DeletionEpenthesis_Substitutions.DataSource = Me.DeletionEpenthesisSubstitutionsBindingSource
    Me.DeletionEpenthesis_Substitutions.Dock = System.Windows.Forms.DockStyle.Fill
    Me.DeletionEpenthesis_Substitutions.Location = New System.Drawing.Point(3, 3)
    Me.DeletionEpenthesis_Substitutions.Name = "DeletionEpenthesis_Substitutions"
    Me.DeletionEpenthesis_Substitutions.Size = New System.Drawing.Size(943, 433)
    Me.DeletionEpenthesis_Substitutions.TabIndex = 0
    '
    'TabPage9
    '
    Me.TabPage9.Controls.Add(Me.Rule_List)
    Me.TabPage9.Location = New System.Drawing.Point(4, 22)
    Me.TabPage9.Name = "TabPage9"
    Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage9.Size = New System.Drawing.Size(949, 439)
    Me.TabPage9.TabIndex = 8
    Me.TabPage9.Text = "Rule List"
    Me.TabPage9.UseVisualStyleBackColor = True
    '
    'Rule_List
    '
    Me.Rule_List.AutoGenerateColumns = False
    Me.Rule_List.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.Rule_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IPADataGridViewTextBoxColumn1, Me.IDataGridViewTextBoxColumn, Me.MDataGridViewTextBoxColumn, Me.FDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn1})
    Me.Rule_List.DataSource = Me.RuleListBindingSource
    Me.Rule_List.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Rule_List.Location = New System.Drawing.Point(3, 3)
    Me.Rule_List.Name = "Rule_List"
    Me.Rule_List.Size = New System.Drawing.Size(943, 433)
    Me.Rule_List.TabIndex = 0
    '
    'TabPage11
    '
    Me.TabPage11.Controls.Add(Me.SelectedLanguage_Phonemes)
    Me.TabPage11.Controls.Add(Me.AffricatesTable)
    Me.TabPage11.Location = New System.Drawing.Point(4, 22)
    Me.TabPage11.Name = "TabPage11"
    Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage11.Size = New System.Drawing.Size(949, 439)
    Me.TabPage11.TabIndex = 10
    Me.TabPage11.Text = "Language Definitions"
    Me.TabPage11.UseVisualStyleBackColor = True
    '
    'SelectedLanguage_Phonemes
    '
    Me.SelectedLanguage_Phonemes.AutoGenerateColumns = False
    Me.SelectedLanguage_Phonemes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.SelectedLanguage_Phonemes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IPADataGridViewTextBoxColumn3, Me.InitialDataGridViewTextBoxColumn2, Me.IDDataGridViewTextBoxColumn4})
    Me.SelectedLanguage_Phonemes.DataSource = Me.PhonemesBindingSource
    Me.SelectedLanguage_Phonemes.Dock = System.Windows.Forms.DockStyle.Left
    Me.SelectedLanguage_Phonemes.Location = New System.Drawing.Point(451, 3)
    Me.SelectedLanguage_Phonemes.Name = "SelectedLanguage_Phonemes"
    Me.SelectedLanguage_Phonemes.Size = New System.Drawing.Size(346, 433)
    Me.SelectedLanguage_Phonemes.TabIndex = 1
    '
    'AffricatesTable
    '
    Me.AffricatesTable.AutoGenerateColumns = False
    Me.AffricatesTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.AffricatesTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AffricateDataGridViewTextBoxColumn, Me.Phoneme1DataGridViewTextBoxColumn, Me.Phoneme2DataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn3})
    Me.AffricatesTable.DataSource = Me.AffricatesTableBindingSource
    Me.AffricatesTable.Dock = System.Windows.Forms.DockStyle.Left
    Me.AffricatesTable.Location = New System.Drawing.Point(3, 3)
    Me.AffricatesTable.Name = "AffricatesTable"
    Me.AffricatesTable.Size = New System.Drawing.Size(448, 433)
    Me.AffricatesTable.TabIndex = 0
    '
    'TabPage13
    '
    Me.TabPage13.Controls.Add(Me.LangDefs_ClustersDataGridView)
    Me.TabPage13.Controls.Add(Me.InitialClustersDataGridview)
    Me.TabPage13.Location = New System.Drawing.Point(4, 22)
    Me.TabPage13.Name = "TabPage13"
    Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage13.Size = New System.Drawing.Size(949, 439)
    Me.TabPage13.TabIndex = 12
    Me.TabPage13.Text = "Language Definitions 2"
    Me.TabPage13.UseVisualStyleBackColor = True
    '
    'LangDefs_ClustersDataGridView
    '
    Me.LangDefs_ClustersDataGridView.AutoGenerateColumns = False
    Me.LangDefs_ClustersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.LangDefs_ClustersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClusterDataGridViewTextBoxColumn2, Me.IDDataGridViewTextBoxColumn7})
    Me.LangDefs_ClustersDataGridView.DataSource = Me.ClustersBindingSource1
    Me.LangDefs_ClustersDataGridView.Dock = System.Windows.Forms.DockStyle.Left
    Me.LangDefs_ClustersDataGridView.Location = New System.Drawing.Point(252, 3)
    Me.LangDefs_ClustersDataGridView.Name = "LangDefs_ClustersDataGridView"
    Me.LangDefs_ClustersDataGridView.Size = New System.Drawing.Size(243, 433)
    Me.LangDefs_ClustersDataGridView.TabIndex = 3
    '
    'InitialClustersDataGridview
    '
    Me.InitialClustersDataGridview.AutoGenerateColumns = False
    Me.InitialClustersDataGridview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.InitialClustersDataGridview.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClusterDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn5})
    Me.InitialClustersDataGridview.DataSource = Me.InitialConsonantClustersBindingSource
    Me.InitialClustersDataGridview.Dock = System.Windows.Forms.DockStyle.Left
    Me.InitialClustersDataGridview.Location = New System.Drawing.Point(3, 3)
    Me.InitialClustersDataGridview.Name = "InitialClustersDataGridview"
    Me.InitialClustersDataGridview.Size = New System.Drawing.Size(249, 433)
    Me.InitialClustersDataGridview.TabIndex = 2
    '
    'TabPage12
    '
    Me.TabPage12.Controls.Add(Me.TempDataGridView)
    Me.TabPage12.Location = New System.Drawing.Point(4, 22)
    Me.TabPage12.Name = "TabPage12"
    Me.TabPage12.Size = New System.Drawing.Size(949, 439)
    Me.TabPage12.TabIndex = 11
    Me.TabPage12.Text = "Temp"
    Me.TabPage12.UseVisualStyleBackColor = True
    '
    'TempDataGridView
    '
    Me.TempDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.TempDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
    Me.TempDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TempDataGridView.Location = New System.Drawing.Point(0, 0)
    Me.TempDataGridView.Name = "TempDataGridView"
    Me.TempDataGridView.Size = New System.Drawing.Size(949, 439)
    Me.TempDataGridView.TabIndex = 0
    '
    'Column1
    '
    Me.Column1.HeaderText = "Column1"
    Me.Column1.Name = "Column1"
    '
    'Column2
    '
    Me.Column2.HeaderText = "Column2"
    Me.Column2.Name = "Column2"
    '
    'DataGridViewTextBoxColumn21
    '
    Me.DataGridViewTextBoxColumn21.DataPropertyName = "Utterance Syllable"
    Me.DataGridViewTextBoxColumn21.HeaderText = "Utterance Syllable"
    Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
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
    'DataGridViewTextBoxColumn20
    '
    Me.DataGridViewTextBoxColumn20.DataPropertyName = "CV's"
    Me.DataGridViewTextBoxColumn20.HeaderText = "CV's"
    Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
    '
    'SyllablesDataGridViewTextBoxColumn
    '
    Me.SyllablesDataGridViewTextBoxColumn.DataPropertyName = "Syllables"
    Me.SyllablesDataGridViewTextBoxColumn.HeaderText = "Syllables"
    Me.SyllablesDataGridViewTextBoxColumn.Name = "SyllablesDataGridViewTextBoxColumn"
    '
    'ICCDataGridViewTextBoxColumn
    '
    Me.ICCDataGridViewTextBoxColumn.DataPropertyName = "ICC"
    Me.ICCDataGridViewTextBoxColumn.HeaderText = "ICC"
    Me.ICCDataGridViewTextBoxColumn.Name = "ICCDataGridViewTextBoxColumn"
    '
    'ICCCDataGridViewTextBoxColumn
    '
    Me.ICCCDataGridViewTextBoxColumn.DataPropertyName = "ICCC"
    Me.ICCCDataGridViewTextBoxColumn.HeaderText = "ICCC"
    Me.ICCCDataGridViewTextBoxColumn.Name = "ICCCDataGridViewTextBoxColumn"
    '
    'MCCDataGridViewTextBoxColumn
    '
    Me.MCCDataGridViewTextBoxColumn.DataPropertyName = "MCC"
    Me.MCCDataGridViewTextBoxColumn.HeaderText = "MCC"
    Me.MCCDataGridViewTextBoxColumn.Name = "MCCDataGridViewTextBoxColumn"
    '
    'MCCCDataGridViewTextBoxColumn
    '
    Me.MCCCDataGridViewTextBoxColumn.DataPropertyName = "MCCC"
    Me.MCCCDataGridViewTextBoxColumn.HeaderText = "MCCC"
    Me.MCCCDataGridViewTextBoxColumn.Name = "MCCCDataGridViewTextBoxColumn"
    '
    'FCCDataGridViewTextBoxColumn
    '
    Me.FCCDataGridViewTextBoxColumn.DataPropertyName = "FCC"
    Me.FCCDataGridViewTextBoxColumn.HeaderText = "FCC"
    Me.FCCDataGridViewTextBoxColumn.Name = "FCCDataGridViewTextBoxColumn"
    '
    'FCCCDataGridViewTextBoxColumn
    '
    Me.FCCCDataGridViewTextBoxColumn.DataPropertyName = "FCCC"
    Me.FCCCDataGridViewTextBoxColumn.HeaderText = "FCCC"
    Me.FCCCDataGridViewTextBoxColumn.Name = "FCCCDataGridViewTextBoxColumn"
    '
    'SyllablesGlottalStopsDataGridViewTextBoxColumn
    '
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn.DataPropertyName = "Syllables Glottal Stops"
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn.HeaderText = "Syllables Glottal Stops"
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn.Name = "SyllablesGlottalStopsDataGridViewTextBoxColumn"
    '
    'HarmCDataGridViewTextBoxColumn
    '
    Me.HarmCDataGridViewTextBoxColumn.DataPropertyName = "HarmC"
    Me.HarmCDataGridViewTextBoxColumn.HeaderText = "HarmC"
    Me.HarmCDataGridViewTextBoxColumn.Name = "HarmCDataGridViewTextBoxColumn"
    '
    'HarmVDataGridViewTextBoxColumn
    '
    Me.HarmVDataGridViewTextBoxColumn.DataPropertyName = "HarmV"
    Me.HarmVDataGridViewTextBoxColumn.HeaderText = "HarmV"
    Me.HarmVDataGridViewTextBoxColumn.Name = "HarmVDataGridViewTextBoxColumn"
    '
    'RedupDataGridViewTextBoxColumn
    '
    Me.RedupDataGridViewTextBoxColumn.DataPropertyName = "Redup"
    Me.RedupDataGridViewTextBoxColumn.HeaderText = "Redup"
    Me.RedupDataGridViewTextBoxColumn.Name = "RedupDataGridViewTextBoxColumn"
    '
    'CommentsDataGridViewTextBoxColumn
    '
    Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "Comments"
    Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Comments"
    Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
    '
    'UtteranceDataGridViewTextBoxColumn2
    '
    Me.UtteranceDataGridViewTextBoxColumn2.DataPropertyName = "Utterance"
    Me.UtteranceDataGridViewTextBoxColumn2.HeaderText = "Utterance"
    Me.UtteranceDataGridViewTextBoxColumn2.Name = "UtteranceDataGridViewTextBoxColumn2"
    '
    'TargetDataGridViewTextBoxColumn1
    '
    Me.TargetDataGridViewTextBoxColumn1.DataPropertyName = "Target"
    Me.TargetDataGridViewTextBoxColumn1.HeaderText = "Target"
    Me.TargetDataGridViewTextBoxColumn1.Name = "TargetDataGridViewTextBoxColumn1"
    '
    'DataGridViewTextBoxColumn22
    '
    Me.DataGridViewTextBoxColumn22.DataPropertyName = "CV's"
    Me.DataGridViewTextBoxColumn22.HeaderText = "CV's"
    Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
    '
    'SyllablesDataGridViewTextBoxColumn1
    '
    Me.SyllablesDataGridViewTextBoxColumn1.DataPropertyName = "Syllables"
    Me.SyllablesDataGridViewTextBoxColumn1.HeaderText = "Syllables"
    Me.SyllablesDataGridViewTextBoxColumn1.Name = "SyllablesDataGridViewTextBoxColumn1"
    '
    'ICCDataGridViewTextBoxColumn1
    '
    Me.ICCDataGridViewTextBoxColumn1.DataPropertyName = "ICC"
    Me.ICCDataGridViewTextBoxColumn1.HeaderText = "ICC"
    Me.ICCDataGridViewTextBoxColumn1.Name = "ICCDataGridViewTextBoxColumn1"
    '
    'ICCCDataGridViewTextBoxColumn1
    '
    Me.ICCCDataGridViewTextBoxColumn1.DataPropertyName = "ICCC"
    Me.ICCCDataGridViewTextBoxColumn1.HeaderText = "ICCC"
    Me.ICCCDataGridViewTextBoxColumn1.Name = "ICCCDataGridViewTextBoxColumn1"
    '
    'MCCDataGridViewTextBoxColumn1
    '
    Me.MCCDataGridViewTextBoxColumn1.DataPropertyName = "MCC"
    Me.MCCDataGridViewTextBoxColumn1.HeaderText = "MCC"
    Me.MCCDataGridViewTextBoxColumn1.Name = "MCCDataGridViewTextBoxColumn1"
    '
    'MCCCDataGridViewTextBoxColumn1
    '
    Me.MCCCDataGridViewTextBoxColumn1.DataPropertyName = "MCCC"
    Me.MCCCDataGridViewTextBoxColumn1.HeaderText = "MCCC"
    Me.MCCCDataGridViewTextBoxColumn1.Name = "MCCCDataGridViewTextBoxColumn1"
    '
    'FCCDataGridViewTextBoxColumn1
    '
    Me.FCCDataGridViewTextBoxColumn1.DataPropertyName = "FCC"
    Me.FCCDataGridViewTextBoxColumn1.HeaderText = "FCC"
    Me.FCCDataGridViewTextBoxColumn1.Name = "FCCDataGridViewTextBoxColumn1"
    '
    'FCCCDataGridViewTextBoxColumn1
    '
    Me.FCCCDataGridViewTextBoxColumn1.DataPropertyName = "FCCC"
    Me.FCCCDataGridViewTextBoxColumn1.HeaderText = "FCCC"
    Me.FCCCDataGridViewTextBoxColumn1.Name = "FCCCDataGridViewTextBoxColumn1"
    '
    'SyllablesGlottalStopsDataGridViewTextBoxColumn1
    '
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn1.DataPropertyName = "Syllables Glottal Stops"
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn1.HeaderText = "Syllables Glottal Stops"
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn1.Name = "SyllablesGlottalStopsDataGridViewTextBoxColumn1"
    '
    'HarmCDataGridViewTextBoxColumn1
    '
    Me.HarmCDataGridViewTextBoxColumn1.DataPropertyName = "HarmC"
    Me.HarmCDataGridViewTextBoxColumn1.HeaderText = "HarmC"
    Me.HarmCDataGridViewTextBoxColumn1.Name = "HarmCDataGridViewTextBoxColumn1"
    '
    'HarmVDataGridViewTextBoxColumn1
    '
    Me.HarmVDataGridViewTextBoxColumn1.DataPropertyName = "HarmV"
    Me.HarmVDataGridViewTextBoxColumn1.HeaderText = "HarmV"
    Me.HarmVDataGridViewTextBoxColumn1.Name = "HarmVDataGridViewTextBoxColumn1"
    '
    'RedupDataGridViewTextBoxColumn1
    '
    Me.RedupDataGridViewTextBoxColumn1.DataPropertyName = "Redup"
    Me.RedupDataGridViewTextBoxColumn1.HeaderText = "Redup"
    Me.RedupDataGridViewTextBoxColumn1.Name = "RedupDataGridViewTextBoxColumn1"
    '
    'CommentsDataGridViewTextBoxColumn1
    '
    Me.CommentsDataGridViewTextBoxColumn1.DataPropertyName = "Comments"
    Me.CommentsDataGridViewTextBoxColumn1.HeaderText = "Comments"
    Me.CommentsDataGridViewTextBoxColumn1.Name = "CommentsDataGridViewTextBoxColumn1"
    '
    'IllegalSyllableShapeDataGridViewTextBoxColumn
    '
    Me.IllegalSyllableShapeDataGridViewTextBoxColumn.DataPropertyName = "Illegal Syllable Shape"
    Me.IllegalSyllableShapeDataGridViewTextBoxColumn.HeaderText = "Illegal Syllable Shape"
    Me.IllegalSyllableShapeDataGridViewTextBoxColumn.Name = "IllegalSyllableShapeDataGridViewTextBoxColumn"
    '
    'IPADataGridViewTextBoxColumn
    '
    Me.IPADataGridViewTextBoxColumn.DataPropertyName = "IPA"
    Me.IPADataGridViewTextBoxColumn.HeaderText = "IPA"
    Me.IPADataGridViewTextBoxColumn.Name = "IPADataGridViewTextBoxColumn"
    '
    'NumberDataGridViewTextBoxColumn
    '
    Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
    Me.NumberDataGridViewTextBoxColumn.HeaderText = "Number"
    Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
    '
    'IDDataGridViewTextBoxColumn
    '
    Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
    Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
    Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
    '
    'InitialDataGridViewTextBoxColumn
    '
    Me.InitialDataGridViewTextBoxColumn.DataPropertyName = "Initial"
    Me.InitialDataGridViewTextBoxColumn.HeaderText = "Initial"
    Me.InitialDataGridViewTextBoxColumn.Name = "InitialDataGridViewTextBoxColumn"
    '
    'MedialDataGridViewTextBoxColumn
    '
    Me.MedialDataGridViewTextBoxColumn.DataPropertyName = "Medial"
    Me.MedialDataGridViewTextBoxColumn.HeaderText = "Medial"
    Me.MedialDataGridViewTextBoxColumn.Name = "MedialDataGridViewTextBoxColumn"
    '
    'FinalDataGridViewTextBoxColumn
    '
    Me.FinalDataGridViewTextBoxColumn.DataPropertyName = "Final"
    Me.FinalDataGridViewTextBoxColumn.HeaderText = "Final"
    Me.FinalDataGridViewTextBoxColumn.Name = "FinalDataGridViewTextBoxColumn"
    '
    'TotalDataGridViewTextBoxColumn
    '
    Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
    Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
    Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
    '
    'ClustersIDataGridViewTextBoxColumn
    '
    Me.ClustersIDataGridViewTextBoxColumn.DataPropertyName = "ClustersI"
    Me.ClustersIDataGridViewTextBoxColumn.HeaderText = "ClustersI"
    Me.ClustersIDataGridViewTextBoxColumn.Name = "ClustersIDataGridViewTextBoxColumn"
    '
    'ClustersMDataGridViewTextBoxColumn
    '
    Me.ClustersMDataGridViewTextBoxColumn.DataPropertyName = "ClustersM"
    Me.ClustersMDataGridViewTextBoxColumn.HeaderText = "ClustersM"
    Me.ClustersMDataGridViewTextBoxColumn.Name = "ClustersMDataGridViewTextBoxColumn"
    '
    'ClustersFDataGridViewTextBoxColumn
    '
    Me.ClustersFDataGridViewTextBoxColumn.DataPropertyName = "ClustersF"
    Me.ClustersFDataGridViewTextBoxColumn.HeaderText = "ClustersF"
    Me.ClustersFDataGridViewTextBoxColumn.Name = "ClustersFDataGridViewTextBoxColumn"
    '
    'DataGridViewTextBoxColumn24
    '
    Me.DataGridViewTextBoxColumn24.DataPropertyName = "IPA"
    Me.DataGridViewTextBoxColumn24.HeaderText = "IPA"
    Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
    '
    'DataGridViewTextBoxColumn25
    '
    Me.DataGridViewTextBoxColumn25.DataPropertyName = "Number"
    Me.DataGridViewTextBoxColumn25.HeaderText = "Number"
    Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
    '
    'DataGridViewTextBoxColumn26
    '
    Me.DataGridViewTextBoxColumn26.DataPropertyName = "ID"
    Me.DataGridViewTextBoxColumn26.HeaderText = "ID"
    Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
    '
    'DataGridViewTextBoxColumn27
    '
    Me.DataGridViewTextBoxColumn27.DataPropertyName = "Initial"
    Me.DataGridViewTextBoxColumn27.HeaderText = "Initial"
    Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
    '
    'DataGridViewTextBoxColumn28
    '
    Me.DataGridViewTextBoxColumn28.DataPropertyName = "Medial"
    Me.DataGridViewTextBoxColumn28.HeaderText = "Medial"
    Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
    '
    'DataGridViewTextBoxColumn29
    '
    Me.DataGridViewTextBoxColumn29.DataPropertyName = "Final"
    Me.DataGridViewTextBoxColumn29.HeaderText = "Final"
    Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
    '
    'DataGridViewTextBoxColumn30
    '
    Me.DataGridViewTextBoxColumn30.DataPropertyName = "Total"
    Me.DataGridViewTextBoxColumn30.HeaderText = "Total"
    Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
    '
    'DataGridViewTextBoxColumn31
    '
    Me.DataGridViewTextBoxColumn31.DataPropertyName = "ClustersI"
    Me.DataGridViewTextBoxColumn31.HeaderText = "ClustersI"
    Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
    '
    'DataGridViewTextBoxColumn32
    '
    Me.DataGridViewTextBoxColumn32.DataPropertyName = "ClustersM"
    Me.DataGridViewTextBoxColumn32.HeaderText = "ClustersM"
    Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
    '
    'DataGridViewTextBoxColumn33
    '
    Me.DataGridViewTextBoxColumn33.DataPropertyName = "ClustersF"
    Me.DataGridViewTextBoxColumn33.HeaderText = "ClustersF"
    Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
    '
    'DataGridViewTextBoxColumn34
    '
    Me.DataGridViewTextBoxColumn34.DataPropertyName = "Sub I"
    Me.DataGridViewTextBoxColumn34.HeaderText = "Sub I"
    Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
    '
    'DataGridViewTextBoxColumn35
    '
    Me.DataGridViewTextBoxColumn35.DataPropertyName = "Sub M"
    Me.DataGridViewTextBoxColumn35.HeaderText = "Sub M"
    Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
    '
    'IPADataGridViewTextBoxColumn2
    '
    Me.IPADataGridViewTextBoxColumn2.DataPropertyName = "IPA"
    Me.IPADataGridViewTextBoxColumn2.HeaderText = "IPA"
    Me.IPADataGridViewTextBoxColumn2.Name = "IPADataGridViewTextBoxColumn2"
    '
    'NumberDataGridViewTextBoxColumn3
    '
    Me.NumberDataGridViewTextBoxColumn3.DataPropertyName = "Number"
    Me.NumberDataGridViewTextBoxColumn3.HeaderText = "Number"
    Me.NumberDataGridViewTextBoxColumn3.Name = "NumberDataGridViewTextBoxColumn3"
    '
    'IDDataGridViewTextBoxColumn2
    '
    Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
    Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
    Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
    '
    'InitialDataGridViewTextBoxColumn1
    '
    Me.InitialDataGridViewTextBoxColumn1.DataPropertyName = "Initial"
    Me.InitialDataGridViewTextBoxColumn1.HeaderText = "Initial"
    Me.InitialDataGridViewTextBoxColumn1.Name = "InitialDataGridViewTextBoxColumn1"
    '
    'MedialDataGridViewTextBoxColumn1
    '
    Me.MedialDataGridViewTextBoxColumn1.DataPropertyName = "Medial"
    Me.MedialDataGridViewTextBoxColumn1.HeaderText = "Medial"
    Me.MedialDataGridViewTextBoxColumn1.Name = "MedialDataGridViewTextBoxColumn1"
    '
    'FinalDataGridViewTextBoxColumn1
    '
    Me.FinalDataGridViewTextBoxColumn1.DataPropertyName = "Final"
    Me.FinalDataGridViewTextBoxColumn1.HeaderText = "Final"
    Me.FinalDataGridViewTextBoxColumn1.Name = "FinalDataGridViewTextBoxColumn1"
    '
    'TotalDataGridViewTextBoxColumn1
    '
    Me.TotalDataGridViewTextBoxColumn1.DataPropertyName = "Total"
    Me.TotalDataGridViewTextBoxColumn1.HeaderText = "Total"
    Me.TotalDataGridViewTextBoxColumn1.Name = "TotalDataGridViewTextBoxColumn1"
    '
    'ClustersIDataGridViewTextBoxColumn1
    '
    Me.ClustersIDataGridViewTextBoxColumn1.DataPropertyName = "ClustersI"
    Me.ClustersIDataGridViewTextBoxColumn1.HeaderText = "ClustersI"
    Me.ClustersIDataGridViewTextBoxColumn1.Name = "ClustersIDataGridViewTextBoxColumn1"
    '
    'ClustersMDataGridViewTextBoxColumn1
    '
    Me.ClustersMDataGridViewTextBoxColumn1.DataPropertyName = "ClustersM"
    Me.ClustersMDataGridViewTextBoxColumn1.HeaderText = "ClustersM"
    Me.ClustersMDataGridViewTextBoxColumn1.Name = "ClustersMDataGridViewTextBoxColumn1"
    '
    'ClustersFDataGridViewTextBoxColumn1
    '
    Me.ClustersFDataGridViewTextBoxColumn1.DataPropertyName = "ClustersF"
    Me.ClustersFDataGridViewTextBoxColumn1.HeaderText = "ClustersF"
    Me.ClustersFDataGridViewTextBoxColumn1.Name = "ClustersFDataGridViewTextBoxColumn1"
    '
    'SubIDataGridViewTextBoxColumn
    '
    Me.SubIDataGridViewTextBoxColumn.DataPropertyName = "Sub I"
    Me.SubIDataGridViewTextBoxColumn.HeaderText = "Sub I"
    Me.SubIDataGridViewTextBoxColumn.Name = "SubIDataGridViewTextBoxColumn"
    '
    'SubMDataGridViewTextBoxColumn
    '
    Me.SubMDataGridViewTextBoxColumn.DataPropertyName = "Sub M"
    Me.SubMDataGridViewTextBoxColumn.HeaderText = "Sub M"
    Me.SubMDataGridViewTextBoxColumn.Name = "SubMDataGridViewTextBoxColumn"
    '
    'SubFDataGridViewTextBoxColumn
    '
    Me.SubFDataGridViewTextBoxColumn.DataPropertyName = "Sub F"
    Me.SubFDataGridViewTextBoxColumn.HeaderText = "Sub F"
    Me.SubFDataGridViewTextBoxColumn.Name = "SubFDataGridViewTextBoxColumn"
    '
    'LanguageDataGridViewTextBoxColumn
    '
    Me.LanguageDataGridViewTextBoxColumn.DataPropertyName = "Language"
    Me.LanguageDataGridViewTextBoxColumn.HeaderText = "Language"
    Me.LanguageDataGridViewTextBoxColumn.Name = "LanguageDataGridViewTextBoxColumn"
    '
    'IPADefsBindingSource1
    '
    Me.IPADefsBindingSource1.DataMember = "IPA Defs"
    Me.IPADefsBindingSource1.DataSource = Me.IPAdefsDataSet
    '
    'IPAdefsDataSet
    '
    Me.IPAdefsDataSet.DataSetName = "IPAdefsDataSet"
    Me.IPAdefsDataSet.EnforceConstraints = False
    Me.IPAdefsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'ClusterDataGridViewTextBoxColumn1
    '
    Me.ClusterDataGridViewTextBoxColumn1.DataPropertyName = "Cluster"
    Me.ClusterDataGridViewTextBoxColumn1.HeaderText = "Cluster"
    Me.ClusterDataGridViewTextBoxColumn1.Name = "ClusterDataGridViewTextBoxColumn1"
    '
    'InstancesDataGridViewTextBoxColumn
    '
    Me.InstancesDataGridViewTextBoxColumn.DataPropertyName = "Instances"
    Me.InstancesDataGridViewTextBoxColumn.HeaderText = "Instances"
    Me.InstancesDataGridViewTextBoxColumn.Name = "InstancesDataGridViewTextBoxColumn"
    '
    'IDDataGridViewTextBoxColumn6
    '
    Me.IDDataGridViewTextBoxColumn6.DataPropertyName = "ID"
    Me.IDDataGridViewTextBoxColumn6.HeaderText = "ID"
    Me.IDDataGridViewTextBoxColumn6.Name = "IDDataGridViewTextBoxColumn6"
    '
    'InitialDataGridViewTextBoxColumn3
    '
    Me.InitialDataGridViewTextBoxColumn3.DataPropertyName = "Initial"
    Me.InitialDataGridViewTextBoxColumn3.HeaderText = "Initial"
    Me.InitialDataGridViewTextBoxColumn3.Name = "InitialDataGridViewTextBoxColumn3"
    '
    'FinalDataGridViewTextBoxColumn2
    '
    Me.FinalDataGridViewTextBoxColumn2.DataPropertyName = "Final"
    Me.FinalDataGridViewTextBoxColumn2.HeaderText = "Final"
    Me.FinalDataGridViewTextBoxColumn2.Name = "FinalDataGridViewTextBoxColumn2"
    '
    'SubIDataGridViewTextBoxColumn1
    '
    Me.SubIDataGridViewTextBoxColumn1.DataPropertyName = "Sub I"
    Me.SubIDataGridViewTextBoxColumn1.HeaderText = "Sub I"
    Me.SubIDataGridViewTextBoxColumn1.Name = "SubIDataGridViewTextBoxColumn1"
    '
    'SubMDataGridViewTextBoxColumn1
    '
    Me.SubMDataGridViewTextBoxColumn1.DataPropertyName = "Sub M"
    Me.SubMDataGridViewTextBoxColumn1.HeaderText = "Sub M"
    Me.SubMDataGridViewTextBoxColumn1.Name = "SubMDataGridViewTextBoxColumn1"
    '
    'SubFDataGridViewTextBoxColumn1
    '
    Me.SubFDataGridViewTextBoxColumn1.DataPropertyName = "Sub F"
    Me.SubFDataGridViewTextBoxColumn1.HeaderText = "Sub F"
    Me.SubFDataGridViewTextBoxColumn1.Name = "SubFDataGridViewTextBoxColumn1"
    '
    'ClustersBindingSource
    '
    Me.ClustersBindingSource.DataMember = "Clusters"
    Me.ClustersBindingSource.DataSource = Me.IPAdefsDataSet
    '
    'DataGridViewTextBoxColumn11
    '
    Me.DataGridViewTextBoxColumn11.DataPropertyName = "Syllable Type"
    Me.DataGridViewTextBoxColumn11.HeaderText = "Syllable Type"
    Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
    '
    'DataGridViewTextBoxColumn12
    '
    Me.DataGridViewTextBoxColumn12.DataPropertyName = "ID"
    Me.DataGridViewTextBoxColumn12.HeaderText = "ID"
    Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
    '
    'MonoSyllablesBindingSource
    '
    Me.MonoSyllablesBindingSource.DataMember = "MonoSyllables"
    Me.MonoSyllablesBindingSource.DataSource = Me.IPAdefsDataSet
    '
    'SyllableShapeDataGridViewTextBoxColumn
    '
    Me.SyllableShapeDataGridViewTextBoxColumn.DataPropertyName = "Syllable Shape"
    Me.SyllableShapeDataGridViewTextBoxColumn.HeaderText = "Syllable Shape"
    Me.SyllableShapeDataGridViewTextBoxColumn.Name = "SyllableShapeDataGridViewTextBoxColumn"
    '
    'SyllableUtteranceDataGridViewTextBoxColumn
    '
    Me.SyllableUtteranceDataGridViewTextBoxColumn.DataPropertyName = "Syllable Utterance"
    Me.SyllableUtteranceDataGridViewTextBoxColumn.HeaderText = "Syllable Utterance"
    Me.SyllableUtteranceDataGridViewTextBoxColumn.Name = "SyllableUtteranceDataGridViewTextBoxColumn"
    '
    'SyllableNumberDataGridViewTextBoxColumn
    '
    Me.SyllableNumberDataGridViewTextBoxColumn.DataPropertyName = "Syllable Number"
    Me.SyllableNumberDataGridViewTextBoxColumn.HeaderText = "Syllable Number"
    Me.SyllableNumberDataGridViewTextBoxColumn.Name = "SyllableNumberDataGridViewTextBoxColumn"
    '
    'ErrorsBindingSource
    '
    Me.ErrorsBindingSource.DataMember = "Errors"
    Me.ErrorsBindingSource.DataSource = Me.IPAdefsDataSet
    '
    'DataGridViewTextBoxColumn6
    '
    Me.DataGridViewTextBoxColumn6.DataPropertyName = "Class"
    Me.DataGridViewTextBoxColumn6.HeaderText = "Class"
    Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
    '
    'DataGridViewTextBoxColumn7
    '
    Me.DataGridViewTextBoxColumn7.DataPropertyName = "Number"
    Me.DataGridViewTextBoxColumn7.HeaderText = "Number"
    Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
    '
    'DataGridViewTextBoxColumn8
    '
    Me.DataGridViewTextBoxColumn8.DataPropertyName = "Frequency"
    Me.DataGridViewTextBoxColumn8.HeaderText = "Frequency"
    Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
    '
    'DataGridViewTextBoxColumn9
    '
    Me.DataGridViewTextBoxColumn9.DataPropertyName = "Descriptive"
    Me.DataGridViewTextBoxColumn9.HeaderText = "Descriptive"
    Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
    '
    'DataGridViewTextBoxColumn10
    '
    Me.DataGridViewTextBoxColumn10.DataPropertyName = "ID"
    Me.DataGridViewTextBoxColumn10.HeaderText = "ID"
    Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
    '
    'StatisticsBindingSource
    '
    Me.StatisticsBindingSource.DataMember = "Statistics"
    Me.StatisticsBindingSource.DataSource = Me.IPAdefsDataSet
    '
    'UtteranceDataGridViewTextBoxColumn3
    '
    Me.UtteranceDataGridViewTextBoxColumn3.DataPropertyName = "Utterance"
    Me.UtteranceDataGridViewTextBoxColumn3.HeaderText = "Utterance"
    Me.UtteranceDataGridViewTextBoxColumn3.Name = "UtteranceDataGridViewTextBoxColumn3"
    '
    'TargetDataGridViewTextBoxColumn2
    '
    Me.TargetDataGridViewTextBoxColumn2.DataPropertyName = "Target"
    Me.TargetDataGridViewTextBoxColumn2.HeaderText = "Target"
    Me.TargetDataGridViewTextBoxColumn2.Name = "TargetDataGridViewTextBoxColumn2"
    '
    'DataGridViewTextBoxColumn23
    '
    Me.DataGridViewTextBoxColumn23.DataPropertyName = "CV's"
    Me.DataGridViewTextBoxColumn23.HeaderText = "CV's"
    Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
    '
    'SyllablesDataGridViewTextBoxColumn2
    '
    Me.SyllablesDataGridViewTextBoxColumn2.DataPropertyName = "Syllables"
    Me.SyllablesDataGridViewTextBoxColumn2.HeaderText = "Syllables"
    Me.SyllablesDataGridViewTextBoxColumn2.Name = "SyllablesDataGridViewTextBoxColumn2"
    '
    'ICCDataGridViewTextBoxColumn2
    '
    Me.ICCDataGridViewTextBoxColumn2.DataPropertyName = "ICC"
    Me.ICCDataGridViewTextBoxColumn2.HeaderText = "ICC"
    Me.ICCDataGridViewTextBoxColumn2.Name = "ICCDataGridViewTextBoxColumn2"
    '
    'ICCCDataGridViewTextBoxColumn2
    '
    Me.ICCCDataGridViewTextBoxColumn2.DataPropertyName = "ICCC"
    Me.ICCCDataGridViewTextBoxColumn2.HeaderText = "ICCC"
    Me.ICCCDataGridViewTextBoxColumn2.Name = "ICCCDataGridViewTextBoxColumn2"
    '
    'MCCDataGridViewTextBoxColumn2
    '
    Me.MCCDataGridViewTextBoxColumn2.DataPropertyName = "MCC"
    Me.MCCDataGridViewTextBoxColumn2.HeaderText = "MCC"
    Me.MCCDataGridViewTextBoxColumn2.Name = "MCCDataGridViewTextBoxColumn2"
    '
    'MCCCDataGridViewTextBoxColumn2
    '
    Me.MCCCDataGridViewTextBoxColumn2.DataPropertyName = "MCCC"
    Me.MCCCDataGridViewTextBoxColumn2.HeaderText = "MCCC"
    Me.MCCCDataGridViewTextBoxColumn2.Name = "MCCCDataGridViewTextBoxColumn2"
    '
    'FCCDataGridViewTextBoxColumn2
    '
    Me.FCCDataGridViewTextBoxColumn2.DataPropertyName = "FCC"
    Me.FCCDataGridViewTextBoxColumn2.HeaderText = "FCC"
    Me.FCCDataGridViewTextBoxColumn2.Name = "FCCDataGridViewTextBoxColumn2"
    '
    'FCCCDataGridViewTextBoxColumn2
    '
    Me.FCCCDataGridViewTextBoxColumn2.DataPropertyName = "FCCC"
    Me.FCCCDataGridViewTextBoxColumn2.HeaderText = "FCCC"
    Me.FCCCDataGridViewTextBoxColumn2.Name = "FCCCDataGridViewTextBoxColumn2"
    '
    'SyllablesGlottalStopsDataGridViewTextBoxColumn2
    '
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn2.DataPropertyName = "Syllables Glottal Stops"
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn2.HeaderText = "Syllables Glottal Stops"
    Me.SyllablesGlottalStopsDataGridViewTextBoxColumn2.Name = "SyllablesGlottalStopsDataGridViewTextBoxColumn2"
    '
    'HarmCDataGridViewTextBoxColumn2
    '
    Me.HarmCDataGridViewTextBoxColumn2.DataPropertyName = "HarmC"
    Me.HarmCDataGridViewTextBoxColumn2.HeaderText = "HarmC"
    Me.HarmCDataGridViewTextBoxColumn2.Name = "HarmCDataGridViewTextBoxColumn2"
    '
    'HarmVDataGridViewTextBoxColumn2
    '
    Me.HarmVDataGridViewTextBoxColumn2.DataPropertyName = "HarmV"
    Me.HarmVDataGridViewTextBoxColumn2.HeaderText = "HarmV"
    Me.HarmVDataGridViewTextBoxColumn2.Name = "HarmVDataGridViewTextBoxColumn2"
    '
    'RedupDataGridViewTextBoxColumn2
    '
    Me.RedupDataGridViewTextBoxColumn2.DataPropertyName = "Redup"
    Me.RedupDataGridViewTextBoxColumn2.HeaderText = "Redup"
    Me.RedupDataGridViewTextBoxColumn2.Name = "RedupDataGridViewTextBoxColumn2"
    '
    'CommentsDataGridViewTextBoxColumn2
    '
    Me.CommentsDataGridViewTextBoxColumn2.DataPropertyName = "Comments"
    Me.CommentsDataGridViewTextBoxColumn2.HeaderText = "Comments"
    Me.CommentsDataGridViewTextBoxColumn2.Name = "CommentsDataGridViewTextBoxColumn2"
    '
    'IllegalSyllableShapeDataGridViewTextBoxColumn1
    '
    Me.IllegalSyllableShapeDataGridViewTextBoxColumn1.DataPropertyName = "Illegal Syllable Shape"
    Me.IllegalSyllableShapeDataGridViewTextBoxColumn1.HeaderText = "Illegal Syllable Shape"
    Me.IllegalSyllableShapeDataGridViewTextBoxColumn1.Name = "IllegalSyllableShapeDataGridViewTextBoxColumn1"
    '
    'OmissionEpenthesisDataGridViewTextBoxColumn
    '
    Me.OmissionEpenthesisDataGridViewTextBoxColumn.DataPropertyName = "Omission Epenthesis"
    Me.OmissionEpenthesisDataGridViewTextBoxColumn.HeaderText = "Omission Epenthesis"
    Me.OmissionEpenthesisDataGridViewTextBoxColumn.Name = "OmissionEpenthesisDataGridViewTextBoxColumn"
    '
    'SpeechSampleBindingSource1
    '
    Me.SpeechSampleBindingSource1.DataMember = "Speech_Sample"
    Me.SpeechSampleBindingSource1.DataSource = Me.IPAdefsDataSet
    '
    'DataGridViewTextBoxColumn17
    '
    Me.DataGridViewTextBoxColumn17.DataPropertyName = "Data Field"
    Me.DataGridViewTextBoxColumn17.HeaderText = "Data Field"
    Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
    '
    'DataGridViewTextBoxColumn18
    '
    Me.DataGridViewTextBoxColumn18.DataPropertyName = "User Input"
    Me.DataGridViewTextBoxColumn18.HeaderText = "User Input"
    Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
    '
    'DataGridViewTextBoxColumn19
    '
    Me.DataGridViewTextBoxColumn19.DataPropertyName = "ID"
    Me.DataGridViewTextBoxColumn19.HeaderText = "ID"
    Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
    '
    'ClientInfo2BindingSource
    '
    Me.ClientInfo2BindingSource.DataMember = "Client Info 2"
    Me.ClientInfo2BindingSource.DataSource = Me.IPAdefsDataSet
    '
    'UtteranceSyllableDataGridViewTextBoxColumn1
    '
    Me.UtteranceSyllableDataGridViewTextBoxColumn1.DataPropertyName = "Utterance Syllable"
    Me.UtteranceSyllableDataGridViewTextBoxColumn1.HeaderText = "Utterance Syllable"
    Me.UtteranceSyllableDataGridViewTextBoxColumn1.Name = "UtteranceSyllableDataGridViewTextBoxColumn1"
    '
    'TagetSyllableDataGridViewTextBoxColumn1
    '
    Me.TagetSyllableDataGridViewTextBoxColumn1.DataPropertyName = "Taget Syllable"
    Me.TagetSyllableDataGridViewTextBoxColumn1.HeaderText = "Taget Syllable"
    Me.TagetSyllableDataGridViewTextBoxColumn1.Name = "TagetSyllableDataGridViewTextBoxColumn1"
    '
    'UtteranceShapeDataGridViewTextBoxColumn1
    '
    Me.UtteranceShapeDataGridViewTextBoxColumn1.DataPropertyName = "Utterance Shape"
    Me.UtteranceShapeDataGridViewTextBoxColumn1.HeaderText = "Utterance Shape"
    Me.UtteranceShapeDataGridViewTextBoxColumn1.Name = "UtteranceShapeDataGridViewTextBoxColumn1"
    '
    'TargetShapeDataGridViewTextBoxColumn1
    '
    Me.TargetShapeDataGridViewTextBoxColumn1.DataPropertyName = "Target Shape"
    Me.TargetShapeDataGridViewTextBoxColumn1.HeaderText = "Target Shape"
    Me.TargetShapeDataGridViewTextBoxColumn1.Name = "TargetShapeDataGridViewTextBoxColumn1"
    '
    'PositionDataGridViewTextBoxColumn1
    '
    Me.PositionDataGridViewTextBoxColumn1.DataPropertyName = "Position"
    Me.PositionDataGridViewTextBoxColumn1.HeaderText = "Position"
    Me.PositionDataGridViewTextBoxColumn1.Name = "PositionDataGridViewTextBoxColumn1"
    '
    'CompleteUtteranceDataGridViewTextBoxColumn1
    '
    Me.CompleteUtteranceDataGridViewTextBoxColumn1.DataPropertyName = "Complete Utterance"
    Me.CompleteUtteranceDataGridViewTextBoxColumn1.HeaderText = "Complete Utterance"
    Me.CompleteUtteranceDataGridViewTextBoxColumn1.Name = "CompleteUtteranceDataGridViewTextBoxColumn1"
    '
    'CompleteTargetDataGridViewTextBoxColumn1
    '
    Me.CompleteTargetDataGridViewTextBoxColumn1.DataPropertyName = "Complete Target"
    Me.CompleteTargetDataGridViewTextBoxColumn1.HeaderText = "Complete Target"
    Me.CompleteTargetDataGridViewTextBoxColumn1.Name = "CompleteTargetDataGridViewTextBoxColumn1"
    '
    'HarmonyTypeDataGridViewTextBoxColumn1
    '
    Me.HarmonyTypeDataGridViewTextBoxColumn1.DataPropertyName = "Harmony Type"
    Me.HarmonyTypeDataGridViewTextBoxColumn1.HeaderText = "Harmony Type"
    Me.HarmonyTypeDataGridViewTextBoxColumn1.Name = "HarmonyTypeDataGridViewTextBoxColumn1"
    '
    'EpenthesisDeletionDataGridViewTextBoxColumn1
    '
    Me.EpenthesisDeletionDataGridViewTextBoxColumn1.DataPropertyName = "Epenthesis Deletion"
    Me.EpenthesisDeletionDataGridViewTextBoxColumn1.HeaderText = "Epenthesis Deletion"
    Me.EpenthesisDeletionDataGridViewTextBoxColumn1.Name = "EpenthesisDeletionDataGridViewTextBoxColumn1"
    '
    'SubstitutionsBindingSource
    '
    Me.SubstitutionsBindingSource.DataMember = "Substitutions"
    Me.SubstitutionsBindingSource.DataSource = Me.IPAdefsDataSet
    '
    'UtteranceSyllableDataGridViewTextBoxColumn
    '
    Me.UtteranceSyllableDataGridViewTextBoxColumn.DataPropertyName = "Utterance Syllable"
    Me.UtteranceSyllableDataGridViewTextBoxColumn.HeaderText = "Utterance Syllable"
    Me.UtteranceSyllableDataGridViewTextBoxColumn.Name = "UtteranceSyllableDataGridViewTextBoxColumn"
    '
    'TagetSyllableDataGridViewTextBoxColumn
    '
    Me.TagetSyllableDataGridViewTextBoxColumn.DataPropertyName = "Taget Syllable"
    Me.TagetSyllableDataGridViewTextBoxColumn.HeaderText = "Taget Syllable"
    Me.TagetSyllableDataGridViewTextBoxColumn.Name = "TagetSyllableDataGridViewTextBoxColumn"
    '
    'UtteranceShapeDataGridViewTextBoxColumn
    '
    Me.UtteranceShapeDataGridViewTextBoxColumn.DataPropertyName = "Utterance Shape"
    Me.UtteranceShapeDataGridViewTextBoxColumn.HeaderText = "Utterance Shape"
    Me.UtteranceShapeDataGridViewTextBoxColumn.Name = "UtteranceShapeDataGridViewTextBoxColumn"
    '
    'TargetShapeDataGridViewTextBoxColumn
    '
    Me.TargetShapeDataGridViewTextBoxColumn.DataPropertyName = "Target Shape"
    Me.TargetShapeDataGridViewTextBoxColumn.HeaderText = "Target Shape"
    Me.TargetShapeDataGridViewTextBoxColumn.Name = "TargetShapeDataGridViewTextBoxColumn"
    '
    'PositionDataGridViewTextBoxColumn
    '
    Me.PositionDataGridViewTextBoxColumn.DataPropertyName = "Position"
    Me.PositionDataGridViewTextBoxColumn.HeaderText = "Position"
    Me.PositionDataGridViewTextBoxColumn.Name = "PositionDataGridViewTextBoxColumn"
    '
    'CompleteUtteranceDataGridViewTextBoxColumn
    '
    Me.CompleteUtteranceDataGridViewTextBoxColumn.DataPropertyName = "Complete Utterance"
    Me.CompleteUtteranceDataGridViewTextBoxColumn.HeaderText = "Complete Utterance"
    Me.CompleteUtteranceDataGridViewTextBoxColumn.Name = "CompleteUtteranceDataGridViewTextBoxColumn"
    '
    'CompleteTargetDataGridViewTextBoxColumn
    '
    Me.CompleteTargetDataGridViewTextBoxColumn.DataPropertyName = "Complete Target"
    Me.CompleteTargetDataGridViewTextBoxColumn.HeaderText = "Complete Target"
    Me.CompleteTargetDataGridViewTextBoxColumn.Name = "CompleteTargetDataGridViewTextBoxColumn"
    '
    'HarmonyTypeDataGridViewTextBoxColumn
    '
    Me.HarmonyTypeDataGridViewTextBoxColumn.DataPropertyName = "Harmony Type"
    Me.HarmonyTypeDataGridViewTextBoxColumn.HeaderText = "Harmony Type"
    Me.HarmonyTypeDataGridViewTextBoxColumn.Name = "HarmonyTypeDataGridViewTextBoxColumn"
    '
    'EpenthesisDeletionDataGridViewTextBoxColumn
    '
    Me.EpenthesisDeletionDataGridViewTextBoxColumn.DataPropertyName = "Epenthesis Deletion"
    Me.EpenthesisDeletionDataGridViewTextBoxColumn.HeaderText = "Epenthesis Deletion"
    Me.EpenthesisDeletionDataGridViewTextBoxColumn.Name = "EpenthesisDeletionDataGridViewTextBoxColumn"
    '
    'DeletionEpenthesisSubstitutionsBindingSource
    '
    Me.DeletionEpenthesisSubstitutionsBindingSource.DataMember = "DeletionEpenthesisSubstitutions"
    Me.DeletionEpenthesisSubstitutionsBindingSource.DataSource = Me.IPAdefsDataSet
    '
    'IPADataGridViewTextBoxColumn1
    '
    Me.IPADataGridViewTextBoxColumn1.DataPropertyName = "IPA"
    Me.IPADataGridViewTextBoxColumn1.HeaderText = "IPA"
    Me.IPADataGridViewTextBoxColumn1.Name = "IPADataGridViewTextBoxColumn1"
    '
    'IDataGridViewTextBoxColumn
    '
    Me.IDataGridViewTextBoxColumn.DataPropertyName = "I"
    Me.IDataGridViewTextBoxColumn.HeaderText = "I"
    Me.IDataGridViewTextBoxColumn.Name = "IDataGridViewTextBoxColumn"
    '
    'MDataGridViewTextBoxColumn
    '
    Me.MDataGridViewTextBoxColumn.DataPropertyName = "M"
    Me.MDataGridViewTextBoxColumn.HeaderText = "M"
    Me.MDataGridViewTextBoxColumn.Name = "MDataGridViewTextBoxColumn"
    '
    'FDataGridViewTextBoxColumn
    '
    Me.FDataGridViewTextBoxColumn.DataPropertyName = "F"
    Me.FDataGridViewTextBoxColumn.HeaderText = "F"
    Me.FDataGridViewTextBoxColumn.Name = "FDataGridViewTextBoxColumn"
    '
    'IDDataGridViewTextBoxColumn1
    '
    Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
    Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
    Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
    '
    'RuleListBindingSource
    '
    Me.RuleListBindingSource.DataMember = "Rule List"
    Me.RuleListBindingSource.DataSource = Me.IPAdefsDataSet
    '
    'IPADataGridViewTextBoxColumn3
    '
    Me.IPADataGridViewTextBoxColumn3.DataPropertyName = "IPA"
    Me.IPADataGridViewTextBoxColumn3.HeaderText = "IPA"
    Me.IPADataGridViewTextBoxColumn3.Name = "IPADataGridViewTextBoxColumn3"
    '
    'InitialDataGridViewTextBoxColumn2
    '
    Me.InitialDataGridViewTextBoxColumn2.DataPropertyName = "Initial"
    Me.InitialDataGridViewTextBoxColumn2.HeaderText = "Initial"
    Me.InitialDataGridViewTextBoxColumn2.Name = "InitialDataGridViewTextBoxColumn2"
    '
    'IDDataGridViewTextBoxColumn4
    '
    Me.IDDataGridViewTextBoxColumn4.DataPropertyName = "ID"
    Me.IDDataGridViewTextBoxColumn4.HeaderText = "ID"
    Me.IDDataGridViewTextBoxColumn4.Name = "IDDataGridViewTextBoxColumn4"
    '
    'PhonemesBindingSource
    '
    Me.PhonemesBindingSource.DataMember = "Phonemes"
    Me.PhonemesBindingSource.DataSource = Me.Definitions_EnglishDataSet
    '
    'Definitions_EnglishDataSet
    '
    Me.Definitions_EnglishDataSet.DataSetName = "Definitions_EnglishDataSet"
    Me.Definitions_EnglishDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'AffricateDataGridViewTextBoxColumn
    '
    Me.AffricateDataGridViewTextBoxColumn.DataPropertyName = "Affricate"
    Me.AffricateDataGridViewTextBoxColumn.HeaderText = "Affricate"
    Me.AffricateDataGridViewTextBoxColumn.Name = "AffricateDataGridViewTextBoxColumn"
    '
    'Phoneme1DataGridViewTextBoxColumn
    '
    Me.Phoneme1DataGridViewTextBoxColumn.DataPropertyName = "Phoneme 1"
    Me.Phoneme1DataGridViewTextBoxColumn.HeaderText = "Phoneme 1"
    Me.Phoneme1DataGridViewTextBoxColumn.Name = "Phoneme1DataGridViewTextBoxColumn"
    '
    'Phoneme2DataGridViewTextBoxColumn
    '
    Me.Phoneme2DataGridViewTextBoxColumn.DataPropertyName = "Phoneme 2"
    Me.Phoneme2DataGridViewTextBoxColumn.HeaderText = "Phoneme 2"
    Me.Phoneme2DataGridViewTextBoxColumn.Name = "Phoneme2DataGridViewTextBoxColumn"
    '
    'IDDataGridViewTextBoxColumn3
    '
    Me.IDDataGridViewTextBoxColumn3.DataPropertyName = "ID"
    Me.IDDataGridViewTextBoxColumn3.HeaderText = "ID"
    Me.IDDataGridViewTextBoxColumn3.Name = "IDDataGridViewTextBoxColumn3"
    '
    'AffricatesTableBindingSource
    '
    Me.AffricatesTableBindingSource.DataMember = "AffricatesTable"
    Me.AffricatesTableBindingSource.DataSource = Me.Definitions_EnglishDataSet
    '
    'ClusterDataGridViewTextBoxColumn2
    '
    Me.ClusterDataGridViewTextBoxColumn2.DataPropertyName = "Cluster"
    Me.ClusterDataGridViewTextBoxColumn2.HeaderText = "Cluster"
    Me.ClusterDataGridViewTextBoxColumn2.Name = "ClusterDataGridViewTextBoxColumn2"
    '
    'IDDataGridViewTextBoxColumn7
    '
    Me.IDDataGridViewTextBoxColumn7.DataPropertyName = "ID"
    Me.IDDataGridViewTextBoxColumn7.HeaderText = "ID"
    Me.IDDataGridViewTextBoxColumn7.Name = "IDDataGridViewTextBoxColumn7"
    '
    'ClustersBindingSource1
    '
    Me.ClustersBindingSource1.DataMember = "Clusters"
    Me.ClustersBindingSource1.DataSource = Me.Definitions_EnglishDataSet
    '
    'ClusterDataGridViewTextBoxColumn
    '
    Me.ClusterDataGridViewTextBoxColumn.DataPropertyName = "Cluster"
    Me.ClusterDataGridViewTextBoxColumn.HeaderText = "Cluster"
    Me.ClusterDataGridViewTextBoxColumn.Name = "ClusterDataGridViewTextBoxColumn"
    '
    'IDDataGridViewTextBoxColumn5
    '
    Me.IDDataGridViewTextBoxColumn5.DataPropertyName = "ID"
    Me.IDDataGridViewTextBoxColumn5.HeaderText = "ID"
    Me.IDDataGridViewTextBoxColumn5.Name = "IDDataGridViewTextBoxColumn5"
    '
    'InitialConsonantClustersBindingSource
    '
    Me.InitialConsonantClustersBindingSource.DataMember = "Initial Consonant Clusters"
    Me.InitialConsonantClustersBindingSource.DataSource = Me.Definitions_EnglishDataSet
    '
    'AffricatesTableTableAdapter
    '
    Me.AffricatesTableTableAdapter.ClearBeforeFill = True
    '
    'PhonemesTableAdapter
    '
    Me.PhonemesTableAdapter.ClearBeforeFill = True
    '
    'Initial_Consonant_ClustersTableAdapter
    '
    Me.Initial_Consonant_ClustersTableAdapter.ClearBeforeFill = True
    '
    'ClustersTableAdapter1
    '
    Me.ClustersTableAdapter1.ClearBeforeFill = True
    '
    'IPADefsBindingSource
    '
    Me.IPADefsBindingSource.DataMember = "IPA Defs"
    Me.IPADefsBindingSource.DataSource = Me.IPAdefsDataSet
    '
    'IPA_DefsTableAdapter
    '
    Me.IPA_DefsTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManager
    '
    Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager.Client_Info_2TableAdapter = Nothing
    Me.TableAdapterManager.ClustersTableAdapter = Nothing
    Me.TableAdapterManager.DeletionEpenthesisSubstitutionsTableAdapter = Nothing
    Me.TableAdapterManager.ErrorsTableAdapter = Nothing
    Me.TableAdapterManager.IPA_DefsTableAdapter = Me.IPA_DefsTableAdapter
    Me.TableAdapterManager.MonoSyllablesTableAdapter = Nothing
    Me.TableAdapterManager.Rule_ListTableAdapter = Nothing
    Me.TableAdapterManager.Speech_SampleTableAdapter = Nothing
    Me.TableAdapterManager.StatisticsTableAdapter = Nothing
    Me.TableAdapterManager.SubstitutionsTableAdapter = Nothing
    Me.TableAdapterManager.UpdateOrder = PAL.IPAdefsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.UpdateInsertDelete
    '
    'ClustersTableAdapter
    '
    Me.ClustersTableAdapter.ClearBeforeFill = True
    '
    'StatisticsTableAdapter
    '
    Me.StatisticsTableAdapter.ClearBeforeFill = True
    '
    'MonoSyllablesTableAdapter
    '
    Me.MonoSyllablesTableAdapter.ClearBeforeFill = True
    '
    'ErrorsTableAdapter
    '
    Me.ErrorsTableAdapter.ClearBeforeFill = True
    '
    'SpeechSampleBindingSource
    '
    Me.SpeechSampleBindingSource.DataMember = "Speech_Sample"
    Me.SpeechSampleBindingSource.DataSource = Me.IPAdefsDataSet
    '
    'Speech_SampleTableAdapter
    '
    Me.Speech_SampleTableAdapter.ClearBeforeFill = True
    '
    'Client_Info_2TableAdapter
    '
    Me.Client_Info_2TableAdapter.ClearBeforeFill = True
    '
    'SubstitutionsTableAdapter
    '
    Me.SubstitutionsTableAdapter.ClearBeforeFill = True
    '
    'Rule_ListTableAdapter
    '
    Me.Rule_ListTableAdapter.ClearBeforeFill = True
    '
    'DeletionEpenthesisSubstitutionsTableAdapter
    '
    Me.DeletionEpenthesisSubstitutionsTableAdapter.ClearBeforeFill = True
    '
    'Analysis_Form
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(957, 465)
    Me.ControlBox = False
    Me.Controls.Add(Me.TabControl1)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Analysis_Form"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.Text = "Form4"
    Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
    Me.TabControl1.ResumeLayout(False)
    Me.TabPage1.ResumeLayout(False)
    CType(Me.IPA_DefsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage2.ResumeLayout(False)
    CType(Me.ClustersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage3.ResumeLayout(False)
    CType(Me.MonoSyllablesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage4.ResumeLayout(False)
    CType(Me.ErrorsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage5.ResumeLayout(False)
    CType(Me.StatisticsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage6.ResumeLayout(False)
    CType(Me.SpeechSampleCopy, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage7.ResumeLayout(False)
    CType(Me.Client_InfoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage8.ResumeLayout(False)
    CType(Me.Substitutions, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage10.ResumeLayout(False)
    CType(Me.DeletionEpenthesis_Substitutions, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage9.ResumeLayout(False)
    CType(Me.Rule_List, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage11.ResumeLayout(False)
    CType(Me.SelectedLanguage_Phonemes, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.AffricatesTable, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage13.ResumeLayout(False)
    CType(Me.LangDefs_ClustersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InitialClustersDataGridview, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage12.ResumeLayout(False)
    CType(Me.TempDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.IPADefsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.IPAdefsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ClustersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MonoSyllablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ErrorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.StatisticsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SpeechSampleBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ClientInfo2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SubstitutionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DeletionEpenthesisSubstitutionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RuleListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PhonemesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Definitions_EnglishDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.AffricatesTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ClustersBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InitialConsonantClustersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.IPADefsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SpeechSampleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
End Class
