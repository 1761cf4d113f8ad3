Public Class hForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub hForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the main window as MDI parent, so this screen opens inside it.
        Me.MdiParent = SoftwareMainForm
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
