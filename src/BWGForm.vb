''' <summary>
''' Read-only table of Birmingham Wire Gauge numbers against tube wall thickness, which the BWG and
''' tube thickness inputs follow. The millimetre column is the inch column times 25.4, so 13 BWG is
''' 0.095 in = 2.413 mm and 16 BWG is 0.065 in = 1.651 mm.
''' </summary>
Public Class BWGForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub BWGForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Wall thickness in inches for BWG 7 to 27, in that order.
        Dim Thickness() As Double = {0.18, 0.165, 0.148, 0.134, 0.12, 0.109, 0.095, 0.083, 0.072, 0.065, 0.058, 0.049, 0.042, 0.035, 0.032, 0.028, 0.025, 0.022, 0.02, 0.018, 0.016}
        For i As Integer = 0 To Thickness.Length - 1
            DataGridView1.Rows.Add(7 + i, Format(Thickness(i), "0.000"), Format(Thickness(i) * 25.4, "0.000"))
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
