' Stand-in for the ActiveLock3_6Net licensing library (no registry serves it). It always refuses:
' no licence is ever registered.
Public Module ActivelockValues
    Public ReadOnly Property RegisteredLevel() As String
        Get
            Return ""
        End Get
    End Property
End Module
