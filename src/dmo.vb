''' <summary>
''' The Activate button passes the typed code to acv and opens the splash screen, closing this form,
''' only when dDateGood(90) returns True. Exit ends the application only after a Yes confirmation.
''' </summary>
Public Class dmo
    Private Sub ActivateButton_Click(sender As Object, e As EventArgs) Handles ActivateButton.Click
        Try
            acv(activationcodeTextBox.Text)
            If dDateGood(90) Then
                SplashScreen.Show()
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        If MsgBox("Are you sure you want to exit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Exit") = MsgBoxResult.Yes Then Application.Exit()
    End Sub
End Class
