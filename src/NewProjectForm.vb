Public Class NewProjectForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        DateTextbox.Text = Date.Today
        ' Shows this form inside the main window. An error here or on the date line is ignored by
        ' On Error Resume Next.
        Me.MdiParent = SoftwareMainForm
    End Sub


    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.garretor.com")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.garretor.net")
    End Sub


    Private Sub ExportImportToolStripMenuItem_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        Design1Steps.Close()
        rate.Close()
        Design1Steps = Nothing
        rate = Nothing
        Design1Steps.Show()

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        ' Errors from showing either form are skipped without any message.
        On Error Resume Next

        ' RatingMode picks the screen: False opens the design steps, True the rating form.
        ' MyFileTypeIsDesign records which one was chosen.
        If RatingMode = False Then
            MyFileTypeIsDesign = True
            Design1Steps.Visible = True
            Design1Steps.BringToFront()
            StartupForm.SendToBack()

        End If

        If RatingMode = True Then
            MyFileTypeIsDesign = False
            ' Made an MDI child before it is first shown: under Mono a form this wide that becomes one
            ' only in its Load takes the whole program down when it is closed.
            rate.MdiParent = SoftwareMainForm
            rate.Visible = True
            rate.BringToFront()
            StartupForm.SendToBack()

        End If

    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("https://www.tube-bundle-tools.example")
    End Sub
End Class
