Option Strict Off
Option Explicit On

Partial Public Class IPAdefsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IPA_DefsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Medial() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.MedialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medial' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.MedialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Final() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.FinalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.FinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClustersI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.ClustersIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClustersI' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.ClustersIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClustersM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.ClustersMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClustersM' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.ClustersMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClustersF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.ClustersFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClustersF' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.ClustersFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sub_I() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.Sub_IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sub I' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.Sub_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sub_M() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.Sub_MColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sub M' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.Sub_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sub_F() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.Sub_FColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sub F' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.Sub_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Language() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.LanguageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Language' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.LanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIPANull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.IPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIPANull()
            Me(Me.tableIPA_Defs.IPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumberNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumberNull()
            Me(Me.tableIPA_Defs.NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitialNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.InitialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInitialNull()
            Me(Me.tableIPA_Defs.InitialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedialNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.MedialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedialNull()
            Me(Me.tableIPA_Defs.MedialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinalNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.FinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinalNull()
            Me(Me.tableIPA_Defs.FinalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableIPA_Defs.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClustersINull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.ClustersIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClustersINull()
            Me(Me.tableIPA_Defs.ClustersIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClustersMNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.ClustersMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClustersMNull()
            Me(Me.tableIPA_Defs.ClustersMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClustersFNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.ClustersFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClustersFNull()
            Me(Me.tableIPA_Defs.ClustersFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSub_INull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.Sub_IColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSub_INull()
            Me(Me.tableIPA_Defs.Sub_IColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSub_MNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.Sub_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSub_MNull()
            Me(Me.tableIPA_Defs.Sub_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSub_FNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.Sub_FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSub_FNull()
            Me(Me.tableIPA_Defs.Sub_FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanguageNull() As Boolean
            Return Me.IsNull(Me.tableIPA_Defs.LanguageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanguageNull()
            Me(Me.tableIPA_Defs.LanguageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MonoSyllablesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMonoSyllables As MonoSyllablesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMonoSyllables = CType(Me.Table,MonoSyllablesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syllable_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonoSyllables.Syllable_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Syllable Type' in table 'MonoSyllables' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonoSyllables.Syllable_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableMonoSyllables.IDColumn),String)
            End Get
            Set
                Me(Me.tableMonoSyllables.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyllable_TypeNull() As Boolean
            Return Me.IsNull(Me.tableMonoSyllables.Syllable_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyllable_TypeNull()
            Me(Me.tableMonoSyllables.Syllable_TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Rule_ListRow
        Inherits Global.System.Data.DataRow
        
        Private tableRule_List As Rule_ListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRule_List = CType(Me.Table,Rule_ListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRule_List.IPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPA' in table 'Rule List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRule_List.IPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I() As String
            Get
                Try 
                    Return CType(Me(Me.tableRule_List.IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I' in table 'Rule List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRule_List.IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M() As String
            Get
                Try 
                    Return CType(Me(Me.tableRule_List.MColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M' in table 'Rule List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRule_List.MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F() As String
            Get
                Try 
                    Return CType(Me(Me.tableRule_List.FColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F' in table 'Rule List' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRule_List.FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableRule_List.IDColumn),String)
            End Get
            Set
                Me(Me.tableRule_List.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIPANull() As Boolean
            Return Me.IsNull(Me.tableRule_List.IPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIPANull()
            Me(Me.tableRule_List.IPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINull() As Boolean
            Return Me.IsNull(Me.tableRule_List.IColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINull()
            Me(Me.tableRule_List.IColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNull() As Boolean
            Return Me.IsNull(Me.tableRule_List.MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNull()
            Me(Me.tableRule_List.MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFNull() As Boolean
            Return Me.IsNull(Me.tableRule_List.FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFNull()
            Me(Me.tableRule_List.FColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Speech_SampleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpeech_Sample = CType(Me.Table,Speech_SampleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Utterance() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.UtteranceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utterance' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.UtteranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Target() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.TargetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Target' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.TargetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CV_s() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample._CV_sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CV's' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample._CV_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syllables() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.SyllablesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Syllables' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.SyllablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.ICCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICC' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.ICCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.ICCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICCC' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.ICCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.MCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCC' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.MCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.MCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCCC' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.MCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.FCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCC' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.FCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.FCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCCC' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.FCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syllables_Glottal_Stops() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.Syllables_Glottal_StopsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Syllables Glottal Stops' in table 'Speech_Sample' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.Syllables_Glottal_StopsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HarmC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.HarmCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HarmC' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.HarmCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HarmV() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.HarmVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HarmV' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.HarmVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Redup() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.RedupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Redup' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.RedupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'Speech_Sample' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Illegal_Syllable_Shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.Illegal_Syllable_ShapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Illegal Syllable Shape' in table 'Speech_Sample' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.Illegal_Syllable_ShapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Omission_Epenthesis() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeech_Sample.Omission_EpenthesisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Omission Epenthesis' in table 'Speech_Sample' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeech_Sample.Omission_EpenthesisColumn) = value
            End Set
        End Property
        
     End Class
    
End Class
