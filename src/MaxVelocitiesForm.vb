''' <summary>
''' Read-only guidance on tube-side and shell-side velocities. The settings' default maxima follow
''' the liquid rows: tube side 3 m/s (10 ft/s), shell side 1 m/s (3.3 ft/s).
''' </summary>
Public Class MaxVelocitiesForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub MaxVelocitiesForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DataGridView1.Rows.Add("Liquids, tube side - maximum", "3", "10")
        DataGridView1.Rows.Add("Liquids, tube side - typical", "1 - 2", "3.3 - 6.6")
        DataGridView1.Rows.Add("Liquids, shell side - maximum", "1", "3.3")
        DataGridView1.Rows.Add("Liquids, shell side - typical", "0.3 - 1", "1 - 3.3")
        DataGridView1.Rows.Add("Gases and vapours, vacuum", "50 - 70", "165 - 230")
        DataGridView1.Rows.Add("Gases and vapours, atmospheric pressure", "10 - 30", "33 - 100")
        DataGridView1.Rows.Add("Gases and vapours, high pressure", "5 - 10", "16 - 33")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
