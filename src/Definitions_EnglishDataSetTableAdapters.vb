' The table adapters of Definitions_EnglishDataSet: each reads its table from Data\Definitions_EnglishDataSet.xml.
Namespace Definitions_EnglishDataSetTableAdapters

    ''' <summary>
    ''' Only the class name sets these four adapters apart: each overrides just DataSetName, and all
    ''' four return the same data set name.
    ''' </summary>
    Public Class AffricatesTableTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                ' This string must stay equal to the one in the other three adapters, so renaming
                ' the data set means changing all four together.
                Return "Definitions_EnglishDataSet"
            End Get
        End Property
    End Class

    Public Class ClustersTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "Definitions_EnglishDataSet"
            End Get
        End Property
    End Class

    Public Class Initial_Consonant_ClustersTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "Definitions_EnglishDataSet"
            End Get
        End Property
    End Class

    Public Class PhonemesTableAdapter
        Inherits DataFileTableAdapter

        Protected Overrides ReadOnly Property DataSetName() As String
            Get
                Return "Definitions_EnglishDataSet"
            End Get
        End Property
    End Class
End Namespace
