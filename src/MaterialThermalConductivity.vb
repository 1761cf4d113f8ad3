''' <summary>
''' Read-only table of the thermal conductivity of tube and shell construction materials. The
''' Btu/ft.h.F column is the W/m.K column divided by 1.7307, so carbon steel's 45 W/m.K shows as
''' 26 Btu/ft.h.F.
''' </summary>
Public Class MaterialThermalConductivity

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub MaterialThermalConductivity_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim Material() As String = {"Carbon steel", "Chrome-moly steel (1.25Cr - 0.5Mo)", "Stainless steel (304 / 316)", "Admiralty brass", "Aluminium brass", "Copper", "Copper-nickel 90/10", "Copper-nickel 70/30", "Nickel 200", "Monel 400", "Inconel 600", "Hastelloy C-276", "Titanium", "Aluminium"}
        Dim K() As Double = {45, 42, 16, 111, 100, 385, 45, 29, 70, 22, 15, 10, 16, 205}
        For i As Integer = 0 To Material.Length - 1
            DataGridView1.Rows.Add(Material(i), K(i), Format(K(i) / 1.7307, "0.0"))
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
