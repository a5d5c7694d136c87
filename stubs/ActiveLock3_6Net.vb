' Stand-in for ActiveLock3_6Net, the outside licensing library (no registry serves it), and for the
' program's ActivelockValues module that reads the registered level from it. This stand-in always
' refuses: it holds no key and reads no key, setting, file, date or start, so the level is always
' empty and never "Full Version-USA". Printing (Form8, Continue) therefore stays locked.
Namespace Global.ActiveLock3_6Net
    ''' <summary>
    ''' The licensing library's answer. No licence is ever registered here.
    ''' </summary>
    Public NotInheritable Class Licence
        Private Sub New()
        End Sub
        Public Shared ReadOnly Property RegisteredLevel() As String
            Get
                Return ""
            End Get
        End Property
    End Class
End Namespace

''' <summary>
''' The licence values the program reads (Form8 checks RegisteredLevel before printing).
''' </summary>
Public Module ActivelockValues
    Public ReadOnly Property RegisteredLevel() As String
        Get
            Return Global.ActiveLock3_6Net.Licence.RegisteredLevel
        End Get
    End Property
End Module
