''' <summary>
''' Takes the case name typed into CaseNameTextBox and puts it in CasesForm.DataGridView1, either as
''' a new case or by overwriting an existing case column. The click handler first looks for a header
''' that matches the name. On a match it asks to overwrite; otherwise it asks to add. Either way it
''' passes the grid to the design or rating helper, chosen by the shared RatingMode flag.
''' </summary>
Public Class AddCaseButtonForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub AddCaseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCaseButton.Click

        Try
            ' Only when the case grid is already showing are existing headers checked for a
            ' duplicate; a hidden grid always goes straight to the add prompt below.
            If CasesForm.Visible = True Then
                Dim CaseName As String

                CaseName = CaseNameTextBox.Text
                Dim NewStr As String
                NewStr = ""

                Dim Colindex As Integer
                Dim realtimeflag As Boolean
                realtimeflag = False
                Colindex = 0
                ' With the grid visible but holding no columns, nothing happens at all, not even a
                ' prompt.
                If CasesForm.DataGridView1.ColumnCount >= 1 Then
                    ' A header matches only if its number equals its own column index: for the
                    ' name "Base", column 2 must read "Case 2 - Base", and the same text in column
                    ' 3 is not found.
                    For i As Integer = 0 To CasesForm.DataGridView1.Columns.Count - 1
                        NewStr = "Case " & i & " - " & CaseName
                        If NewStr = CasesForm.DataGridView1.Columns(i).HeaderText() Then
                            realtimeflag = True
                            Colindex = i
                            Exit For
                        End If
                    Next

                    ' Answering No leaves the grid untouched; Yes passes the index of the first
                    ' matching column to the refresh helper.
                    If realtimeflag = True Then
                        Dim msgbxresults = MsgBox("This case exist in the Case grid, Do you want to overwrite it? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Add Case")
                        If msgbxresults = vbYes Then 'Editing overwrite purpose
                            If RatingMode = False Then
                                RefreshCaseinGrid_design(CasesForm.DataGridView1, Colindex)
                            ElseIf RatingMode = True Then
                                RefreshCaseinGrid_rate(CasesForm.DataGridView1, Colindex)
                            End If
                        End If
                    End If
                    If realtimeflag = False Then
                        Dim msgbxresults = MsgBox("Add this as a Case? ", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Add Case")
                        If msgbxresults = vbOK Then
                            CasesForm.Visible = True
                            CasesForm.BringToFront()
                            ' Full-row selection is set before the add helper runs and set again
                            ' after it.
                            CasesForm.ComboBox1.Text = "Select Full Row"
                            CasesForm.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                            If RatingMode = False Then
                                AddCasetoGrid_design(CasesForm.DataGridView1, CaseNameTextBox.Text)
                            ElseIf RatingMode = True Then
                                AddCasetoGrid_rate(CasesForm.DataGridView1, CaseNameTextBox.Text)
                            End If

                            ' After each add, columns are resized, the column named Col1 is frozen
                            ' and every column is made unsortable. If no column is named Col1, the
                            ' resulting error falls to the Catch below.
                            CasesForm.DataGridView1.AutoResizeColumns()
                            CasesForm.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                            CasesForm.DataGridView1.Columns("Col1").Frozen = True
                            For Each Col As DataGridViewColumn In CasesForm.DataGridView1.Columns
                                Col.SortMode = DataGridViewColumnSortMode.NotSortable
                            Next
                        End If

                    End If
                End If


            ElseIf CasesForm.Visible = False Then
                Dim msgbxresults = MsgBox("Add this as a Case? ", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Add Case")
                If msgbxresults = vbOK Then
                    CasesForm.Visible = True
                    CasesForm.BringToFront()
                    If RatingMode = False Then
                        AddCasetoGrid_design(CasesForm.DataGridView1, CaseNameTextBox.Text)
                    ElseIf RatingMode = True Then
                        AddCasetoGrid_rate(CasesForm.DataGridView1, CaseNameTextBox.Text)
                    End If

                    CasesForm.DataGridView1.AutoResizeColumns()
                    CasesForm.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    CasesForm.DataGridView1.Columns("Col1").Frozen = True
                    For Each Col As DataGridViewColumn In CasesForm.DataGridView1.Columns
                        Col.SortMode = DataGridViewColumnSortMode.NotSortable
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Critical Error")
        End Try

    End Sub

    Private Sub AddCaseButtonForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error in setting the parent here is ignored.
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
    End Sub
End Class
