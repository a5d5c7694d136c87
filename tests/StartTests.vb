''' <summary>
''' The program's start, as My.Application joins it.
''' </summary>
<TestFixture>
Public Class StartTests
    <Test>
    Public Sub MainFormIsForm1WithTheSpeechSampleGridAndNothingUnsaved()
        ' The program starts with no Form1 yet.
        PAL.My.MyProject.Forms.Form1 = Nothing
        Dim main As Form = Program.MainForm()
        main.Show()
        Assert.AreSame(PAL.My.MyProject.Forms.Form1, main)
        Dim grid As DataGridView = CType(main, PAL.Form1).DataGridView1
        Assert.AreEqual(17, grid.Columns.Count)
        Assert.AreEqual("Utterance", grid.Columns(0).HeaderText)
        Assert.AreEqual("Target", grid.Columns(1).HeaderText)
        Assert.IsTrue(CType(main, PAL.Form1).HasFileBeenSaved)
    End Sub
End Class
