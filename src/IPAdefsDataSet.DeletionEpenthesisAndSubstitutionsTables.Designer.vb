Option Strict Off
Option Explicit On

Partial Public Class IPAdefsDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DeletionEpenthesisSubstitutionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeletionEpenthesisSubstitutionsRow)
        
        Private columnUtterance_Syllable As Global.System.Data.DataColumn
        
        Private columnTaget_Syllable As Global.System.Data.DataColumn
        
        Private columnUtterance_Shape As Global.System.Data.DataColumn
        
        Private columnTarget_Shape As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnComplete_Utterance As Global.System.Data.DataColumn
        
        Private columnComplete_Target As Global.System.Data.DataColumn
        
        Private columnHarmony_Type As Global.System.Data.DataColumn
        
        Private columnEpenthesis_Deletion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DeletionEpenthesisSubstitutions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Utterance_SyllableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtterance_Syllable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taget_SyllableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaget_Syllable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Utterance_ShapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtterance_Shape
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Target_ShapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarget_Shape
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Complete_UtteranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplete_Utterance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Complete_TargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplete_Target
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Harmony_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHarmony_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Epenthesis_DeletionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEpenthesis_Deletion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeletionEpenthesisSubstitutionsRow
            Get
                Return CType(Me.Rows(index),DeletionEpenthesisSubstitutionsRow)
            End Get
        End Property
        
        Public Event DeletionEpenthesisSubstitutionsRowChanging As DeletionEpenthesisSubstitutionsRowChangeEventHandler
        
        Public Event DeletionEpenthesisSubstitutionsRowChanged As DeletionEpenthesisSubstitutionsRowChangeEventHandler
        
        Public Event DeletionEpenthesisSubstitutionsRowDeleting As DeletionEpenthesisSubstitutionsRowChangeEventHandler
        
        Public Event DeletionEpenthesisSubstitutionsRowDeleted As DeletionEpenthesisSubstitutionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDeletionEpenthesisSubstitutionsRow(ByVal row As DeletionEpenthesisSubstitutionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDeletionEpenthesisSubstitutionsRow(ByVal Utterance_Syllable As String, ByVal Taget_Syllable As String, ByVal Utterance_Shape As String, ByVal Target_Shape As String, ByVal Position As String, ByVal Complete_Utterance As String, ByVal Complete_Target As String, ByVal Harmony_Type As String, ByVal Epenthesis_Deletion As String) As DeletionEpenthesisSubstitutionsRow
            Dim rowDeletionEpenthesisSubstitutionsRow As DeletionEpenthesisSubstitutionsRow = CType(Me.NewRow,DeletionEpenthesisSubstitutionsRow)
            Dim columnValuesArray() As Object = New Object() {Utterance_Syllable, Taget_Syllable, Utterance_Shape, Target_Shape, Position, Complete_Utterance, Complete_Target, Harmony_Type, Epenthesis_Deletion}
            rowDeletionEpenthesisSubstitutionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeletionEpenthesisSubstitutionsRow)
            Return rowDeletionEpenthesisSubstitutionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DeletionEpenthesisSubstitutionsDataTable = CType(MyBase.Clone,DeletionEpenthesisSubstitutionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DeletionEpenthesisSubstitutionsDataTable()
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
        Public Function NewDeletionEpenthesisSubstitutionsRow() As DeletionEpenthesisSubstitutionsRow
            Return CType(Me.NewRow,DeletionEpenthesisSubstitutionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeletionEpenthesisSubstitutionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeletionEpenthesisSubstitutionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DeletionEpenthesisSubstitutionsRowChangedEvent) Is Nothing) Then
                RaiseEvent DeletionEpenthesisSubstitutionsRowChanged(Me, New DeletionEpenthesisSubstitutionsRowChangeEvent(CType(e.Row,DeletionEpenthesisSubstitutionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DeletionEpenthesisSubstitutionsRowChangingEvent) Is Nothing) Then
                RaiseEvent DeletionEpenthesisSubstitutionsRowChanging(Me, New DeletionEpenthesisSubstitutionsRowChangeEvent(CType(e.Row,DeletionEpenthesisSubstitutionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DeletionEpenthesisSubstitutionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DeletionEpenthesisSubstitutionsRowDeleted(Me, New DeletionEpenthesisSubstitutionsRowChangeEvent(CType(e.Row,DeletionEpenthesisSubstitutionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DeletionEpenthesisSubstitutionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DeletionEpenthesisSubstitutionsRowDeleting(Me, New DeletionEpenthesisSubstitutionsRowChangeEvent(CType(e.Row,DeletionEpenthesisSubstitutionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDeletionEpenthesisSubstitutionsRow(ByVal row As DeletionEpenthesisSubstitutionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IPAdefsDataSet = New IPAdefsDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DeletionEpenthesisSubstitutionsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    Partial Public Class StatisticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatisticsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StatisticsRowDeletingEvent) Is Nothing) Then
                RaiseEvent StatisticsRowDeleting(Me, New StatisticsRowChangeEvent(CType(e.Row,StatisticsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStatisticsRow(ByVal row As StatisticsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IPAdefsDataSet = New IPAdefsDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StatisticsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SubstitutionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubstitutionsRow)
        
        Private columnUtterance_Syllable As Global.System.Data.DataColumn
        
        Private columnTaget_Syllable As Global.System.Data.DataColumn
        
        Private columnUtterance_Shape As Global.System.Data.DataColumn
        
        Private columnTarget_Shape As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnComplete_Utterance As Global.System.Data.DataColumn
        
        Private columnComplete_Target As Global.System.Data.DataColumn
        
        Private columnHarmony_Type As Global.System.Data.DataColumn
        
        Private columnEpenthesis_Deletion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Substitutions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Utterance_SyllableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtterance_Syllable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taget_SyllableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaget_Syllable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Utterance_ShapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtterance_Shape
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Target_ShapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarget_Shape
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Complete_UtteranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplete_Utterance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Complete_TargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplete_Target
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Harmony_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHarmony_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Epenthesis_DeletionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEpenthesis_Deletion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SubstitutionsRow
            Get
                Return CType(Me.Rows(index),SubstitutionsRow)
            End Get
        End Property
        
        Public Event SubstitutionsRowChanging As SubstitutionsRowChangeEventHandler
        
        Public Event SubstitutionsRowChanged As SubstitutionsRowChangeEventHandler
        
        Public Event SubstitutionsRowDeleting As SubstitutionsRowChangeEventHandler
        
    End Class
    
End Class
