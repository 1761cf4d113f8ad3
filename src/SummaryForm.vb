Public Class SummaryForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Each time the form is shown the grid is laid out again and filled from Design1Steps, so it
    ''' follows the last calculation. The grid keeps its empty new row at the bottom: that is the
    ''' row summaryexp.export leaves out when it writes rows 0 to RowCount-2.
    ''' </summary>
    Private Sub SummaryForm_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        On Error Resume Next
        If Visible = False Then Exit Sub
        creategridcasevaribles_design(DataGridView1)
        AddCasetoGrid_design(DataGridView1, NewProjectForm.ProjectNameTextbox.Text)
        ' AddCasetoGrid_design also lists its column last among the cases; the summary is not a case.
        CasesForm.ComboBox2.Items.RemoveAt(CasesForm.ComboBox2.Items.Count - 1)
        DataGridView1.AutoResizeColumns()
    End Sub

    Private Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click
        On Error Resume Next
        exportxls.Visible = True
        exportxls.BringToFront()
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
