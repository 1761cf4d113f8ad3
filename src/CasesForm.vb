''' <summary>
''' Shows cases as columns of DataGridView1 inside the main MDI window. Load builds the grid and
''' Clear rebuilds it, and each picks the rate or design column builder by the shared RatingMode
''' flag. RefreshButton uses the same flag to pick its per-column refresh. The user can switch
''' between row and column selection, delete a case column named in ComboBox2 after confirming, and
''' copy the visible columns to the clipboard as tab-separated text.
''' </summary>
Public Class CasesForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        ' Any failing step is skipped and the rest still run, so a failed rebuild shows no
        ' message.
        On Error Resume Next
        DataGridView1.Columns.Clear()
        DataGridView1.Rows.Clear()
        If RatingMode = True Then
            creategridcasevaribles_rate(DataGridView1)
        Else
            creategridcasevaribles_design(DataGridView1)
        End If
        DataGridView1.AutoResizeColumns()
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' This late-bound loop turns off header-click sorting on every rebuilt column.
        Dim co
        For Each co In DataGridView1.Columns
            co.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    Private Sub CasesForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            MdiParent = SoftwareMainForm
            If RatingMode = True Then
                creategridcasevaribles_rate(DataGridView1)
            Else
                creategridcasevaribles_design(DataGridView1)
            End If
        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Critical Error")
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        On Error Resume Next
        If ComboBox1.Text = "Select Full Row" Then
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End If
        If ComboBox1.Text = "Select Full Column" Then
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullColumnSelect
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        On Error Resume Next
        ' ComboBox2's text must equal a column Name, since Columns.Remove with a string removes
        ' the column by name.
        Dim msg = MsgBox("Are you sure you want to delete " + ComboBox2.Text + "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Case")
        If msg = MsgBoxResult.Yes Then
            DataGridView1.Columns.Remove(ComboBox2.Text)
            ' The handler is detached while the item is removed, so any selection change the
            ' removal causes does not re-enter this method and ask again.
            RemoveHandler ComboBox2.SelectedIndexChanged, AddressOf ComboBox2_SelectedIndexChanged
            ComboBox2.Items.Remove(ComboBox2.Text)
            AddHandler ComboBox2.SelectedIndexChanged, AddressOf ComboBox2_SelectedIndexChanged
        End If
    End Sub

    Private Sub CopyButton_Click(sender As Object, e As EventArgs) Handles CopyButton.Click
        Try
            Clipboard.Clear()
            CopyDataGridViewToClipboard(DataGridView1)
        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Copy error")
        End Try
    End Sub


    ''' <summary>
    ''' Writes one header line, then one line per row, with fields joined by tabs and the trailing
    ''' tab cut off. With visible columns A and B and a row holding 1 and Nothing, the text is A,
    ''' tab, B, newline, then 1, tab, newline.
    ''' </summary>
    Private Sub CopyDataGridViewToClipboard(ByRef dgv As DataGridView)
        Dim str As String = ""
        ' Mono's GetFirstColumn and GetNextColumn always return Nothing, so the visible columns
        ' are listed here in display order.
        Dim cols = dgv.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        For Each cl In cols
            str = str & cl.HeaderText & vbTab
        Next
        ' With no visible columns the string is empty and this Substring throws, which
        ' CopyButton_Click reports.
        str = str.Substring(0, str.Length - 1)
        str = str & System.Environment.NewLine
        For Each dr As DataGridViewRow In dgv.Rows
            For Each cl In cols
                If Not dr.Cells(cl.Index).Value Is Nothing Then
                    str = str & dr.Cells(cl.Index).Value.ToString
                End If
                ' The tab is added even for empty cells so later fields stay under their headers.
                str = str & vbTab
            Next
            str = str.Substring(0, str.Length - 1)
            str = str & System.Environment.NewLine
        Next
        Dim da As DataObject
        da = New DataObject
        da.SetText(str)
        ' True keeps the text on the clipboard after the program exits.
        Clipboard.SetDataObject(da, True)
        MsgBox("Copied to Clipboard! you can paste the data in any document.", MsgBoxStyle.Information, "Case list copied")
    End Sub


    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            Dim CaseName = AddCaseButtonForm.CaseNameTextBox.Text
            Dim titlei As String
            titlei = ""
            If DataGridView1.ColumnCount > 1 Then
                For col As Integer = 0 To DataGridView1.Columns.Count - 1
                    ' A header matches only in the form Case, index, dash, name: with CaseName
                    ' Foo, column 2 must read Case 2 - Foo.
                    titlei = "Case " & col & " - " & CaseName
                    If titlei = DataGridView1.Columns(col).HeaderText Then
                        If RatingMode = True Then
                            RefreshCaseinGrid_rate(DataGridView1, col)
                        Else
                            RefreshCaseinGrid_design(DataGridView1, col)
                        End If
                        ' Only the first matching column is refreshed.
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Critical Error")
        End Try
    End Sub
End Class
