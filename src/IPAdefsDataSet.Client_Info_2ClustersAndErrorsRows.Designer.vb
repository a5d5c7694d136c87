Partial Public Class IPAdefsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SubstitutionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubstitutionsRow)
        
        Public Event SubstitutionsRowDeleted As SubstitutionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSubstitutionsRow(ByVal row As SubstitutionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSubstitutionsRow(ByVal Utterance_Syllable As String, ByVal Taget_Syllable As String, ByVal Utterance_Shape As String, ByVal Target_Shape As String, ByVal Position As String, ByVal Complete_Utterance As String, ByVal Complete_Target As String, ByVal Harmony_Type As String, ByVal Epenthesis_Deletion As String) As SubstitutionsRow
            Dim rowSubstitutionsRow As SubstitutionsRow = CType(Me.NewRow,SubstitutionsRow)
            Dim columnValuesArray() As Object = New Object() {Utterance_Syllable, Taget_Syllable, Utterance_Shape, Target_Shape, Position, Complete_Utterance, Complete_Target, Harmony_Type, Epenthesis_Deletion}
            rowSubstitutionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubstitutionsRow)
            Return rowSubstitutionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubstitutionsDataTable = CType(MyBase.Clone,SubstitutionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubstitutionsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUtterance_Syllable = MyBase.Columns("Utterance Syllable")
            Me.columnTaget_Syllable = MyBase.Columns("Taget Syllable")
            Me.columnUtterance_Shape = MyBase.Columns("Utterance Shape")
            Me.columnTarget_Shape = MyBase.Columns("Target Shape")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnComplete_Utterance = MyBase.Columns("Complete Utterance")
            Me.columnComplete_Target = MyBase.Columns("Complete Target")
            Me.columnHarmony_Type = MyBase.Columns("Harmony Type")
            Me.columnEpenthesis_Deletion = MyBase.Columns("Epenthesis Deletion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUtterance_Syllable = New Global.System.Data.DataColumn("Utterance Syllable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtterance_Syllable)
            Me.columnTaget_Syllable = New Global.System.Data.DataColumn("Taget Syllable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaget_Syllable)
            Me.columnUtterance_Shape = New Global.System.Data.DataColumn("Utterance Shape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtterance_Shape)
            Me.columnTarget_Shape = New Global.System.Data.DataColumn("Target Shape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarget_Shape)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnComplete_Utterance = New Global.System.Data.DataColumn("Complete Utterance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplete_Utterance)
            Me.columnComplete_Target = New Global.System.Data.DataColumn("Complete Target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplete_Target)
            Me.columnHarmony_Type = New Global.System.Data.DataColumn("Harmony Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHarmony_Type)
            Me.columnEpenthesis_Deletion = New Global.System.Data.DataColumn("Epenthesis Deletion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEpenthesis_Deletion)
            Me.columnUtterance_Syllable.MaxLength = 50
            Me.columnTaget_Syllable.MaxLength = 50
            Me.columnUtterance_Shape.MaxLength = 50
            Me.columnTarget_Shape.MaxLength = 50
            Me.columnPosition.MaxLength = 50
            Me.columnComplete_Utterance.MaxLength = 50
            Me.columnComplete_Target.MaxLength = 50
            Me.columnHarmony_Type.MaxLength = 50
            Me.columnEpenthesis_Deletion.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSubstitutionsRow() As SubstitutionsRow
            Return CType(Me.NewRow,SubstitutionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubstitutionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubstitutionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SubstitutionsRowChangedEvent) Is Nothing) Then
                RaiseEvent SubstitutionsRowChanged(Me, New SubstitutionsRowChangeEvent(CType(e.Row,SubstitutionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SubstitutionsRowChangingEvent) Is Nothing) Then
                RaiseEvent SubstitutionsRowChanging(Me, New SubstitutionsRowChangeEvent(CType(e.Row,SubstitutionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SubstitutionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent SubstitutionsRowDeleted(Me, New SubstitutionsRowChangeEvent(CType(e.Row,SubstitutionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SubstitutionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent SubstitutionsRowDeleting(Me, New SubstitutionsRowChangeEvent(CType(e.Row,SubstitutionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSubstitutionsRow(ByVal row As SubstitutionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As IPAdefsDataSet = New IPAdefsDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SubstitutionsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Client_Info_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableClient_Info_2 As Client_Info_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClient_Info_2 = CType(Me.Table,Client_Info_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Field() As String
            Get
                Try 
                    Return CType(Me(Me.tableClient_Info_2.Data_FieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data Field' in table 'Client Info 2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClient_Info_2.Data_FieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property User_Input() As String
            Get
                Try 
                    Return CType(Me(Me.tableClient_Info_2.User_InputColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User Input' in table 'Client Info 2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClient_Info_2.User_InputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableClient_Info_2.IDColumn),String)
            End Get
            Set
                Me(Me.tableClient_Info_2.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_FieldNull() As Boolean
            Return Me.IsNull(Me.tableClient_Info_2.Data_FieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_FieldNull()
            Me(Me.tableClient_Info_2.Data_FieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUser_InputNull() As Boolean
            Return Me.IsNull(Me.tableClient_Info_2.User_InputColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUser_InputNull()
            Me(Me.tableClient_Info_2.User_InputColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClustersRow
        Inherits Global.System.Data.DataRow
        
        Private tableClusters As ClustersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClusters = CType(Me.Table,ClustersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cluster() As String
            Get
                Try 
                    Return CType(Me(Me.tableClusters.ClusterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cluster' in table 'Clusters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClusters.ClusterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Instances() As String
            Get
                Try 
                    Return CType(Me(Me.tableClusters.InstancesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instances' in table 'Clusters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClusters.InstancesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableClusters.IDColumn),String)
            End Get
            Set
                Me(Me.tableClusters.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Initial() As String
            Get
                Try 
                    Return CType(Me(Me.tableClusters.InitialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Initial' in table 'Clusters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClusters.InitialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Final() As String
            Get
                Try 
                    Return CType(Me(Me.tableClusters.FinalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final' in table 'Clusters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClusters.FinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sub_I() As String
            Get
                Try 
                    Return CType(Me(Me.tableClusters.Sub_IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sub I' in table 'Clusters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClusters.Sub_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sub_M() As String
            Get
                Try 
                    Return CType(Me(Me.tableClusters.Sub_MColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sub M' in table 'Clusters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClusters.Sub_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sub_F() As String
            Get
                Try 
                    Return CType(Me(Me.tableClusters.Sub_FColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sub F' in table 'Clusters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClusters.Sub_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClusterNull() As Boolean
            Return Me.IsNull(Me.tableClusters.ClusterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClusterNull()
            Me(Me.tableClusters.ClusterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstancesNull() As Boolean
            Return Me.IsNull(Me.tableClusters.InstancesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstancesNull()
            Me(Me.tableClusters.InstancesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitialNull() As Boolean
            Return Me.IsNull(Me.tableClusters.InitialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInitialNull()
            Me(Me.tableClusters.InitialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinalNull() As Boolean
            Return Me.IsNull(Me.tableClusters.FinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinalNull()
            Me(Me.tableClusters.FinalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSub_INull() As Boolean
            Return Me.IsNull(Me.tableClusters.Sub_IColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSub_INull()
            Me(Me.tableClusters.Sub_IColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSub_MNull() As Boolean
            Return Me.IsNull(Me.tableClusters.Sub_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSub_MNull()
            Me(Me.tableClusters.Sub_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSub_FNull() As Boolean
            Return Me.IsNull(Me.tableClusters.Sub_FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSub_FNull()
            Me(Me.tableClusters.Sub_FColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ErrorsRow
        Inherits Global.System.Data.DataRow
        
        Private tableErrors As ErrorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableErrors = CType(Me.Table,ErrorsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syllable_Shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableErrors.Syllable_ShapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Syllable Shape' in table 'Errors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableErrors.Syllable_ShapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syllable_Utterance() As String
            Get
                Try 
                    Return CType(Me(Me.tableErrors.Syllable_UtteranceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Syllable Utterance' in table 'Errors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableErrors.Syllable_UtteranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableErrors.Line_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line Number' in table 'Errors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableErrors.Line_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syllable_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableErrors.Syllable_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Syllable Number' in table 'Errors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableErrors.Syllable_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableErrors.IDColumn),String)
            End Get
            Set
                Me(Me.tableErrors.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyllable_ShapeNull() As Boolean
            Return Me.IsNull(Me.tableErrors.Syllable_ShapeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyllable_ShapeNull()
            Me(Me.tableErrors.Syllable_ShapeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyllable_UtteranceNull() As Boolean
            Return Me.IsNull(Me.tableErrors.Syllable_UtteranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyllable_UtteranceNull()
            Me(Me.tableErrors.Syllable_UtteranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine_NumberNull() As Boolean
            Return Me.IsNull(Me.tableErrors.Line_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLine_NumberNull()
            Me(Me.tableErrors.Line_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyllable_NumberNull() As Boolean
            Return Me.IsNull(Me.tableErrors.Syllable_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyllable_NumberNull()
            Me(Me.tableErrors.Syllable_NumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IPA_DefsRow
        Inherits Global.System.Data.DataRow
        
        Private tableIPA_Defs As IPA_DefsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIPA_Defs = CType(Me.Table,IPA_DefsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.IPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPA' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.IPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableIPA_Defs.IDColumn),String)
            End Get
            Set
                Me(Me.tableIPA_Defs.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Initial() As String
            Get
                Try 
                    Return CType(Me(Me.tableIPA_Defs.InitialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Initial' in table 'IPA Defs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIPA_Defs.InitialColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
