' The table adapters of IPAdefsDataSet: each reads and writes its table in Data\IPAdefsDataSet.xml.
Namespace IPAdefsDataSetTableAdapters

    ''' <summary>
    ''' Adds nothing to DataFileTableAdapter but the name of the data set it belongs to; the nine
    ''' adapters below differ from it only in their class name, and UpdateAll pairs each one with
    ''' the table of the same name in IPAdefsDataSet.
    ''' </summary>
    Public Class Client_Info_2TableAdapter
        Inherits DataFileTableAdapter

        ''' <summary>
        ''' All ten adapters in this namespace return this same name, so they all name one data set.
        ''' </summary>
        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    Public Class ClustersTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    Public Class DeletionEpenthesisSubstitutionsTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    Public Class ErrorsTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    Public Class IPA_DefsTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    Public Class MonoSyllablesTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    Public Class Rule_ListTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    Public Class Speech_SampleTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    Public Class StatisticsTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    Public Class SubstitutionsTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "IPAdefsDataSet"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Saves the tables of the adapters it holds back to their data file in one call.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' The two values are 0 and 1, so a new manager's UpdateOrder field starts as
        ''' InsertUpdateDelete, the Integer default.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        ''' <summary>
        ''' There is one field per adapter, and each stays Nothing until its property is set.
        ''' UpdateAll passes over a table whose adapter is Nothing.
        ''' </summary>
        Private _Client_Info_2 As Client_Info_2TableAdapter
        Private _Clusters As ClustersTableAdapter
        Private _DeletionEpenthesisSubstitutions As DeletionEpenthesisSubstitutionsTableAdapter
        Private _Errors As ErrorsTableAdapter
        Private _IPA_Defs As IPA_DefsTableAdapter
        Private _MonoSyllables As MonoSyllablesTableAdapter
        Private _Rule_List As Rule_ListTableAdapter
        Private _Speech_Sample As Speech_SampleTableAdapter
        Private _Statistics As StatisticsTableAdapter
        Private _Substitutions As SubstitutionsTableAdapter
        ''' <summary>
        ''' These start at their defaults, InsertUpdateDelete and False. They change only through
        ''' UpdateOrder and BackupDataSetBeforeUpdate.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption
        Private _backupDataSetBeforeUpdate As Boolean

        ''' <summary>
        ''' Like the other adapter properties, the setter stores the adapter as given, with no
        ''' check. Setting Nothing takes this table out of the next UpdateAll, and setting an
        ''' adapter again puts the table back in.
        ''' </summary>
        Public Property Client_Info_2TableAdapter() As Client_Info_2TableAdapter
            Get
                Return _Client_Info_2
            End Get
            Set(ByVal value As Client_Info_2TableAdapter)
                _Client_Info_2 = value
            End Set
        End Property

        Public Property ClustersTableAdapter() As ClustersTableAdapter
            Get
                Return _Clusters
            End Get
            Set(ByVal value As ClustersTableAdapter)
                _Clusters = value
            End Set
        End Property

        Public Property DeletionEpenthesisSubstitutionsTableAdapter() As DeletionEpenthesisSubstitutionsTableAdapter
            Get
                Return _DeletionEpenthesisSubstitutions
            End Get
            Set(ByVal value As DeletionEpenthesisSubstitutionsTableAdapter)
                _DeletionEpenthesisSubstitutions = value
            End Set
        End Property

        Public Property ErrorsTableAdapter() As ErrorsTableAdapter
            Get
                Return _Errors
            End Get
            Set(ByVal value As ErrorsTableAdapter)
                _Errors = value
            End Set
        End Property

        Public Property IPA_DefsTableAdapter() As IPA_DefsTableAdapter
            Get
                Return _IPA_Defs
            End Get
            Set(ByVal value As IPA_DefsTableAdapter)
                _IPA_Defs = value
            End Set
        End Property

        Public Property MonoSyllablesTableAdapter() As MonoSyllablesTableAdapter
            Get
                Return _MonoSyllables
            End Get
            Set(ByVal value As MonoSyllablesTableAdapter)
                _MonoSyllables = value
            End Set
        End Property

        Public Property Rule_ListTableAdapter() As Rule_ListTableAdapter
            Get
                Return _Rule_List
            End Get
            Set(ByVal value As Rule_ListTableAdapter)
                _Rule_List = value
            End Set
        End Property

        Public Property Speech_SampleTableAdapter() As Speech_SampleTableAdapter
            Get
                Return _Speech_Sample
            End Get
            Set(ByVal value As Speech_SampleTableAdapter)
                _Speech_Sample = value
            End Set
        End Property

        Public Property StatisticsTableAdapter() As StatisticsTableAdapter
            Get
                Return _Statistics
            End Get
            Set(ByVal value As StatisticsTableAdapter)
                _Statistics = value
            End Set
        End Property

        Public Property SubstitutionsTableAdapter() As SubstitutionsTableAdapter
            Get
                Return _Substitutions
            End Get
            Set(ByVal value As SubstitutionsTableAdapter)
                _Substitutions = value
            End Set
        End Property

        ''' <summary>The data file has no separate inserts, updates and deletes; the order is kept as set.</summary>
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return _updateOrder
            End Get
            Set(ByVal value As UpdateOrderOption)
                _updateOrder = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return _backupDataSetBeforeUpdate
            End Get
            Set(ByVal value As Boolean)
                _backupDataSetBeforeUpdate = value
            End Set
        End Property

        ''' <summary>Writes the tables of every adapter held; returns how many rows had changed.</summary>
        Public Function UpdateAll(ByVal dataSet As IPAdefsDataSet) As Integer
            ' A missing data set fails at once, before any adapter has written anything.
            If dataSet Is Nothing Then Throw New ArgumentNullException("dataSet")
            ' If nothing in the data set has a pending change, no adapter is called at all, so
            ' nothing is written and 0 comes back.
            If Not dataSet.HasChanges() Then Return 0
            ' This keeps a running sum of the row counts that each adapter's Update returns. For
            ' example, 2 changed rows in Clusters and 3 in Errors give 5.
            Dim count As Integer = 0
            ' Tables are written one after another in this fixed order. If one Update throws, the
            ' adapters after it are not called, and the tables already written stay written.
            If _Client_Info_2 IsNot Nothing Then count += _Client_Info_2.Update(dataSet.Client_Info_2)
            If _Clusters IsNot Nothing Then count += _Clusters.Update(dataSet.Clusters)
            If _DeletionEpenthesisSubstitutions IsNot Nothing Then count += _DeletionEpenthesisSubstitutions.Update(dataSet.DeletionEpenthesisSubstitutions)
            If _Errors IsNot Nothing Then count += _Errors.Update(dataSet.Errors)
            If _IPA_Defs IsNot Nothing Then count += _IPA_Defs.Update(dataSet.IPA_Defs)
            If _MonoSyllables IsNot Nothing Then count += _MonoSyllables.Update(dataSet.MonoSyllables)
            If _Rule_List IsNot Nothing Then count += _Rule_List.Update(dataSet.Rule_List)
            If _Speech_Sample IsNot Nothing Then count += _Speech_Sample.Update(dataSet.Speech_Sample)
            If _Statistics IsNot Nothing Then count += _Statistics.Update(dataSet.Statistics)
            If _Substitutions IsNot Nothing Then count += _Substitutions.Update(dataSet.Substitutions)
            ' Only tables whose adapter was set add to the total; changes in a table with no
            ' adapter are neither written nor counted.
            Return count
        End Function
    End Class
End Namespace
