Public Class datasheet1

    Private Sub datasheet1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MdiParent = SoftwareMainForm
        NewEngineeringDatasheet()
        ReportViewer1.RefreshReport()
        ReportViewer1.Refresh()
        ReportViewer1.LocalReport.Refresh()
    End Sub
End Class
