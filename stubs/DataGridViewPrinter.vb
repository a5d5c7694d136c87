' Stand-in for the outside DataGridViewPrinter class (no registry serves it).
Public Class DataGridViewPrinter
    Public Sub New(ByVal grid As DataGridView, ByVal printDocument As Printing.PrintDocument, ByVal centerOnPage As Boolean, ByVal withTitle As Boolean, ByVal titleText As String, ByVal titleFont As Font, ByVal titleColor As Color, ByVal withPaging As Boolean)
    End Sub
    Public Function DrawDataGridView(ByVal g As Graphics) As Boolean
        Return False
    End Function
End Class
