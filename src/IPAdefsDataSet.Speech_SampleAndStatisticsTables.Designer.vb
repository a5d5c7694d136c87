Option Strict Off
Option Explicit On

Partial Public Class IPAdefsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Speech_SampleDataTable
        Inherits Global.System.Data.TypedTableBase(Of Speech_SampleRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyllablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyllables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ICCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ICCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FCCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Syllables_Glottal_StopsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyllables_Glottal_Stops
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HarmCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHarmC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HarmVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHarmV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RedupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Illegal_Syllable_ShapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIllegal_Syllable_Shape
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Omission_EpenthesisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmission_Epenthesis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Speech_SampleRow
            Get
                Return CType(Me.Rows(index),Speech_SampleRow)
            End Get
        End Property
        
        Public Event Speech_SampleRowChanging As Speech_SampleRowChangeEventHandler
        
        Public Event Speech_SampleRowChanged As Speech_SampleRowChangeEventHandler
        
        Public Event Speech_SampleRowDeleting As Speech_SampleRowChangeEventHandler
        
        Public Event Speech_SampleRowDeleted As Speech_SampleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSpeech_SampleRow(ByVal row As Speech_SampleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSpeech_SampleRow( _
                    ByVal Utterance As String,  _
                    ByVal Target As String,  _
                    ByVal _CV_s As String,  _
                    ByVal Syllables As String,  _
                    ByVal ICC As String,  _
                    ByVal ICCC As String,  _
                    ByVal MCC As String,  _
                    ByVal MCCC As String,  _
                    ByVal FCC As String,  _
                    ByVal FCCC As String,  _
                    ByVal Syllables_Glottal_Stops As String,  _
                    ByVal HarmC As String,  _
                    ByVal HarmV As String,  _
                    ByVal Redup As String,  _
                    ByVal Comments As String,  _
                    ByVal Illegal_Syllable_Shape As String,  _
                    ByVal Omission_Epenthesis As String) As Speech_SampleRow
            Dim rowSpeech_SampleRow As Speech_SampleRow = CType(Me.NewRow,Speech_SampleRow)
            Dim columnValuesArray() As Object = New Object() {Utterance, Target, _CV_s, Syllables, ICC, ICCC, MCC, MCCC, FCC, FCCC, Syllables_Glottal_Stops, HarmC, HarmV, Redup, Comments, Illegal_Syllable_Shape, Omission_Epenthesis}
            rowSpeech_SampleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSpeech_SampleRow)
            Return rowSpeech_SampleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Speech_SampleDataTable = CType(MyBase.Clone,Speech_SampleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Speech_SampleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUtterance = MyBase.Columns("Utterance")
            Me.columnTarget = MyBase.Columns("Target")
            Me._columnCV_s = MyBase.Columns("CV's")
            Me.columnSyllables = MyBase.Columns("Syllables")
            Me.columnICC = MyBase.Columns("ICC")
            Me.columnICCC = MyBase.Columns("ICCC")
            Me.columnMCC = MyBase.Columns("MCC")
            Me.columnMCCC = MyBase.Columns("MCCC")
            Me.columnFCC = MyBase.Columns("FCC")
            Me.columnFCCC = MyBase.Columns("FCCC")
            Me.columnSyllables_Glottal_Stops = MyBase.Columns("Syllables Glottal Stops")
            Me.columnHarmC = MyBase.Columns("HarmC")
            Me.columnHarmV = MyBase.Columns("HarmV")
            Me.columnRedup = MyBase.Columns("Redup")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnIllegal_Syllable_Shape = MyBase.Columns("Illegal Syllable Shape")
            Me.columnOmission_Epenthesis = MyBase.Columns("Omission Epenthesis")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUtterance = New Global.System.Data.DataColumn("Utterance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtterance)
            Me.columnTarget = New Global.System.Data.DataColumn("Target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarget)
            Me._columnCV_s = New Global.System.Data.DataColumn("CV's", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCV_s.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCV_s")
            Me._columnCV_s.ExtendedProperties.Add("Generator_UserColumnName", "CV's")
            MyBase.Columns.Add(Me._columnCV_s)
            Me.columnSyllables = New Global.System.Data.DataColumn("Syllables", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyllables)
            Me.columnICC = New Global.System.Data.DataColumn("ICC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICC)
            Me.columnICCC = New Global.System.Data.DataColumn("ICCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICCC)
            Me.columnMCC = New Global.System.Data.DataColumn("MCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCC)
            Me.columnMCCC = New Global.System.Data.DataColumn("MCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCCC)
            Me.columnFCC = New Global.System.Data.DataColumn("FCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCC)
            Me.columnFCCC = New Global.System.Data.DataColumn("FCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCCC)
            Me.columnSyllables_Glottal_Stops = New Global.System.Data.DataColumn("Syllables Glottal Stops", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyllables_Glottal_Stops)
            Me.columnHarmC = New Global.System.Data.DataColumn("HarmC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHarmC)
            Me.columnHarmV = New Global.System.Data.DataColumn("HarmV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHarmV)
            Me.columnRedup = New Global.System.Data.DataColumn("Redup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedup)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnIllegal_Syllable_Shape = New Global.System.Data.DataColumn("Illegal Syllable Shape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIllegal_Syllable_Shape)
            Me.columnOmission_Epenthesis = New Global.System.Data.DataColumn("Omission Epenthesis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmission_Epenthesis)
            Me.columnUtterance.MaxLength = 50
            Me.columnTarget.MaxLength = 50
            Me._columnCV_s.MaxLength = 50
            Me.columnSyllables.MaxLength = 50
            Me.columnICC.MaxLength = 50
            Me.columnICCC.MaxLength = 50
            Me.columnMCC.MaxLength = 50
            Me.columnMCCC.MaxLength = 50
            Me.columnFCC.MaxLength = 50
            Me.columnFCCC.MaxLength = 50
            Me.columnSyllables_Glottal_Stops.MaxLength = 50
            Me.columnHarmC.MaxLength = 50
            Me.columnHarmV.MaxLength = 50
            Me.columnRedup.MaxLength = 50
            Me.columnComments.MaxLength = 50
            Me.columnIllegal_Syllable_Shape.MaxLength = 50
            Me.columnOmission_Epenthesis.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSpeech_SampleRow() As Speech_SampleRow
            Return CType(Me.NewRow,Speech_SampleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Speech_SampleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Speech_SampleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Speech_SampleRowChangedEvent) Is Nothing) Then
                RaiseEvent Speech_SampleRowChanged(Me, New Speech_SampleRowChangeEvent(CType(e.Row,Speech_SampleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Speech_SampleRowChangingEvent) Is Nothing) Then
                RaiseEvent Speech_SampleRowChanging(Me, New Speech_SampleRowChangeEvent(CType(e.Row,Speech_SampleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Speech_SampleRowDeletedEvent) Is Nothing) Then
                RaiseEvent Speech_SampleRowDeleted(Me, New Speech_SampleRowChangeEvent(CType(e.Row,Speech_SampleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Speech_SampleRowDeletingEvent) Is Nothing) Then
                RaiseEvent Speech_SampleRowDeleting(Me, New Speech_SampleRowChangeEvent(CType(e.Row,Speech_SampleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSpeech_SampleRow(ByVal row As Speech_SampleRow)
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
            attribute2.FixedValue = "Speech_SampleDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StatisticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatisticsRow)
        
        Private columnClass As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnDescriptive As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Statistics"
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
        Protected Sub New( _
                    ByVal info As Global.System.Runtime.Serialization.SerializationInfo,  _
                    ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescriptive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StatisticsRow
            Get
                Return CType(Me.Rows(index),StatisticsRow)
            End Get
        End Property
        
        Public Event StatisticsRowChanging As StatisticsRowChangeEventHandler
        
        Public Event StatisticsRowChanged As StatisticsRowChangeEventHandler
        
        Public Event StatisticsRowDeleting As StatisticsRowChangeEventHandler
        
        Public Event StatisticsRowDeleted As StatisticsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStatisticsRow(ByVal row As StatisticsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStatisticsRow(ByVal _Class As String, ByVal Number As String, ByVal Frequency As String, ByVal Descriptive As String, ByVal ID As String) As StatisticsRow
            Dim rowStatisticsRow As StatisticsRow = CType(Me.NewRow,StatisticsRow)
            Dim columnValuesArray() As Object = New Object() {_Class, Number, Frequency, Descriptive, ID}
            rowStatisticsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStatisticsRow)
            Return rowStatisticsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As String) As StatisticsRow
            Return CType(Me.Rows.Find(New Object() {ID}),StatisticsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatisticsDataTable = CType(MyBase.Clone,StatisticsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatisticsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClass = MyBase.Columns("Class")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnDescriptive = MyBase.Columns("Descriptive")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnDescriptive = New Global.System.Data.DataColumn("Descriptive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptive)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnClass.MaxLength = 50
            Me.columnNumber.MaxLength = 50
            Me.columnFrequency.MaxLength = 50
            Me.columnDescriptive.MaxLength = 50
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStatisticsRow() As StatisticsRow
            Return CType(Me.NewRow,StatisticsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatisticsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatisticsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StatisticsRowChangedEvent) Is Nothing) Then
                RaiseEvent StatisticsRowChanged(Me, New StatisticsRowChangeEvent(CType(e.Row,StatisticsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StatisticsRowChangingEvent) Is Nothing) Then
                RaiseEvent StatisticsRowChanging(Me, New StatisticsRowChangeEvent(CType(e.Row,StatisticsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StatisticsRowDeletedEvent) Is Nothing) Then
                RaiseEvent StatisticsRowDeleted(Me, New StatisticsRowChangeEvent(CType(e.Row,StatisticsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
