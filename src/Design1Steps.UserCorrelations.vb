' Loads user-defined Nusselt correlations from nudata.csv in the application folder into a
' tube-side grid and a shell-side grid, and computes Nu for whichever row becomes current. Each
' refresh click fills its grid with one row per CSV line, then styles it and hides the four
' numeric columns. Entering a row clears the matching built-in correlation list box, writes the
' formula text and passes the row's column 0 text with the current Re, Pr and viscosities to
' Calculate_User_Correlation. The tube and shell halves mirror each other, each using its own
' controls.
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Reporting.WinForms
Imports System.Drawing
Imports System.Math
Imports System.Windows.Forms
Imports System.IO

Partial Public Class Design1Steps
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows.Clear runs only when the file exists, so a missing file leaves the previous rows in
    ''' place. Each line is split on commas and each field fills one cell from column 0 onward.
    ''' </summary>
    Private Sub refreshTubeUserNuPictureBox_Click(sender As Object, e As EventArgs) Handles refreshTubeUserNuPictureBox.Click
        Try
            If IO.File.Exists(Application.StartupPath & "\nudata.csv") Then
                TCorr2DataGridView.Rows.Clear()
                Dim MyArray() As String = IO.File.ReadAllLines(Application.StartupPath & "\nudata.csv")
                For Each temp As String In MyArray
                    TCorr2DataGridView.Rows.Add(temp.Split(","c))
                Next
            End If
            ' Styling runs even without the file. If the grid has fewer than six columns,
            ' Columns(5) throws and the empty Catch skips every remaining setting.
            With TCorr2DataGridView
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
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
                ' Columns 1 to 4 supply the coefficient and the Re, Pr and u/uw exponents that
                ' RowEnter writes into the formula text, so only columns 0 and 5 stay visible.
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                ' Selecting row 0 marks the first correlation once the list is loaded.
                If .RowCount > 0 Then .Rows(0).Selected = True
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the shared AddCorrelationForm. On Error Resume Next ignores any failure while it is
    ''' shown.
    ''' </summary>
    Private Sub UserNuLabelButton_Click(sender As Object, e As EventArgs) Handles TUserNuLabelButton.Click
        On Error Resume Next
        AddCorrelationForm.Visible = True
        AddCorrelationForm.BringToFront()
    End Sub

    Private Sub TCorr2DataGridView_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TCorr2DataGridView.RowEnter
        ' Under On Error Resume Next a failing line is skipped. When a CDbl below fails, the Nu box
        ' is left empty.
        On Error Resume Next
        ' Clears any selection in the built-in tube correlation list while a user correlation is
        ' being shown.
        If TubeCorrelationsListBox.SelectedIndex <> -1 Then
            TubeCorrelationsListBox.ClearSelected()
        End If
        ' A zero exponent in column 4 drops the viscosity term from the text. For example, cells
        ' 0.023, 0.8, 0.4 and 0 give "Nu = 0.023 * [Re^0.8] * [Pr^0.4]", while 0.14 in column 4
        ' also appends " * [u/uw]^0.14".
        If TCorr2DataGridView.Rows(e.RowIndex).Cells(4).Value = 0 Then
            T_CorrelationDescLabel.Text = TCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value & vbCrLf & "Nu = " & TCorr2DataGridView.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(3).Value & "]"
        Else
            T_CorrelationDescLabel.Text = TCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value & vbCrLf & "Nu = " & TCorr2DataGridView.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(3).Value & "]" & " * [u/uw]^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(4).Value
        End If
        ' Nu is computed here, so the box is disabled and the j-factor label and box are hidden.
        T_NuTextBox.Enabled = False
        JhLabel.Visible = False
        T_JhTextBox.Visible = False
        Dim viscosity As Double = CDbl(T_ViscText.Text)
        Dim ReynoldsNumber As Double = CDbl(T_ReynoldsNumberLabel.Text)
        Dim PrNumber As Double = CDbl(T_PrNumberLabel.Text)
        Dim ViscosityWall As Double
        Dim NuValue As Double
        ' When wall viscosity counts, the bulk and wall values are read from their text boxes and
        ' passed with False. Otherwise True is passed with 1.0 for both viscosities.
        If T_IgnoreViscWCheckBox.Checked = False Then
            ViscosityWall = CDbl(T_ViscWTextBox.Text)
            NuValue = CDbl(Calculate_User_Correlation(TCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value.ToString, False, ReynoldsNumber, PrNumber, viscosity, ViscosityWall))

        Else
            NuValue = CDbl(Calculate_User_Correlation(TCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value.ToString, True, ReynoldsNumber, PrNumber, 1.0, 1.0))
        End If
        ' Err.Number is nonzero if any earlier line failed, including the label and list box
        ' steps. On success FormatNumber rounds to three decimals, so 123.4567 shows as "123.457".
        If Err.Number <> 0 Then T_NuTextBox.Clear() Else T_NuTextBox.Text = FormatNumber(NuValue, 3)
    End Sub

    ''' <summary>
    ''' Loads the same nudata.csv as the tube grid, so both grids list the same correlations. A
    ''' missing file again leaves the existing rows untouched.
    ''' </summary>
    Private Sub refreshShellUserNuPictureBox_Click(sender As Object, e As EventArgs) Handles refreshShellUserNuPictureBox.Click
        Try
            If IO.File.Exists(Application.StartupPath & "\nudata.csv") Then
                SCorr2DataGridView.Rows.Clear()
                Dim MyArray() As String = IO.File.ReadAllLines(Application.StartupPath & "\nudata.csv")
                For Each temp As String In MyArray
                    SCorr2DataGridView.Rows.Add(temp.Split(","c))
                Next
            End If
            With SCorr2DataGridView
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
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
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                If .RowCount > 0 Then .Rows(0).Selected = True
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the same AddCorrelationForm as the tube-side button.
    ''' </summary>
    Private Sub SUserNuLabelButton_Click(sender As Object, e As EventArgs) Handles SUserNuLabelButton.Click
        On Error Resume Next
        AddCorrelationForm.Visible = True
        AddCorrelationForm.BringToFront()
    End Sub

    ''' <summary>
    ''' Same steps as the tube-side handler, using the shell controls and
    ''' ShellSideCorrelationListBox.
    ''' </summary>
    Private Sub SCorr2DataGridView_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles SCorr2DataGridView.RowEnter
        On Error Resume Next
        If ShellSideCorrelationListBox.SelectedIndex <> -1 Then
            ShellSideCorrelationListBox.ClearSelected()
        End If
        If SCorr2DataGridView.Rows(e.RowIndex).Cells(4).Value = 0 Then
            S_correlationdesctextLabel.Text = SCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value & vbCrLf & "Nu = " & SCorr2DataGridView.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(3).Value & "]"
        Else
            S_correlationdesctextLabel.Text = SCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value & vbCrLf & "Nu = " & SCorr2DataGridView.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(3).Value & "]" & " * [u/uw]^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(4).Value
        End If
        S_NuTextBox.Enabled = False
        S_JhLabel.Visible = False
        S_JhTextBox.Visible = False
        ' All five values are declared together as Double. SviscosityWall stays 0 unless the wall
        ' viscosity is read below.
        Dim SviscosityWall, SviscosityBulk, SReynoldsNumber, SPrandtl, SNuValue As Double
        SviscosityBulk = CDbl(S_ViscText.Text)
        SReynoldsNumber = CDbl(S_ReLabel.Text)
        SPrandtl = CDbl(SPrLabel.Text)
        ' Unchecked means the wall viscosity from S_ViscWTextBox is used. Checked passes True and
        ' 1.0 for both viscosities.
        If S_IgnoreViscWCheckBox.Checked = False Then
            SviscosityWall = CDbl(S_ViscWTextBox.Text)
            SNuValue = CDbl(Calculate_User_Correlation(SCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value.ToString, False, SReynoldsNumber, SPrandtl, SviscosityBulk, SviscosityWall))
        Else
            SNuValue = CDbl(Calculate_User_Correlation(SCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value.ToString, True, SReynoldsNumber, SPrandtl, 1.0, 1.0))
        End If
        ' Any failure since On Error Resume Next, such as a non-numeric S_ReLabel, clears the box.
        ' Otherwise Nu is shown to three decimals.
        If Err.Number <> 0 Then S_NuTextBox.Clear() Else S_NuTextBox.Text = FormatNumber(SNuValue, 3)
    End Sub

End Class
