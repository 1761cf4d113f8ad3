''' <summary>
''' Keeps a list of correlations of the form Nu = C * Re^n * Pr^m, optionally multiplied by
''' (u/uw)^k, in a grid backed by nudata.csv in the startup folder. Load fills the grid from that
''' file, one comma-separated line per row. Add appends a row from the text boxes and rewrites the
''' whole file, and Save rewrites it on demand, so rows deleted in the grid stay deleted only after
''' one of these. Selecting a row shows its formula in CorrelationLabel. The two format radio
''' buttons decide whether k can be entered.
''' </summary>
Public Class AddCorrelationForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub


    Private Sub Format1RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Format1RadioButton.CheckedChanged
        ' Format 1 has no viscosity term, so k is forced to 0, which Add and the row display read
        ' as "leave the [u/uw] factor out"; the label is cleared so a stale formula is not shown.
        If Format1RadioButton.Checked = True Then
            Me.kTextBox.Enabled = False
            kTextBox.Text = 0
            CorrelationLabel.Text = ""
        End If

    End Sub


    Private Sub Format2RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Format2RadioButton.CheckedChanged
        If Format2RadioButton.Checked = True Then
            ' k restarts at 0, so until the user changes it the row is still stored without the
            ' [u/uw] factor.
            Me.kTextBox.Enabled = True
            Me.kTextBox.Text = 0
            CorrelationLabel.Text = ""
        End If
    End Sub

    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        On Error Resume Next

        With DataGridView1
            ' Empty fields are checked in a fixed order and only the first missing one is
            ' reported; values are not checked to be numbers.
            If Me.NameTextBox.Text = "" Then
                MsgBox("Please Enter Correlation name", MsgBoxStyle.Critical, "Error")
            ElseIf Me.CTextBox.Text = "" Then
                MsgBox("Please Enter 'C' Variable", MsgBoxStyle.Critical, "Error")
            ElseIf Me.nTextBox.Text = "" Then
                MsgBox("Please Enter 'n' Variable", MsgBoxStyle.Critical, "Error")
            ElseIf Me.mTextBox.Text = "" Then
                MsgBox("Please Enter 'm' Variable", MsgBoxStyle.Critical, "Error")
            Else

                ' k is compared as a number, so "0" and "0.0" both pick the shorter text. Example:
                ' C 0.023, n 0.8, m 0.4, k 0 stores "Nu = 0.023 * [Re^0.8] * [Pr^0.4]"; with k
                ' 0.14 the text gains " * [u/uw]^0.14".
                If kTextBox.Text = 0 Then
                    ' The six values fill the columns in the order name, C, n, m, k, formula, the
                    ' same order the file is written and read back.
                    .Rows.Add(NameTextBox.Text, CTextBox.Text, nTextBox.Text, mTextBox.Text, kTextBox.Text, "Nu = " & CTextBox.Text & " * [Re^" & nTextBox.Text & "]" & " * [Pr^" & mTextBox.Text & "]")
                Else
                    .Rows.Add(NameTextBox.Text, CTextBox.Text, nTextBox.Text, mTextBox.Text, kTextBox.Text, "Nu = " & CTextBox.Text & " * [Re^" & nTextBox.Text & "]" & " * [Pr^" & mTextBox.Text & "] * [u/uw]^" & kTextBox.Text)
                End If

                Dim dataFile As String = Application.StartupPath & "\nudata.csv" 'File path
                SaveGridDataInFile(dataFile, DataGridView1)
            End If
        End With


    End Sub
    Private Sub AddCorrelationForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        On Error Resume Next

        Me.MdiParent = SoftwareMainForm

        If IO.File.Exists(Application.StartupPath & "\nudata.csv") Then
            Dim dataFile As String = Application.StartupPath & "\nudata.csv" 'File path
            Call readfiletodatagrid(dataFile)
        End If

        With DataGridView1

            ' Rows come only from Add or the file; the grid is read-only, though the user can
            ' still delete rows.
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = True
            .AllowUserToOrderColumns = False

            .AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
            .ReadOnly = True

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .RowHeadersVisible = False
            .EnableHeadersVisualStyles = False

            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Purple

            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            If .RowCount > 0 Then
                .Rows(0).Selected = True
            End If

        End With

    End Sub
    Private Sub SaveGridDataInFile(ByRef fName As String, ByVal dgDataView As DataGridView)
        On Error Resume Next
        Dim fileName As String = fName
        Dim delimiter As String = ","
        Dim strBuilder As System.Text.StringBuilder = New System.Text.StringBuilder
        ' Each row becomes one line of its cells' text joined by commas, without quoting.
        For i As Integer = 0 To dgDataView.Rows.Count - 1
            Dim arr(dgDataView.Columns.Count - 1) As String
            For counter As Integer = 0 To dgDataView.Columns.Count - 1
                If dgDataView.Rows(i).IsNewRow = False Then arr(counter) = dgDataView(counter, i).Value.ToString
            Next
            If dgDataView.Rows(i).IsNewRow = False Then strBuilder.AppendLine(String.Join(delimiter, arr))
        Next
        ' The file is replaced, not appended; an empty grid writes an empty file. A failed write
        ' reaches the caller.
        On Error GoTo 0
        System.IO.File.WriteAllText(fileName, strBuilder.ToString())
    End Sub
    Private Sub readfiletodatagrid(ByRef fname As String)

        On Error Resume Next
        ' If the read fails, lines stays Nothing; the loop below then raises an error that Resume
        ' Next passes over, leaving the grid empty.
        Dim lines As String() = IO.File.ReadAllLines(fname)
        ' A file that cannot be read is not rewritten from the empty grid while this window is open.
        If lines Is Nothing Then
            MsgBox("The correlations file could not be read.", MsgBoxStyle.Critical, "Error")
            AddButton.Enabled = False
            SaveButton.Enabled = False
        End If
        For Each line As String In lines
            ' A line's fields go into the columns in order, so a saved file reloads into the same
            ' six columns.
            DataGridView1.Rows.Add(line.Split(","))
        Next

    End Sub
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        On Error Resume Next

        Dim dataFile As String = Application.StartupPath & "\nudata.csv" 'File path
        SaveGridDataInFile(dataFile, DataGridView1)

        ' An error from the file write inside SaveGridDataInFile is passed back here and recorded
        ' in Err instead of stopping this handler.
        If Err.Number <> 0 Then
            MsgBox("The correlations could not be saved.", MsgBoxStyle.Exclamation, "Save")
        Else
            MsgBox("Saved!", vbInformation, "Save")
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        On Error Resume Next

        ' Reads the selected row rather than the clicked cell's row; a k of 0 leaves the [u/uw]
        ' factor out, as in Add.
        If DataGridView1.SelectedRows.Item(0).Cells(4).Value = 0 Then
            Me.CorrelationLabel.Text = DataGridView1.SelectedRows.Item(0).Cells(0).Value & vbCrLf & "Nu = " & DataGridView1.SelectedRows.Item(0).Cells(1).Value & " * [Re^" & DataGridView1.SelectedRows.Item(0).Cells(2).Value & "] * [Pr^" & DataGridView1.SelectedRows.Item(0).Cells(3).Value & "]"
        Else
            Me.CorrelationLabel.Text = DataGridView1.SelectedRows.Item(0).Cells(0).Value & vbCrLf & "Nu = " & DataGridView1.SelectedRows.Item(0).Cells(1).Value & " * [Re^" & DataGridView1.SelectedRows.Item(0).Cells(2).Value & "] * [Pr^" & DataGridView1.SelectedRows.Item(0).Cells(3).Value & "]" & " * [u/uw]^" & DataGridView1.SelectedRows.Item(0).Cells(4).Value

        End If
    End Sub

    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        On Error Resume Next
        ' Reads the row by e.RowIndex, since the entered row may not be selected yet when this
        ' event runs; the label text matches CellContentClick's, with the name on its own line
        ' first.
        If DataGridView1.Rows(e.RowIndex).Cells(4).Value = 0 Then
            Me.CorrelationLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value & vbCrLf & "Nu = " & DataGridView1.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & DataGridView1.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & DataGridView1.Rows(e.RowIndex).Cells(3).Value & "]"
        Else
            Me.CorrelationLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value & vbCrLf & "Nu = " & DataGridView1.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & DataGridView1.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & DataGridView1.Rows(e.RowIndex).Cells(3).Value & "]" & " * [u/uw]^" & DataGridView1.Rows(e.RowIndex).Cells(4).Value
        End If

    End Sub
End Class
