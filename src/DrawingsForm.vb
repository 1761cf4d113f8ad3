Public Class DrawingsForm
    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub DrawingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SoftwareMainForm must have IsMdiContainer set, or this assignment throws.
        Me.MdiParent = SoftwareMainForm
    End Sub
End Class
