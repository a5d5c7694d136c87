Imports System.Reflection

''' <summary>
''' Reaches the program's own start path: My.Application creates the main form as it does at start.
''' </summary>
Public Module Program
    Public Function MainForm() As Form
        Dim app As Object = PAL.My.MyProject.Application
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return CType(app.GetType().GetProperty("MainForm", flags).GetValue(app, Nothing), Form)
    End Function
End Module
