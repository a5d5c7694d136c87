''' <summary>
''' What every table adapter of the program does. The program's data ships as one XML file per
''' DataSet (written by DataSet.WriteXml with its schema) beside the built program, in the Data
''' folder: Fill loads a table from that file, and Update writes the table back into it.
''' </summary>
Public MustInherit Class DataFileTableAdapter
    Inherits System.ComponentModel.Component

    Private _clearBeforeFill As Boolean = True

    ''' <summary>The DataSet class whose file this adapter reads.</summary>
    Protected MustOverride ReadOnly Property DataSetName() As String

    Public Property ClearBeforeFill() As Boolean
        Get
            Return _clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            _clearBeforeFill = value
        End Set
    End Property

    Friend ReadOnly Property DataFile() As String
        Get
            Dim folder As String = IO.Path.GetDirectoryName(GetType(DataFileTableAdapter).Assembly.Location)
            Return IO.Path.Combine(IO.Path.Combine(folder, "Data"), DataSetName & ".xml")
        End Get
    End Property

    ''' <summary>All the tables of the data file, in a DataSet of the table's own type.</summary>
    Private Function ReadDataFile(ByVal table As DataTable) As DataSet
        Dim source As DataSet = CType(Activator.CreateInstance(table.DataSet.GetType()), DataSet)
        source.ReadXml(DataFile, XmlReadMode.IgnoreSchema)
        Return source
    End Function

    ''' <summary>Loads the table's rows from the data file and returns how many there are.</summary>
    Public Overridable Function Fill(ByVal dataTable As DataTable) As Integer
        If Me.ClearBeforeFill Then
            dataTable.Clear()
        End If
        Dim source As DataTable = ReadDataFile(dataTable).Tables(dataTable.TableName)
        dataTable.Merge(source, False, MissingSchemaAction.Ignore)
        dataTable.AcceptChanges()
        Return source.Rows.Count
    End Function

    ''' <summary>Writes the table's rows into the data file in place of the rows it held.</summary>
    Public Overridable Function Update(ByVal dataTable As DataTable) As Integer
        Dim source As DataSet = ReadDataFile(dataTable)
        Dim changed As Integer = 0
        If dataTable.GetChanges() IsNot Nothing Then changed = dataTable.GetChanges().Rows.Count
        source.Tables(dataTable.TableName).Clear()
        source.Tables(dataTable.TableName).Merge(dataTable, False, MissingSchemaAction.Ignore)
        source.WriteXml(DataFile, XmlWriteMode.WriteSchema)
        dataTable.AcceptChanges()
        Return changed
    End Function
End Class
