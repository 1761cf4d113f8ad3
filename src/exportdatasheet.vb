Public Class exportdatasheet

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        ' Hides rather than closes, so the typed comments and molecular weights stay on this
        ' instance.
        Me.Visible = False
    End Sub

    Private Sub exportdatasheetbtn_Click(sender As Object, e As EventArgs) Handles exportdatasheetbtn.Click
        On Error Resume Next
        If datasheet1.Visible = True Then
            datasheet1.Close()
            datasheet1.Visible = True
            datasheet1.BringToFront()
        Else
            datasheet1.Visible = True
            datasheet1.BringToFront()
            datasheet1.ReportViewer1.RefreshReport()
            datasheet1.ReportViewer1.Refresh()
        End If
    End Sub
    Private Sub Commandexportxls_Click(sender As Object, e As EventArgs) Handles Commandexportxls.Click
        summaryexp.ExportToExcelDataSheet()
    End Sub

    Private Sub exportdatasheet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Errors are ignored here, so the form still opens even if it cannot join the main window.
        Me.MdiParent = SoftwareMainForm
    End Sub

End Class
