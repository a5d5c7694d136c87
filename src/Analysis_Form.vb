<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Analysis_Form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any handler in the class can attach to this column through a Handles
    ''' clause. The same holds for every WithEvents field below. Assigning a new object to such a
    ''' field unhooks the handlers from the old object and hooks them to the new one.
    ''' </summary>
    Friend WithEvents SubFDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it, so bound grids see
    ''' the table through this object rather than directly.
    ''' </summary>
    Friend WithEvents ClustersBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This adapter is a different type from ClustersTableAdapter: this one belongs to
    ''' Definitions_EnglishDataSet and the other to IPAdefsDataSet. Each fills only its own
    ''' dataset's table, so the two are not interchangeable.
    ''' </summary>
    Friend WithEvents ClustersTableAdapter1 As PAL.Definitions_EnglishDataSetTableAdapters.ClustersTableAdapter
    Friend WithEvents ClusterDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This column and the eight after it end in 1 and repeat, by name, the nine unsuffixed columns
    ''' that follow. The names alone do not show which grid each belongs to. Taget is spelled that
    ''' way in both sets, so references to these fields must use that spelling.
    ''' </summary>
    Friend WithEvents UtteranceSyllableDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TagetSyllableDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UtteranceShapeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TargetShapeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompleteUtteranceDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompleteTargetDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HarmonyTypeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EpenthesisDeletionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UtteranceSyllableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TagetSyllableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UtteranceShapeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TargetShapeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompleteUtteranceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompleteTargetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HarmonyTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EpenthesisDeletionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Public fields are visible to any code holding a reference to the form and keep their values
    ''' for the form's lifetime. At construction each Integer starts at 0 and each String at
    ''' Nothing, so reading FilteredCV or CV_Value before assignment gives Nothing.
    ''' </summary>
    Public FilteredCV As String
    Public RowNumber_SyllableBoundaryFilter As Integer
    Public RowNumber_BoundaryCounter As Integer
    Public syllables As Integer
    Public BoundaryCount As Integer
    ''' <summary>
    ''' Private fields like this one are class-level rather than locals. A value written in one call
    ''' survives into the next and is shared by every method of the form, so a method that expects a
    ''' fresh value must set it first.
    ''' </summary>
    Private Utterance_BoundaryCounter_2 As String
    Public RowNumber_SyllableCounter As Integer
    Public StartCharPos As Integer
    Public CV_Value As String
    Private TargetWord_GetCV_Value_2 As String
    Private IllegalSyllableShape As String
    Private TargetSyllable As String
    Private Word_FilterDipthongs_2 As String
    Private FilteredWord As String
    ''' <summary>
    ''' This Boolean starts False when the form is created and keeps its last assigned value until
    ''' written again.
    ''' </summary>
    Private TargetandUtteranceDefined_TrueFalse As Boolean
    Private TargetSyllable_ClusterFilter As String
    Private UtteranceSyllable_ClusterFilter As String
    Private PositionofVowel As Integer
    Private PositionofFirstVowel As Integer
    Private PositionofSecondVowel As Integer
    Private PositionofPrecedingVowel As Integer
    Private PositionofFollowingVowel As Integer
    Private DistanceBetweenVowels As Integer
    ''' <summary>
    ''' Holds a reference to a grid, not a copy. Changes made through this field act on whichever
    ''' DataGridView was last assigned, and it is Nothing until the first assignment.
    ''' </summary>
    Private CurrentDatagridview As System.Windows.Forms.DataGridView
    Private Syllable_SyllableShape As String
    Private Onset As String
    Private ClusterElements As Integer
    Private ClusterMatchFound As Boolean
    ''' <summary>
    ''' Like CurrentDatagridview, this reference field is Nothing until assigned, and it may point
    ''' at the same grid as that field or at a different one.
    ''' </summary>
    Private CurrentDataGridView_OrderedRuleList As System.Windows.Forms.DataGridView
    Private ColumnNumber_CurrentDataTable As Integer
    Private ColumnNumber_FilterRuleList As Integer
    Private Character_GetCharLength As String
    Private CharLength As Integer
    Private CurrentPosition As Integer
    Private MatchFound_MatchFoundinSyllable As Boolean
    Private Target_MatchPhonemeInSyllable As String
    Private Utterance_MatchPhonemeInSyllable As String
    Private InitialPosition As Boolean
    Private SyllableBoundariesDefined As Boolean
    ''' <summary>
    ''' Like the other String fields, this starts as Nothing and holds whatever a method last stored
    ''' in it.
    ''' </summary>
    Private Word_CheckIfSyllableBoundariesDefined As String
End Class
