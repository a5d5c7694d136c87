''' <summary>
''' The splash screen that My.Application shows while Form1 loads.
''' </summary>
Public NotInheritable Class Form9

End Class
