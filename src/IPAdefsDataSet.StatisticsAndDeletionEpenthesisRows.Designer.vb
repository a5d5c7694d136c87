Option Strict Off
Option Explicit On

Partial Public Class IPAdefsDataSet
    Inherits Global.System.Data.DataSet
    
    Public Partial Class Speech_SampleRow
        Inherits Global.System.Data.DataRow
        
        Private tableSpeech_Sample As Speech_SampleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUtteranceNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.UtteranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUtteranceNull()
            Me(Me.tableSpeech_Sample.UtteranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTargetNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.TargetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTargetNull()
            Me(Me.tableSpeech_Sample.TargetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_CV_sNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample._CV_sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_CV_sNull()
            Me(Me.tableSpeech_Sample._CV_sColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyllablesNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.SyllablesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyllablesNull()
            Me(Me.tableSpeech_Sample.SyllablesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsICCNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.ICCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetICCNull()
            Me(Me.tableSpeech_Sample.ICCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsICCCNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.ICCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetICCCNull()
            Me(Me.tableSpeech_Sample.ICCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCCNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.MCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCCNull()
            Me(Me.tableSpeech_Sample.MCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCCCNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.MCCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCCCNull()
            Me(Me.tableSpeech_Sample.MCCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFCCNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.FCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFCCNull()
            Me(Me.tableSpeech_Sample.FCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFCCCNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.FCCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFCCCNull()
            Me(Me.tableSpeech_Sample.FCCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyllables_Glottal_StopsNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.Syllables_Glottal_StopsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyllables_Glottal_StopsNull()
            Me(Me.tableSpeech_Sample.Syllables_Glottal_StopsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHarmCNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.HarmCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHarmCNull()
            Me(Me.tableSpeech_Sample.HarmCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHarmVNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.HarmVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHarmVNull()
            Me(Me.tableSpeech_Sample.HarmVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRedupNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.RedupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRedupNull()
            Me(Me.tableSpeech_Sample.RedupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableSpeech_Sample.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIllegal_Syllable_ShapeNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.Illegal_Syllable_ShapeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIllegal_Syllable_ShapeNull()
            Me(Me.tableSpeech_Sample.Illegal_Syllable_ShapeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOmission_EpenthesisNull() As Boolean
            Return Me.IsNull(Me.tableSpeech_Sample.Omission_EpenthesisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOmission_EpenthesisNull()
            Me(Me.tableSpeech_Sample.Omission_EpenthesisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatisticsRow
        Inherits Global.System.Data.DataRow
        
        Private tableStatistics As StatisticsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatistics = CType(Me.Table,StatisticsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatistics.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'Statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatistics.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatistics.NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number' in table 'Statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatistics.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Frequency() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatistics.FrequencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Frequency' in table 'Statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatistics.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descriptive() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatistics.DescriptiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descriptive' in table 'Statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatistics.DescriptiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableStatistics.IDColumn),String)
            End Get
            Set
                Me(Me.tableStatistics.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ClassNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ClassNull()
            Me(Me.tableStatistics.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumberNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumberNull()
            Me(Me.tableStatistics.NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrequencyNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.FrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrequencyNull()
            Me(Me.tableStatistics.FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptiveNull() As Boolean
            Return Me.IsNull(Me.tableStatistics.DescriptiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptiveNull()
            Me(Me.tableStatistics.DescriptiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeletionEpenthesisSubstitutionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeletionEpenthesisSubstitutions As DeletionEpenthesisSubstitutionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeletionEpenthesisSubstitutions = CType(Me.Table,DeletionEpenthesisSubstitutionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Utterance_Syllable() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeletionEpenthesisSubstitutions.Utterance_SyllableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utterance Syllable' in table 'DeletionEpenthesisSubstitutions' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletionEpenthesisSubstitutions.Utterance_SyllableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taget_Syllable() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeletionEpenthesisSubstitutions.Taget_SyllableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taget Syllable' in table 'DeletionEpenthesisSubstitutions' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletionEpenthesisSubstitutions.Taget_SyllableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Utterance_Shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeletionEpenthesisSubstitutions.Utterance_ShapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utterance Shape' in table 'DeletionEpenthesisSubstitutions' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletionEpenthesisSubstitutions.Utterance_ShapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Target_Shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeletionEpenthesisSubstitutions.Target_ShapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Target Shape' in table 'DeletionEpenthesisSubstitutions' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletionEpenthesisSubstitutions.Target_ShapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeletionEpenthesisSubstitutions.PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'DeletionEpenthesisSubstitutions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletionEpenthesisSubstitutions.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Complete_Utterance() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeletionEpenthesisSubstitutions.Complete_UtteranceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Complete Utterance' in table 'DeletionEpenthesisSubstitutions' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletionEpenthesisSubstitutions.Complete_UtteranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Complete_Target() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeletionEpenthesisSubstitutions.Complete_TargetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Complete Target' in table 'DeletionEpenthesisSubstitutions' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletionEpenthesisSubstitutions.Complete_TargetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Harmony_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeletionEpenthesisSubstitutions.Harmony_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Harmony Type' in table 'DeletionEpenthesisSubstitutions' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletionEpenthesisSubstitutions.Harmony_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Epenthesis_Deletion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeletionEpenthesisSubstitutions.Epenthesis_DeletionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Epenthesis Deletion' in table 'DeletionEpenthesisSubstitutions'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeletionEpenthesisSubstitutions.Epenthesis_DeletionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUtterance_SyllableNull() As Boolean
            Return Me.IsNull(Me.tableDeletionEpenthesisSubstitutions.Utterance_SyllableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUtterance_SyllableNull()
            Me(Me.tableDeletionEpenthesisSubstitutions.Utterance_SyllableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaget_SyllableNull() As Boolean
            Return Me.IsNull(Me.tableDeletionEpenthesisSubstitutions.Taget_SyllableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaget_SyllableNull()
            Me(Me.tableDeletionEpenthesisSubstitutions.Taget_SyllableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUtterance_ShapeNull() As Boolean
            Return Me.IsNull(Me.tableDeletionEpenthesisSubstitutions.Utterance_ShapeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUtterance_ShapeNull()
            Me(Me.tableDeletionEpenthesisSubstitutions.Utterance_ShapeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarget_ShapeNull() As Boolean
            Return Me.IsNull(Me.tableDeletionEpenthesisSubstitutions.Target_ShapeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarget_ShapeNull()
            Me(Me.tableDeletionEpenthesisSubstitutions.Target_ShapeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableDeletionEpenthesisSubstitutions.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableDeletionEpenthesisSubstitutions.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComplete_UtteranceNull() As Boolean
            Return Me.IsNull(Me.tableDeletionEpenthesisSubstitutions.Complete_UtteranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComplete_UtteranceNull()
            Me(Me.tableDeletionEpenthesisSubstitutions.Complete_UtteranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComplete_TargetNull() As Boolean
            Return Me.IsNull(Me.tableDeletionEpenthesisSubstitutions.Complete_TargetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComplete_TargetNull()
            Me(Me.tableDeletionEpenthesisSubstitutions.Complete_TargetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHarmony_TypeNull() As Boolean
            Return Me.IsNull(Me.tableDeletionEpenthesisSubstitutions.Harmony_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHarmony_TypeNull()
            Me(Me.tableDeletionEpenthesisSubstitutions.Harmony_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEpenthesis_DeletionNull() As Boolean
            Return Me.IsNull(Me.tableDeletionEpenthesisSubstitutions.Epenthesis_DeletionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEpenthesis_DeletionNull()
            Me(Me.tableDeletionEpenthesisSubstitutions.Epenthesis_DeletionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SubstitutionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSubstitutions As SubstitutionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubstitutions = CType(Me.Table,SubstitutionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Utterance_Syllable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubstitutions.Utterance_SyllableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utterance Syllable' in table 'Substitutions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubstitutions.Utterance_SyllableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taget_Syllable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubstitutions.Taget_SyllableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taget Syllable' in table 'Substitutions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubstitutions.Taget_SyllableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Utterance_Shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubstitutions.Utterance_ShapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utterance Shape' in table 'Substitutions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubstitutions.Utterance_ShapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Target_Shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubstitutions.Target_ShapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Target Shape' in table 'Substitutions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubstitutions.Target_ShapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubstitutions.PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'Substitutions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubstitutions.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Complete_Utterance() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubstitutions.Complete_UtteranceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Complete Utterance' in table 'Substitutions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubstitutions.Complete_UtteranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Complete_Target() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubstitutions.Complete_TargetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Complete Target' in table 'Substitutions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubstitutions.Complete_TargetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Harmony_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubstitutions.Harmony_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Harmony Type' in table 'Substitutions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubstitutions.Harmony_TypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
