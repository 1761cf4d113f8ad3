' Drives one tabbed input form: fixed buttons move between its pages, and other buttons open
' helper forms, external programs or web pages. The add buttons save the hot fluid, the cold fluid
' or the tube geometry as line-per-field text files under the UserDB folder beside the executable.
' The two refresh buttons load user Nusselt correlations from nudata.csv into the tube-side and
' shell-side grids. Entering a grid row shows its formula and evaluates it. That evaluation uses
' the Reynolds and Prandtl labels and the viscosities of whichever fluid the shell/tube radio
' buttons put on that side. Most handlers use On Error Resume Next, so a failing step is skipped
' and the rest still runs.
Imports System.IO
Partial Public Class rate
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each navigation handler only sets TabControl1 to one fixed page, and several buttons share a
    ''' page: N3Button and Button5 go to TP5, Button4 and Button7 to TP6, Button6 and Button9 to
    ''' TP7, Button8 and Button11 to TP8.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP2
    End Sub



    Private Sub B2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP3
    End Sub

    Private Sub N3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N3Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP5
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP6
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP4
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP7
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP5
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP8
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP6
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP10
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP7
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP8
    End Sub

    Private Sub KLabel_Click(sender As System.Object, e As System.EventArgs) Handles KLabel.Click
        On Error Resume Next
        ' A new MaterialThermalConductivity window is created on every click, so repeated clicks
        ' open separate copies rather than reusing one.
        Dim frm As Form
        frm = New MaterialThermalConductivity
        frm.Visible = True
    End Sub

    Private Sub SummaryButton_Click(sender As System.Object, e As System.EventArgs) Handles SummaryButton.Click
        On Error Resume Next
        ' When dDateGood(90) returns False this form is hidden, but execution continues, so the
        ' summary form below is still shown.
        If dDateGood(90) = False Then
            Me.Hide()
        End If
        ' SummaryForm2 is the shared default instance, so an open summary is raised rather than
        ' duplicated.
        If SummaryForm2.Visible = True Then
            SummaryForm2.BringToFront()
        Else
            SummaryForm2.Visible = True
            SummaryForm2.BringToFront()
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Try
            ' An already visible export form is only brought forward; a hidden one is made visible
            ' without an explicit BringToFront.
            If exportdatasheet.Visible = True Then exportdatasheet.BringToFront() Else exportdatasheet.Visible = True
        Catch ex As Exception
        End Try
    End Sub


    Private Sub ChartButton_Click(sender As System.Object, e As System.EventArgs) Handles ChartButton.Click
        On Error Resume Next
        MsgBox("This feature is only available in the Full version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub


    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        On Error Resume Next
        Process.Start("http://www.vendor-site.example")
    End Sub


    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        Process.Start("http://www.vendor-home.example")
    End Sub


    Private Sub H_AddtoUserDBButton_Click(sender As System.Object, e As System.EventArgs) Handles H_AddtoUserDBButton.Click
        On Error Resume Next
        Dim h_file As String
        Dim strVar As String = ""
        ' InputBox returns an empty string on Cancel as well as on empty input, so both cases fall
        ' through the Length check and nothing is written.
        strVar = InputBox("Please enter a unique identification name for this entry", "User Database Entry", "")
        If strVar.Length > 0 Then
            Dim tw As IO.StreamWriter
            Dim filex As String
            ' The entry name typed by the user becomes the file name under UserDB\Fluids, so the
            ' same name always maps to the same .fluid file.
            filex = String.Concat(Application.StartupPath, "\UserDB\Fluids\")

            Dim extension As String = Nothing
            extension = ".fluid"
            h_file = filex & strVar & extension
            If File.Exists(h_file) Then
                ' Answering No leaves the existing file untouched; Yes lets CreateText below
                ' truncate and rewrite it.
                If MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Duplicate ID") = MsgBoxResult.No Then Exit Sub
            End If
            tw = File.CreateText(h_file)
            tw.WriteLine(strVar)
            ' The unit system is stored as two complementary flags, SI first: SIUnit True writes
            ' True then False, otherwise False then True.
            If SIUnit = True Then
                tw.WriteLine("True")
                tw.WriteLine("False")
            Else
                tw.WriteLine("False")
                tw.WriteLine("True")
            End If
            ' Fields are positional, with no keys, so the order of these WriteLine calls is the
            ' record format. Moving, adding or dropping one shifts every later field, including
            ' the two blank lines written as separators.
            tw.WriteLine("Liquid")
            tw.WriteLine(T1_hot.Text)
            tw.WriteLine(HSpecifHCapacityTextbox.Text)
            tw.WriteLine(HViscocityTextbox.Text)
            tw.WriteLine(HDensityTextbox.Text)
            tw.WriteLine(HFoulingFactorTextbox.Text)
            tw.WriteLine(HotFluidNameTextbox.Text)
            tw.WriteLine("")
            tw.WriteLine(HThermalConductivityTextbox.Text)
            tw.WriteLine(HViscWallTextBox.Text)
            tw.WriteLine(HPrandtlNumbTextbox.Text)
            tw.WriteLine("")
            tw.Close()


            ' Because errors are resumed rather than thrown, this check is the only signal that
            ' creating or writing the file failed somewhere above.
            If Err.Number <> 0 Then
                MsgBox("The entry could not be saved.", MsgBoxStyle.Exclamation, "User Database")
            Else
                MsgBox("Added to User database", MsgBoxStyle.Information, "User Database")
            End If


        End If
    End Sub


    ''' <summary>
    ''' Mirrors the hot-side save, writing the same field order but taking every value from the
    ''' cold-fluid controls (T1_cold, the C-prefixed boxes and ColdNameTextbox).
    ''' </summary>
    Private Sub C_AddtoUserDBButton_Click(sender As System.Object, e As System.EventArgs) Handles C_AddtoUserDBButton.Click
        On Error Resume Next
        Dim h_file As String
        Dim strVar As String = ""
        strVar = InputBox("Please enter a unique identification name for this entry", "User Database Entry", "")
        If strVar.Length > 0 Then
            Dim tw As IO.StreamWriter
            Dim filex As String
            filex = String.Concat(Application.StartupPath, "\UserDB\Fluids\")

            Dim extension As String = Nothing
            extension = ".fluid"
            h_file = filex & strVar & extension
            If File.Exists(h_file) Then
                If MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Duplicate ID") = MsgBoxResult.No Then Exit Sub
            End If
            tw = File.CreateText(h_file)
            tw.WriteLine(strVar)
            If SIUnit = True Then
                tw.WriteLine("True")
                tw.WriteLine("False")
            Else
                tw.WriteLine("False")
                tw.WriteLine("True")
            End If
            tw.WriteLine("Liquid")
            tw.WriteLine(T1_cold.Text)
            tw.WriteLine(CSpecifHCapacityTextbox.Text)
            tw.WriteLine(CViscocityTextbox.Text)
            tw.WriteLine(CDensityTextbox.Text)
            tw.WriteLine(CFoulingFactorTextbox.Text)
            tw.WriteLine(ColdNameTextbox.Text)
            tw.WriteLine("")
            tw.WriteLine(CThermalConductivityTextbox.Text)
            tw.WriteLine(CViscWallTextBox.Text)
            tw.WriteLine(CPrandtlNumbTextbox.Text)
            tw.WriteLine("")
            tw.Close()

            If Err.Number <> 0 Then
                MsgBox("The entry could not be saved.", MsgBoxStyle.Exclamation, "User Database")
            Else
                MsgBox("Added to User database", MsgBoxStyle.Information, "User Database")
            End If

        End If
    End Sub


    Private Sub AddTubetoUserDBButton_Click(sender As System.Object, e As System.EventArgs) Handles AddTubetoUserDBButton.Click
        On Error Resume Next
        Dim t_file As String
        Dim strVar As String = ""
        strVar = InputBox("Please enter a unique identification name for this entry", "User Database Entry", "")
        If strVar.Length > 0 Then
            Dim tw As IO.StreamWriter
            Dim filex As String
            ' Tube entries go to UserDB\Tubes with a .tube extension, keyed by the entered name
            ' like the fluid entries.
            filex = String.Concat(Application.StartupPath, "\UserDB\Tubes\")

            Dim extension As String = Nothing
            extension = ".tube"
            t_file = filex & strVar & extension
            If File.Exists(t_file) Then
                If MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Duplicate ID") = MsgBoxResult.No Then Exit Sub
            End If
            tw = File.CreateText(t_file)
            tw.WriteLine(strVar)
            If SIUnit = True Then
                tw.WriteLine("True")
                tw.WriteLine("False")
            Else
                tw.WriteLine("False")
                tw.WriteLine("True")
            End If
            ' After the name and the two unit flags, the geometry follows in fixed order: BWG,
            ' wall thickness, OD, Pt, L and the arrangement text. Unlike the fluid records, no
            ' trailing blank line is written.
            tw.WriteLine(T_BWGTextbox.Text)
            tw.WriteLine(T_TubeThicknessTextbox.Text)
            tw.WriteLine(T_ODTextbox.Text)
            tw.WriteLine(T_PtTextbox.Text)
            tw.WriteLine(T_LTextbox.Text)
            tw.WriteLine(T_TubeArrangementTextbox.Text)

            tw.Close()
            ' A nonzero Err.Number here means some step of the save above failed, since each
            ' failure was skipped rather than thrown.
            If Err.Number <> 0 Then
                MsgBox("The entry could not be saved.", MsgBoxStyle.Exclamation, "User Database")
            Else
                MsgBox("Added to User database", MsgBoxStyle.Information, "User Database")
            End If

        End If
    End Sub


    Private Sub H_FoulingOpenLabel_Click(sender As System.Object, e As System.EventArgs) Handles H_FoulingOpenLabel.Click
        On Error Resume Next
        ' Both fouling labels launch the same FoulingFactors.exe from the startup folder; if it is
        ' missing, the error is swallowed and nothing visible happens.
        Process.Start(Application.StartupPath & "\FoulingFactors.exe")
    End Sub


    Private Sub C_FoulingOpenLabel_Click(sender As System.Object, e As System.EventArgs) Handles C_FoulingOpenLabel.Click
        On Error Resume Next
        Process.Start(Application.StartupPath & "\FoulingFactors.exe")
    End Sub

    Private Sub T_TubeArrangementTextbox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles T_TubeArrangementTextbox.SelectedIndexChanged
        ' Only the exact texts Square and Triangular show a picture; any other text, including an
        ' empty one, hides both pictures.
        If T_TubeArrangementTextbox.Text = "Square" Then
            SqPictureBox.Visible = True
            TriangularPictureBox.Visible = False
        ElseIf T_TubeArrangementTextbox.Text = "Triangular" Then
            SqPictureBox.Visible = False
            TriangularPictureBox.Visible = True
        Else
            SqPictureBox.Visible = False
            TriangularPictureBox.Visible = False
        End If
    End Sub


    Private Sub LinkLabel5_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        On Error Resume Next
        Process.Start("https://www.product-site.example")
    End Sub


    Private Sub refreshTubeUserNuPictureBox_Click(sender As System.Object, e As System.EventArgs) Handles refreshTubeUserNuPictureBox.Click
        Try
            ' When nudata.csv is missing, the grid keeps its current rows but the styling below is
            ' still applied.
            If File.Exists(Application.StartupPath & "\nudata.csv") Then

                ' Rows are cleared before reloading so that repeated refreshes replace the list
                ' instead of appending duplicates.
                TCorr2DataGridView.Rows.Clear()
                Dim text() As String = IO.File.ReadAllLines(Application.StartupPath & "\nudata.csv")

                For Each line As String In text
                    ' Each CSV line becomes one row, one cell per comma-separated field in order.
                    ' The field values are split naively, so a comma inside a field shifts the
                    ' later cells.
                    TCorr2DataGridView.Rows.Add(line.Split(","c))

                Next
            End If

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

                ' Column 0 holds the correlation name and stays visible, and column 5 fills the
                ' remaining width. Columns 1 to 4 hold the coefficient and the Re, Pr and
                ' viscosity-ratio exponents, which RowEnter reads but the grid hides. With fewer
                ' than six columns, this line throws and the Catch ends the styling here.
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False


                ' Preselects the first correlation so a freshly loaded list starts with a
                ' selection; an empty file leaves no row selected.
                If .RowCount > 0 Then .Rows(0).Selected = True

            End With

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same load and styling as the tube-side refresh, from the same nudata.csv, so both grids list
    ''' the same user correlations.
    ''' </summary>
    Private Sub refreshShellUserNuPictureBox_Click(sender As System.Object, e As System.EventArgs) Handles refreshShellUserNuPictureBox.Click
        Try
            If File.Exists(Application.StartupPath & "\nudata.csv") Then

                SCorr2DataGridView.Rows.Clear()
                Dim text() As String = IO.File.ReadAllLines(Application.StartupPath & "\nudata.csv")

                For Each line As String In text
                    SCorr2DataGridView.Rows.Add(line.Split(","c))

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

    Private Sub TUserNuLabelButton_Click(sender As System.Object, e As System.EventArgs) Handles TUserNuLabelButton.Click
        On Error Resume Next

        ' Both the tube and shell buttons open the single shared AddCorrelationForm; after adding
        ' there, the refresh buttons must be used to see the new entry.
        AddCorrelationForm.Visible = True
        AddCorrelationForm.BringToFront()

    End Sub

    Private Sub SUserNuLabelButton_Click(sender As System.Object, e As System.EventArgs) Handles SUserNuLabelButton.Click

        On Error Resume Next
        AddCorrelationForm.Visible = True
        AddCorrelationForm.BringToFront()

    End Sub

    Private Sub TCorr2DataGridView_RowEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TCorr2DataGridView.RowEnter
        On Error Resume Next

        ' Clearing the built-in correlation list keeps only one correlation source selected for
        ' the tube side at a time.
        If TubeCorrelationsListBox.SelectedIndex <> -1 Then TubeCorrelationsListBox.ClearSelected()

        ' A viscosity exponent of zero omits the [u/uw] term from the label. For example, the row
        ' Custom,0.023,0.8,0.4,0 shows Custom and then Nu = 0.023 * [Re^0.8] * [Pr^0.4]; with 0.14
        ' in the last field, * [u/uw]^0.14 is appended.
        If TCorr2DataGridView.Rows(e.RowIndex).Cells(4).Value = 0 Then
            T_CorrelationDescLabel.Text = TCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value & vbCrLf _
                & "Nu = " & TCorr2DataGridView.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(3).Value & "]"
        Else
            T_CorrelationDescLabel.Text = TCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value & vbCrLf _
                & "Nu = " & TCorr2DataGridView.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(3).Value & "]" & " * [u/uw]^" & TCorr2DataGridView.Rows(e.RowIndex).Cells(4).Value

        End If

        Dim T_viscwall, T_visc, T_Re, T_Pr, T_corr As Double
        T_viscwall = 0
        ' The Nusselt box is filled from the user correlation below, so it is locked here and the
        ' Jh input is hidden.
        T_NuTextBox.Enabled = False
        JhLabel.Visible = False
        T_JhTextBox.Visible = False

        ' The tube grid uses the fluid on the tube side. When the hot fluid is on the shell side,
        ' the cold fluid's viscosities are used, and the reverse when it is on the tube side.
        If HShellSideRadiobutton.Checked = True Then
            ' Text is converted to Double implicitly. Non-numeric text raises an error that is
            ' skipped, leaving the variable at its earlier value, so a bad wall viscosity stays 0.
            T_visc = CViscocityTextbox.Text
            If CIgnoreVWCheckBox.Checked = False Then
                T_viscwall = CViscWallTextBox.Text
            End If
        ElseIf HTubesideRadiobutton.Checked = True Then
            T_visc = HViscocityTextbox.Text
            If HignoreVWCheckBox.Checked = False Then
                T_viscwall = HViscWallTextBox.Text
            End If
        Else
            MsgBox("Undefined Shell/Tube sides - Please define!", MsgBoxStyle.Critical, "Error")
            ' With neither radio button checked there is no fluid to evaluate, so the handler
            ' stops after the warning and leaves the Nu box as it was.
            Exit Sub
        End If
        T_Re = T_ReynoldNoLabel.Text
        T_Pr = T_PrandtlNoLabel.Text
        ' A wall viscosity of zero covers three cases: the ignore box is checked, the text failed
        ' to convert, or the value is really zero. In each case the call passes True and 1 for
        ' both viscosities, and otherwise it passes False with both real viscosities.
        If T_viscwall <> 0 Then
            ' Calculate_User_Correlation is given only the correlation name from column 0, not the
            ' grid's coefficients, so the name is what ties the computed value to the row.
            T_corr = Calculate_User_Correlation(TCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value.ToString, False, T_Re, T_Pr, T_visc, T_viscwall)

        Else
            T_corr = Calculate_User_Correlation(TCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value.ToString, True, T_Re, T_Pr, 1, 1)
        End If
        ' The result is shown with three decimals, e.g. 123.4567 shows as 123.457, with grouping
        ' taken from regional settings. A value above that failed to convert leaves the box empty.
        If Err.Number <> 0 Then T_NuTextBox.Clear() Else T_NuTextBox.Text = FormatNumber(T_corr, 3, , , )

    End Sub

    Private Sub SCorr2DataGridView_RowEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SCorr2DataGridView.RowEnter
        On Error Resume Next
        ' Clearing the built-in shell-side list keeps the user correlation the only shell-side
        ' selection.
        If ShellSideCorrelationListBox.SelectedIndex <> -1 Then ShellSideCorrelationListBox.ClearSelected()

        If SCorr2DataGridView.Rows(e.RowIndex).Cells(4).Value = 0 Then
            S_correlationdesctextLabel.Text = SCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value & vbCrLf _
                & "Nu = " & SCorr2DataGridView.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(3).Value & "]"
        Else
            S_correlationdesctextLabel.Text = SCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value & vbCrLf _
                & "Nu = " & SCorr2DataGridView.Rows(e.RowIndex).Cells(1).Value & " * [Re^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(2).Value & "] * [Pr^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(3).Value & "]" & " * [u/uw]^" & SCorr2DataGridView.Rows(e.RowIndex).Cells(4).Value
        End If

        Dim T_visc, T_viscwall, T_Re, T_Pr, T_corr As Double
        T_viscwall = 0
        ' The shell grid uses the fluid on the shell side, so the fluid choice is inverted from
        ' the tube-side handler: the hot fluid's viscosities when it is on the shell side, the
        ' cold fluid's otherwise.
        If HShellSideRadiobutton.Checked = True Then
            T_visc = HViscocityTextbox.Text
            If HignoreVWCheckBox.Checked = False Then
                T_viscwall = HViscWallTextBox.Text
            End If
        ElseIf HTubesideRadiobutton.Checked = True Then
            T_visc = CViscocityTextbox.Text
            If CIgnoreVWCheckBox.Checked = False Then
                T_viscwall = CViscWallTextBox.Text
            End If
        Else
            MsgBox("Undefined Shell/Tube sides - Please define!", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        S_NuTextBox.Enabled = False
        S_JhLabel.Visible = False
        S_JhTextBox.Visible = False
        ' Reynolds and Prandtl numbers are read from the shell-side result labels; text that does
        ' not convert leaves them at 0 before the correlation is evaluated.
        T_Re = S_ReynoldnumberLabel.Text
        T_Pr = S_PrandtlNumberLabel.Text
        ' As on the tube side, a zero wall viscosity selects the call with True and unit
        ' viscosities.
        If T_viscwall <> 0 Then
            T_corr = Calculate_User_Correlation(SCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value.ToString, False, T_Re, T_Pr, T_visc, T_viscwall)

        Else
            T_corr = Calculate_User_Correlation(SCorr2DataGridView.Rows(e.RowIndex).Cells(0).Value.ToString, True, T_Re, T_Pr, 1, 1)
        End If
        ' Err.Number also picks up earlier skipped failures in this handler, such as a bad
        ' viscosity text, so those clear the box too even if the correlation call itself
        ' succeeded.
        If Err.Number <> 0 Then S_NuTextBox.Clear() Else S_NuTextBox.Text = FormatNumber(T_corr, 3, , , )

    End Sub


End Class
