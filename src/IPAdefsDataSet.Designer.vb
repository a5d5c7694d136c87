'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("IPAdefsDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class IPAdefsDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableClient_Info_2 As Client_Info_2DataTable
    
    Private tableClusters As ClustersDataTable
    
    Private tableErrors As ErrorsDataTable
    
    Private tableIPA_Defs As IPA_DefsDataTable
    
    Private tableMonoSyllables As MonoSyllablesDataTable
    
    Private tableRule_List As Rule_ListDataTable
    
    Private tableSpeech_Sample As Speech_SampleDataTable
    
    Private tableStatistics As StatisticsDataTable
    
    Private tableDeletionEpenthesisSubstitutions As DeletionEpenthesisSubstitutionsDataTable
    
    Private tableSubstitutions As SubstitutionsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Client Info 2")) Is Nothing) Then
                MyBase.Tables.Add(New Client_Info_2DataTable(ds.Tables("Client Info 2")))
            End If
            If (Not (ds.Tables("Clusters")) Is Nothing) Then
                MyBase.Tables.Add(New ClustersDataTable(ds.Tables("Clusters")))
            End If
            If (Not (ds.Tables("Errors")) Is Nothing) Then
                MyBase.Tables.Add(New ErrorsDataTable(ds.Tables("Errors")))
            End If
            If (Not (ds.Tables("IPA Defs")) Is Nothing) Then
                MyBase.Tables.Add(New IPA_DefsDataTable(ds.Tables("IPA Defs")))
            End If
            If (Not (ds.Tables("MonoSyllables")) Is Nothing) Then
                MyBase.Tables.Add(New MonoSyllablesDataTable(ds.Tables("MonoSyllables")))
            End If
            If (Not (ds.Tables("Rule List")) Is Nothing) Then
                MyBase.Tables.Add(New Rule_ListDataTable(ds.Tables("Rule List")))
            End If
            If (Not (ds.Tables("Speech_Sample")) Is Nothing) Then
                MyBase.Tables.Add(New Speech_SampleDataTable(ds.Tables("Speech_Sample")))
            End If
            If (Not (ds.Tables("Statistics")) Is Nothing) Then
                MyBase.Tables.Add(New StatisticsDataTable(ds.Tables("Statistics")))
            End If
            If (Not (ds.Tables("DeletionEpenthesisSubstitutions")) Is Nothing) Then
                MyBase.Tables.Add(New DeletionEpenthesisSubstitutionsDataTable(ds.Tables("DeletionEpenthesisSubstitutions")))
            End If
            If (Not (ds.Tables("Substitutions")) Is Nothing) Then
                MyBase.Tables.Add(New SubstitutionsDataTable(ds.Tables("Substitutions")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Client_Info_2() As Client_Info_2DataTable
        Get
            Return Me.tableClient_Info_2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clusters() As ClustersDataTable
        Get
            Return Me.tableClusters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Errors() As ErrorsDataTable
        Get
            Return Me.tableErrors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IPA_Defs() As IPA_DefsDataTable
        Get
            Return Me.tableIPA_Defs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonoSyllables() As MonoSyllablesDataTable
        Get
            Return Me.tableMonoSyllables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rule_List() As Rule_ListDataTable
        Get
            Return Me.tableRule_List
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Speech_Sample() As Speech_SampleDataTable
        Get
            Return Me.tableSpeech_Sample
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Statistics() As StatisticsDataTable
        Get
            Return Me.tableStatistics
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeletionEpenthesisSubstitutions() As DeletionEpenthesisSubstitutionsDataTable
        Get
            Return Me.tableDeletionEpenthesisSubstitutions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Substitutions() As SubstitutionsDataTable
        Get
            Return Me.tableSubstitutions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As IPAdefsDataSet = CType(MyBase.Clone,IPAdefsDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Client Info 2")) Is Nothing) Then
                MyBase.Tables.Add(New Client_Info_2DataTable(ds.Tables("Client Info 2")))
            End If
            If (Not (ds.Tables("Clusters")) Is Nothing) Then
                MyBase.Tables.Add(New ClustersDataTable(ds.Tables("Clusters")))
            End If
            If (Not (ds.Tables("Errors")) Is Nothing) Then
                MyBase.Tables.Add(New ErrorsDataTable(ds.Tables("Errors")))
            End If
            If (Not (ds.Tables("IPA Defs")) Is Nothing) Then
                MyBase.Tables.Add(New IPA_DefsDataTable(ds.Tables("IPA Defs")))
            End If
            If (Not (ds.Tables("MonoSyllables")) Is Nothing) Then
                MyBase.Tables.Add(New MonoSyllablesDataTable(ds.Tables("MonoSyllables")))
            End If
            If (Not (ds.Tables("Rule List")) Is Nothing) Then
                MyBase.Tables.Add(New Rule_ListDataTable(ds.Tables("Rule List")))
            End If
            If (Not (ds.Tables("Speech_Sample")) Is Nothing) Then
                MyBase.Tables.Add(New Speech_SampleDataTable(ds.Tables("Speech_Sample")))
            End If
            If (Not (ds.Tables("Statistics")) Is Nothing) Then
                MyBase.Tables.Add(New StatisticsDataTable(ds.Tables("Statistics")))
            End If
            If (Not (ds.Tables("DeletionEpenthesisSubstitutions")) Is Nothing) Then
                MyBase.Tables.Add(New DeletionEpenthesisSubstitutionsDataTable(ds.Tables("DeletionEpenthesisSubstitutions")))
            End If
            If (Not (ds.Tables("Substitutions")) Is Nothing) Then
                MyBase.Tables.Add(New SubstitutionsDataTable(ds.Tables("Substitutions")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClient_Info_2 = CType(MyBase.Tables("Client Info 2"),Client_Info_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableClient_Info_2) Is Nothing) Then
                Me.tableClient_Info_2.InitVars
            End If
        End If
        Me.tableClusters = CType(MyBase.Tables("Clusters"),ClustersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClusters) Is Nothing) Then
                Me.tableClusters.InitVars
            End If
        End If
        Me.tableErrors = CType(MyBase.Tables("Errors"),ErrorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableErrors) Is Nothing) Then
                Me.tableErrors.InitVars
            End If
        End If
        Me.tableIPA_Defs = CType(MyBase.Tables("IPA Defs"),IPA_DefsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIPA_Defs) Is Nothing) Then
                Me.tableIPA_Defs.InitVars
            End If
        End If
        Me.tableMonoSyllables = CType(MyBase.Tables("MonoSyllables"),MonoSyllablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonoSyllables) Is Nothing) Then
                Me.tableMonoSyllables.InitVars
            End If
        End If
        Me.tableRule_List = CType(MyBase.Tables("Rule List"),Rule_ListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRule_List) Is Nothing) Then
                Me.tableRule_List.InitVars
            End If
        End If
        Me.tableSpeech_Sample = CType(MyBase.Tables("Speech_Sample"),Speech_SampleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpeech_Sample) Is Nothing) Then
                Me.tableSpeech_Sample.InitVars
            End If
        End If
        Me.tableStatistics = CType(MyBase.Tables("Statistics"),StatisticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatistics) Is Nothing) Then
                Me.tableStatistics.InitVars
            End If
        End If
        Me.tableDeletionEpenthesisSubstitutions = CType(MyBase.Tables("DeletionEpenthesisSubstitutions"),DeletionEpenthesisSubstitutionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeletionEpenthesisSubstitutions) Is Nothing) Then
                Me.tableDeletionEpenthesisSubstitutions.InitVars
            End If
        End If
        Me.tableSubstitutions = CType(MyBase.Tables("Substitutions"),SubstitutionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubstitutions) Is Nothing) Then
                Me.tableSubstitutions.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "IPAdefsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/IPAdefsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClient_Info_2 = New Client_Info_2DataTable()
        MyBase.Tables.Add(Me.tableClient_Info_2)
        Me.tableClusters = New ClustersDataTable()
        MyBase.Tables.Add(Me.tableClusters)
        Me.tableErrors = New ErrorsDataTable()
        MyBase.Tables.Add(Me.tableErrors)
        Me.tableIPA_Defs = New IPA_DefsDataTable()
        MyBase.Tables.Add(Me.tableIPA_Defs)
        Me.tableMonoSyllables = New MonoSyllablesDataTable()
        MyBase.Tables.Add(Me.tableMonoSyllables)
        Me.tableRule_List = New Rule_ListDataTable()
        MyBase.Tables.Add(Me.tableRule_List)
        Me.tableSpeech_Sample = New Speech_SampleDataTable()
        MyBase.Tables.Add(Me.tableSpeech_Sample)
        Me.tableStatistics = New StatisticsDataTable()
        MyBase.Tables.Add(Me.tableStatistics)
        Me.tableDeletionEpenthesisSubstitutions = New DeletionEpenthesisSubstitutionsDataTable()
        MyBase.Tables.Add(Me.tableDeletionEpenthesisSubstitutions)
        Me.tableSubstitutions = New SubstitutionsDataTable()
        MyBase.Tables.Add(Me.tableSubstitutions)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClient_Info_2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClusters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeErrors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIPA_Defs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMonoSyllables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRule_List() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSpeech_Sample() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStatistics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeletionEpenthesisSubstitutions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSubstitutions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As IPAdefsDataSet = New IPAdefsDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Client_Info_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Client_Info_2Row)
        
        Private columnData_Field As Global.System.Data.DataColumn
        
        Private columnUser_Input As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Client Info 2"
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
        Public ReadOnly Property Data_FieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property User_InputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Input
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Client_Info_2Row
            Get
                Return CType(Me.Rows(index),Client_Info_2Row)
            End Get
        End Property
        
        Public Event Client_Info_2RowChanging As Client_Info_2RowChangeEventHandler
        
        Public Event Client_Info_2RowChanged As Client_Info_2RowChangeEventHandler
        
        Public Event Client_Info_2RowDeleting As Client_Info_2RowChangeEventHandler
        
        Public Event Client_Info_2RowDeleted As Client_Info_2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClient_Info_2Row(ByVal row As Client_Info_2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClient_Info_2Row(ByVal Data_Field As String, ByVal User_Input As String, ByVal ID As String) As Client_Info_2Row
            Dim rowClient_Info_2Row As Client_Info_2Row = CType(Me.NewRow,Client_Info_2Row)
            Dim columnValuesArray() As Object = New Object() {Data_Field, User_Input, ID}
            rowClient_Info_2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowClient_Info_2Row)
            Return rowClient_Info_2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As String) As Client_Info_2Row
            Return CType(Me.Rows.Find(New Object() {ID}),Client_Info_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Client_Info_2DataTable = CType(MyBase.Clone,Client_Info_2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Client_Info_2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnData_Field = MyBase.Columns("Data Field")
            Me.columnUser_Input = MyBase.Columns("User Input")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnData_Field = New Global.System.Data.DataColumn("Data Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Field)
            Me.columnUser_Input = New Global.System.Data.DataColumn("User Input", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Input)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnData_Field.MaxLength = 50
            Me.columnUser_Input.MaxLength = 50
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClient_Info_2Row() As Client_Info_2Row
            Return CType(Me.NewRow,Client_Info_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Client_Info_2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Client_Info_2Row)
        End Function
        
    End Class
    
End Class
