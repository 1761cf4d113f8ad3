Public Class exportxls

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub Command3_Click(sender As Object, e As EventArgs) Handles Command3.Click
        On Error Resume Next
        ' Hiding keeps this instance, so format and file name survive reopening.
        Me.Visible = False
        RatingModeCheck.Checked = False
    End Sub

    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        On Error Resume Next
        Dim exportflag As String = Nothing
        If xlsRadioButton.Checked = True Then
            exportflag = ".xls"
        Else
            If xlsxRadioButton.Checked = True Then
                exportflag = ".xlsx"
            Else
                ' Falls back to .csv when neither Excel option is checked.
                exportflag = ".csv"
            End If
        End If
        ' A blank name gets the default, written back so later exports reuse it.
        If FilenameTextBox.Text = "" Then
            FilenameTextBox.Text = "IxdaVo Exported Results"
        End If

        ' In rating mode the summary is SummaryForm2's grid.
        If RatingMode = True Then
            summaryexp.export(exportflag, FolderBrowserDialog1, FilenameTextBox.Text, SummaryForm2.DataGridView1)
        Else
            summaryexp.export(exportflag, FolderBrowserDialog1, FilenameTextBox.Text, SummaryForm.DataGridView1)
        End If

    End Sub

    Private Sub exportxls_Load(sender As Object, e As EventArgs) Handles Me.Load, Me.VisibleChanged
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        If RatingMode = True Then
            RatingModeCheck.Checked = True
        Else
            RatingModeCheck.Checked = False
        End If
    End Sub
End Class
