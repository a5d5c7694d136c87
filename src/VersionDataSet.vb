Partial Class VersionDataSet

    Partial Public Class VersionDataTable
    End Class

End Class
