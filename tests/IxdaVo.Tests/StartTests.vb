Public Class StartTests
    <Fact>
    Public Sub ProgramStartsWithStartupFormInsideMainWindow()
        Dim ok = Ui.Run(Function() TypeOf Ui.MainForm Is IxdaVo.SoftwareMainForm AndAlso
                            Ui.Forms.StartupForm.Visible AndAlso
                            Ui.Forms.StartupForm.MdiParent Is Ui.MainForm AndAlso
                            Ui.MainForm.Text.EndsWith("3.3.0.0"))
        Assert.True(ok)
    End Sub

    <Fact>
    Public Sub MessageBoxesAreAnsweredAndKept()
        Ui.TakeMessages()
        Ui.Run(Sub() MsgBox("hello test", MsgBoxStyle.Critical))
        Assert.Contains("hello test", Ui.TakeMessages())
    End Sub
End Class
