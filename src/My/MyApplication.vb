' When any exception goes unhandled, warns the user, saves Form1's dataset to a recovery file in
' the application path, then ends the process.
Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        Public Sub Errors() Handles Me.UnhandledException
            MsgBox("PAL has encountered an error and needs to close.  Please restart PAL. Your work will be loaded on startup.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
            ' WriteSchema stores the table structure with the rows, so the file can be read back
            ' without a separate schema.
            My.Forms.Form1.IPAdefsDataSet.WriteXml(My.Forms.Form1.ApplicationPath & "\temp_recovered.xml", Data.XmlWriteMode.WriteSchema)
            End
        End Sub

    End Class


End Namespace
