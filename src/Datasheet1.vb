Public Class datasheet1

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub datasheet1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MdiParent = SoftwareMainForm
        NewEngineeringDatasheet()
        ReportViewer1.RefreshReport()
        ReportViewer1.Refresh()
        ReportViewer1.LocalReport.Refresh()
    End Sub
End Class
