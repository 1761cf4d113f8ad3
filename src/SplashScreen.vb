''' <summary>
''' Shown by dmo after a valid activation code. The failed trial check had hidden the main window
''' and the start form, so when Timer1 ticks they are shown again and the splash closes.
''' </summary>
Public Class SplashScreen

    Private Sub SplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The running assembly's version, as on the start form.
        Label3.Text = "Demo Version " & vbCrLf & "v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        SoftwareMainForm.Visible = True
        StartupForm.Visible = True
        StartupForm.BringToFront()
        Me.Close()
    End Sub
End Class
