Public Class DrawingsForm
    Private Sub DrawingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SoftwareMainForm must have IsMdiContainer set, or this assignment throws.
        Me.MdiParent = SoftwareMainForm
    End Sub
End Class
