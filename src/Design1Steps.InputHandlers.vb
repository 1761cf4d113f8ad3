' Event handlers for a multi-step heat exchanger design form: they estimate the shell diameter
' from a tube bundle diameter plus a clearance, switch which inputs are editable, fill a reference
' grid of heat transfer coefficients, and mark each fluid as hot or cold from its temperatures.
' Control enters through WinForms events; handlers read text boxes, convert the text with Visual
' Basic's implicit conversion, and write formatted results back to labels and boxes. State is
' shared through the form's controls, the SIUnit and USUnit flags, and Xp. Most handlers use On
' Error Resume Next, so a failed conversion skips only that statement and leaves the target
' variable unchanged.
Imports System.Drawing.Printing

Partial Public Class Design1Steps
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes bundle diameter Db, clearance and shell diameter Ds whenever the estimate box is
    ''' toggled on; toggling it off hands Ds back to the user and hides the adjusted-clearance
    ''' inputs.
    ''' </summary>
    Private Sub EstimateDsCheck_CheckedChanged(sender As Object, e As EventArgs) Handles EstimateDsCheck.CheckedChanged

        ' Without this, a non-numeric text box would throw on the implicit Double conversion. With
        ' it, the assignment is skipped and the local keeps 0 (or its earlier value), so bad input
        ' gives Db = 0 rather than an exception.
        On Error Resume Next

        Dim Ds As Double
        Dim Db As Double
        Dim Clearance As Double

        If EstimateDsCheck.Checked = True Then

            DbLabel.Enabled = True
            DbCalcLabel.Enabled = True
            DbUnitLabel.Enabled = True

            ClearanceLabel.Enabled = True
            ' ClearanceText stays disabled in both branches because the handler writes it as
            ' output.
            ClearanceText.Enabled = False
            ClearanceUnitLabel.Enabled = True

            ' Ds is written by this branch, so it is locked against manual entry while estimating.
            DsText.Enabled = False

            ExchangerTypeLabel.Text = ExchangerTypeCombo.Text

            Ds = DsText.Text

            ' OD, NP and NNT are read as Doubles from text; NP comes from the tube count label and
            ' NNT from the editable tube count box, and AdjustNumberofTubeCheckbox picks which one
            ' the formula uses.
            Dim OD As Double = ODText.Text
            Dim NP As Double = NumberofTubesLabel.Text

            Dim NNT As Double = NumberofTubesTextbox.Text

            '1 pass
            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "1") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                ' Each arrangement/pass/checkbox combination sets Db = OD * (N / K)^(1/n), with
                ' its own K and n. Example: triangular, 1 pass, OD = 20, N = 100: 100/0.319 =
                ' 313.5, raised to 1/2.142 gives 14.63, so Db ≈ 292.7. If no combination matches
                ' the arrangement and pass texts, Db stays 0.
                Db = OD * Math.Pow(NNT / 0.319, 1 / 2.142)
            End If
            ' Same coefficients as the previous branch, but N is the tube count from
            ' NumberofTubesLabel instead of the text box.
            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "1") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.319, 1 / 2.142)
            End If

            '2 passes
            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "2") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                Db = OD * Math.Pow(NNT / 0.249, 1 / 2.207)
            End If
            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "2") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.249, 1 / 2.207)
            End If

            '4 passes
            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "4") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                Db = OD * Math.Pow(NNT / 0.175, 1 / 2.285)
            End If

            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "4") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.175, 1 / 2.285)
            End If

            '6 passes
            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "6") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                Db = OD * Math.Pow(NNT / 0.0743, 1 / 2.499)
            End If
            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "6") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.0743, 1 / 2.499)
            End If

            '8 passes
            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "8") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                Db = OD * Math.Pow(NNT / 0.0365, 1 / 2.675)
            End If
            If (TubeArrangementCombo.Text = "Triangular") And (TubePassesText.Text = "8") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.0365, 1 / 2.675)
            End If

            '* Square Arrangement **

            '1 pass
            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "1") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                ' The square-pitch branches keep the same form with different K and n. Only exact
                ' text matches count, so "Square " or "3" passes leave Db at 0.
                Db = OD * Math.Pow(NNT / 0.215, 1 / 2.207)
            End If
            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "1") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.215, 1 / 2.207)
            End If

            '2 passes
            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "2") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                Db = OD * Math.Pow(NNT / 0.156, 1 / 2.291)
            End If
            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "2") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.156, 1 / 2.291)
            End If

            '4 passes
            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "4") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                Db = OD * Math.Pow(NNT / 0.158, 1 / 2.263)
            End If

            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "4") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.158, 1 / 2.263)
            End If

            '6 passes
            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "6") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                Db = OD * Math.Pow(NNT / 0.0402, 1 / 2.617)
            End If
            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "6") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.0402, 1 / 2.617)
            End If

            '8 passes
            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "8") And (AdjustNumberofTubeCheckbox.Checked = True) Then
                Db = OD * Math.Pow(NNT / 0.0331, 1 / 2.643)
            End If
            If (TubeArrangementCombo.Text = "Square") And (TubePassesText.Text = "8") And (AdjustNumberofTubeCheckbox.Checked = False) Then
                Db = OD * Math.Pow(NP / 0.0331, 1 / 2.643)
            End If

            ' Clearance Calculation
            If (ExchangerTypeCombo.Text = "U-tube") And (SIUnit = True) Then
                ' In SI, Db is in millimetres, so Db/1000 is metres, and the clearance comes out
                ' in millimetres. Example: Db = 292.7 gives 10 * 0.2927 + 8 = 10.93.
                Clearance = (((10 * ((Db / 1000)) + 8)))
            End If
            If (ExchangerTypeCombo.Text = "U-tube") And (USUnit = True) Then
                ' In US units, Db is in inches. Multiplying by 0.0254 gives metres, and the
                ' millimetre result is converted back to inches with 0.0393701. Example: Db =
                ' 11.52 gives (2.926 + 8) * 0.0393701 ≈ 0.430 in.
                Clearance = (10 * (Db * 0.0254) + 8) * 0.0393701 'IN Inches
            End If

            If (ExchangerTypeCombo.Text = "Fixed-tube plate") And (SIUnit = True) Then
                Clearance = (((10 * ((Db / 1000)) + 8)))
            End If
            If (ExchangerTypeCombo.Text = "Fixed-tube plate") And (USUnit = True) Then
                Clearance = (10 * (Db * 0.0254) + 8) * 0.0393701
            End If

            If (ExchangerTypeCombo.Text = "Split-ring Floating Head") And (SIUnit = True) Then
                ' Same SI/US pattern as the other exchanger types, with a different slope and
                ' intercept. If neither unit flag is set, or the type text matches none of these
                ' branches, Clearance stays 0 and Ds equals Db.
                Clearance = (((27.5 * ((Db / 1000)) + 44.5)))
            End If
            If (ExchangerTypeCombo.Text = "Split-ring Floating Head") And (USUnit = True) Then
                Clearance = (27.5 * (Db * 0.0254) + 44.5) * 0.0393701
            End If

            If (ExchangerTypeCombo.Text = "Pull-through Floating Head") And (SIUnit = True) Then
                Clearance = (((9 * ((Db / 1000)) + 86.2)))
            End If
            If (ExchangerTypeCombo.Text = "Pull-through Floating Head") And (USUnit = True) Then
                Clearance = (9 * (Db * 0.0254) + 86.2) * 0.0393701
            End If

            If (ExchangerTypeCombo.Text = "Outside Packed Head") And (SIUnit = True) Then
                ' A fixed clearance that does not depend on Db. The US value 1.4960638 is 38 *
                ' 0.0393701, the same length in inches.
                Clearance = (((38)))
            End If
            If (ExchangerTypeCombo.Text = "Outside Packed Head") And (USUnit = True) Then
                Clearance = (1.4960638)
            End If

            ' Adding the clearance to the estimated Ds
            Ds = Db + Clearance

            ' The adjusted-clearance inputs are shown whenever the estimate is on, so the user can
            ' override the computed clearance.
            EnterAdjustedClearanceLabel.Visible = True
            AdjustClearanceText.Visible = True
            AdjustClearanceUnitLabel.Visible = True

            ' Visible was just set True, so only the text matters: a non-empty entry replaces the
            ' clearance and Ds is recomputed. Non-numeric text fails the conversion under On Error
            ' Resume Next, so Clearance keeps the computed value.
            If (AdjustClearanceText.Visible = True) And (AdjustClearanceText.Text <> Nothing) Then
                Clearance = AdjustClearanceText.Text
                Ds = Db + Clearance
            Else
                AdjustClearanceText.Clear()
            End If

            ' All three results are written as text with three decimals, for example 292.7 becomes
            ' "292.700".
            DbCalcLabel.Text = FormatNumber(Db, 3)
            ClearanceText.Text = FormatNumber(Clearance, 3)
            DsText.Text = FormatNumber(Ds, 3)

        Else ' Else Estimate Ds Checkbox not checked

            ' The Db labels stay enabled in this branch as well; only the clearance display is
            ' greyed out.
            DbLabel.Enabled = True
            DbCalcLabel.Enabled = True
            DbUnitLabel.Enabled = True

            ClearanceLabel.Enabled = False
            ClearanceText.Enabled = False
            ClearanceUnitLabel.Enabled = False

            DsText.Enabled = True

            ' A row of dashes in the label marks that no exchanger type is being used for the
            ' estimate.
            ExchangerTypeLabel.Text = "-------"

            'Hide Enter Adjusted Clearance Label
            EnterAdjustedClearanceLabel.Visible = False
            AdjustClearanceText.Visible = False
            AdjustClearanceUnitLabel.Visible = False
            ' Clearing the box fires AdjustClearanceText_TextChanged, which hides ReCalc2Label
            ' because empty text is not numeric.
            AdjustClearanceText.Clear()
        End If

    End Sub

    ''' <summary>
    ''' ReCalc2Label is shown only for a numeric, non-zero override.
    ''' </summary>
    Private Sub AdjustClearanceText_TextChanged(sender As Object, e As EventArgs) Handles AdjustClearanceText.TextChanged

        On Error Resume Next

        ' AndAlso short-circuits, so the comparison with 0, which converts the text to a number,
        ' runs only on numeric text. An entry of "0" hides the label.
        If IsNumeric(AdjustClearanceText.Text) AndAlso AdjustClearanceText.Text <> 0 Then
            ReCalc2Label.Visible = True
        Else
            ReCalc2Label.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' When checked, all six tube-side nozzle inputs are disabled together; unchecking re-enables
    ''' all six.
    ''' </summary>
    Private Sub T_ignoreCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles T_ignoreCheckBox.CheckedChanged

        If T_ignoreCheckBox.Checked = True Then

            T_NozzleDiamINTextbox.Enabled = False
            T_NozzleDiamOUTTextbox.Enabled = False
            T_DensTempINTextBox.Enabled = False
            T_DensTempOUTTextBox.Enabled = False
            T_MassFrINTextBox.Enabled = False
            T_MassFrOUTTextBox.Enabled = False

        Else

            T_NozzleDiamINTextbox.Enabled = True
            T_NozzleDiamOUTTextbox.Enabled = True
            T_DensTempINTextBox.Enabled = True
            T_DensTempOUTTextBox.Enabled = True
            T_MassFrINTextBox.Enabled = True
            T_MassFrOUTTextBox.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Shell-side counterpart of the tube-side handler, switching the six S_ nozzle inputs as one
    ''' group.
    ''' </summary>
    Private Sub S_ignoreCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles S_ignoreCheckBox.CheckedChanged

        If S_ignoreCheckBox.Checked = True Then

            S_NozzleDiamINTextbox.Enabled = False
            S_NozzleDiamOUTTextbox.Enabled = False
            S_DensTempINTextBox.Enabled = False
            S_DensTempOUTTextBox.Enabled = False
            S_MassFrINTextBox.Enabled = False
            S_MassFrOUTTextBox.Enabled = False

        Else
            S_NozzleDiamINTextbox.Enabled = True
            S_NozzleDiamOUTTextbox.Enabled = True
            S_DensTempINTextBox.Enabled = True
            S_DensTempOUTTextBox.Enabled = True
            S_MassFrINTextBox.Enabled = True
            S_MassFrOUTTextBox.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Each click builds a new MaterialThermalConductivity window, so repeated clicks open separate
    ''' windows.
    ''' </summary>
    Private Sub KLabel_Click(sender As Object, e As EventArgs) Handles KLabel.Click

        On Error Resume Next

        Dim ThermalConForm As Form = New MaterialThermalConductivity()
        ThermalConForm.Visible = True

    End Sub

    ''' <summary>
    ''' Reuses the single BWGForm instance and brings it in front of other windows; any exception is
    ''' swallowed so the click cannot crash the form.
    ''' </summary>
    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles BWGLabel.Click

        Try
            BWGForm.Visible = True
            BWGForm.BringToFront()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the reference table from scratch on each click.
    ''' </summary>
    Private Sub Data5LoadButton_Click(sender As Object, e As EventArgs) Handles Data5LoadButton.Click

        On Error Resume Next
        With DataGridView1
            ' Rows and columns are cleared first, so repeated clicks replace the table instead of
            ' appending another copy.
            .Rows.Clear()
            .Columns.Clear()
            .Columns.Add("Col1", "Hot Fluid")
            .Columns.Add("Col2", "Cold Fluid")
            .Columns.Add("Col3", "Range")
            .Columns.Add("Col4", "Average")
            .Columns.Add("Col4", "Range")
            .Columns.Add("Col4", "Average")
            ' Row 0 holds units rather than data: the two SI columns come first, then the same
            ' range and average in US units.
            .Rows.Add("", "", "W/m2'C", "W/m2'C", "Btu/ft2 h'F", "Btu/ft2 h'F")
            ' Rows whose later cells hold "---" act as section headings (Heat Exchangers, Coolers,
            ' Heaters and so on) for the rows below them.
            .Rows.Add("Heat Exchangers", "---", "---", "---", "---", "---")
            ' The US figures are the SI values multiplied by about 0.17611. For example, 1150
            ' W/m2'C becomes 202.53 Btu/ft2 h'F.
            .Rows.Add("Water", "Water", "800 - 1500", "1150", "140.89 - 264.17", "202.53")
            ' Three non-breaking spaces after the cold-fluid text add width to the text that
            ' AutoResizeColumns measures for this column.
            .Rows.Add("Organic solvents", "Organic Solvents" & ChrW(160) & ChrW(160) & ChrW(160), "100 - 300", "200", "17.61 - 52.83", "35.22")
            .Rows.Add("Light oils", "Light oils", "100 - 400", "250", "17.61 - 70.44", "44.03")
            .Rows.Add("Heavy oils", "Heavy oils", "50 - 300", "175", "8.81 - 52.83", "30.82")
            .Rows.Add("Reduced crude", "Flashed crude", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Regenerated DEA", "Foul DEA", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases (p = atm)", "Gases (p = atm)", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases (p = 200 bar)", "Gases (p = 200 bar)", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Coolers", "---", "---", "---", "---", "---")
            .Rows.Add("Organic solvents", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Light oils", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Heavy oils", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Reduced crude", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases (p = atm)", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases (p = 200 bar)", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Organic solvents", "Brine", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Water", "Brine", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases", "Brine", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Heaters", "---", "---", "---", "---", "---")
            .Rows.Add("Steam", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Organic solvents", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Light oils", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Heavy oils", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Gases", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Heat Transfer (hot) Oil", "Heavy oils", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Heat Transfer (hot) Oil", "Gases", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Flue gases", "Steam", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Flue gases", "Hydrocarbon vapors", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Condensers", "---", "---", "---", "---", "---")
            .Rows.Add("Aqueous vapors", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Organic vapors", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Refinery hydrocarbons", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Vapors with some non condensibles", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Vacuum condensers", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Vaporizers", "---", "---", "---", "---", "---")
            .Rows.Add("Steam", "Aqueous solutions", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Light organics", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Heavy organics", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Heat Transfer (hot) oil", "Refinery hydrocarbons", "Demo", "Demo", "Demo", "Demo")
            .AutoResizeColumns()
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Freezing the two fluid columns and the units row keeps them on screen while the grid
            ' scrolls.
            .Columns("Col1").Frozen = True
            .Columns("Col2").Frozen = True
            .Rows(0).Frozen = True

            Dim column As DataGridViewColumn
            ' Sorting is turned off in every column, so section heading rows stay above the rows
            ' they group.
            For Each column In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next column
        End With

    End Sub

    ''' <summary>
    ''' Entering hi directly enables its text box and greys out the calculated-hi labels;
    ''' Calc5Command is enabled in either mode.
    ''' </summary>
    Private Sub T_EnterRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles T_EnterRadioButton.CheckedChanged
        On Error Resume Next

        If T_EnterRadioButton.Checked = True Then

            T_EnterHiLabel.Enabled = True
            T_EnterHiTextBox.Enabled = True
            T_EnterHiUnitLabel.Enabled = True

            T_CalcualteHiLabel.Enabled = False
            HeatTransferCoeff_hi_Label.Enabled = False
            HeatTransferCoeff_hi_UnitLabel.Enabled = False

            Calc5Command.Enabled = True

            ' The Xp check runs only when the typed value is numeric. Below 43 an error box tells
            ' the user to run Step 6 first; otherwise Xp.Value is set to 51.
            If IsNumeric(T_EnterHiTextBox.Text) Then

                If Xp.Value < 43 Then

                    MsgBox("Please click on 'Calculate' button on Step 6 before moving on to Step 7", vbCritical, "Error")
                Else
                    Xp.Value = 51

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Mirror of the enter-hi handler: it disables the manual hi inputs, enables the calculated-hi
    ''' labels and leaves Calc5Command enabled.
    ''' </summary>
    Private Sub T_CalculateRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles T_CalculateRadioButton.CheckedChanged
        On Error Resume Next

        If T_CalculateRadioButton.Checked = True Then

            T_EnterHiLabel.Enabled = False
            T_EnterHiTextBox.Enabled = False
            T_EnterHiUnitLabel.Enabled = False

            T_CalcualteHiLabel.Enabled = True
            HeatTransferCoeff_hi_Label.Enabled = True
            HeatTransferCoeff_hi_UnitLabel.Enabled = True

            Calc5Command.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Shell-side counterpart of the tube-side enter handler, using the S_EnterHo controls and
    ''' Calc8Command.
    ''' </summary>
    Private Sub S_EnterHoRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles S_EnterHoRadioButton.CheckedChanged

        On Error Resume Next

        If S_EnterHoRadioButton.Checked = True Then

            S_EnterHoLabel.Enabled = True
            S_EnterHoTextBox.Enabled = True
            S_EnterHoUnitLabel.Enabled = True

            S_CalcHoLabel.Enabled = False
            S_CalculateHoLabel.Enabled = False
            S_CalculateHoUnitLabel.Enabled = False

            Calc8Command.Enabled = True

            ' With a numeric ho, Xp.Value below 68 triggers the Step 9 reminder; otherwise it is
            ' set to 75.
            If IsNumeric(S_EnterHoTextBox.Text) Then

                If Xp.Value < 68 Then

                    MsgBox("Please click on 'Calculate' button on Step 9 before moving on to Step 10", vbCritical, "Error")
                Else
                    Xp.Value = 75

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' This handler has no error trap, which is fine because it only toggles Enabled flags.
    ''' </summary>
    Private Sub S_CalculateHoRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles S_CalculateHoRadioButton.CheckedChanged

        If S_CalculateHoRadioButton.Checked = True Then

            S_EnterHoLabel.Enabled = False
            S_EnterHoTextBox.Enabled = False
            S_EnterHoUnitLabel.Enabled = False

            S_CalcHoLabel.Enabled = True
            S_CalculateHoLabel.Enabled = True
            S_CalculateHoUnitLabel.Enabled = True

            Calc8Command.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' The specific enthalpy box is enabled only while T_HCheck is ticked.
    ''' </summary>
    Private Sub T_HCheck_CheckedChanged(sender As Object, e As EventArgs) Handles T_HCheck.CheckedChanged
        If T_HCheck.Checked = True Then

            T_HText.Enabled = True

            ' The warning appears only for the Liquid phase. It is inserted at index 0, so the
            ' newest message sits at the top of the main form's log list.
            If T_PhaseCombo.Text = "Liquid" Then
                SoftwareMainForm.LogListBox.Items.Insert(0, "Warning (Tube side): only use the specific enthalpy if you have Steam, if you do please change the phase to Gas")
            End If

        Else
            T_HText.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Inlet and outlet shell-side temperatures give the average temperature and the hot or cold
    ''' label. S_T2Text_TextChanged repeats the same logic, so editing either box refreshes the
    ''' result.
    ''' </summary>
    Private Sub S_T1Text_TextChanged(sender As Object, e As EventArgs) Handles S_T1Text.TextChanged

        On Error Resume Next

        ' Until both boxes hold numbers, nothing is updated, and the labels keep their last
        ' values.
        If Not IsNumeric(S_T1Text.Text) OrElse Not IsNumeric(S_T2Text.Text) Then

        Else

            Dim T1 As Double = S_T1Text.Text
            Dim T2 As Double = S_T2Text.Text

            ' Example: T1 = 80 and T2 = 40 give an average of 60.000.
            Dim AverageTemp As Double = (T1 + T2) / 2

            S_AverageTempLabel.Text = FormatNumber(AverageTemp, 3)

            ' A falling temperature (T2 below T1) means this fluid gives up heat, so it is
            ' labelled the hot side and tinted red.
            If T2 < T1 Then
                S_typeLabel.Text = "Hot Side"
                S_typeLabel.ForeColor = Color.Red
                S_FluidNameText.BackColor = Color.MistyRose
            End If

            ' A rising temperature means the fluid takes up heat, so it is labelled the cold side
            ' and tinted blue.
            If T2 > T1 Then
                S_typeLabel.Text = "Cold Side"
                S_typeLabel.ForeColor = Color.Blue
                S_FluidNameText.BackColor = Color.AliceBlue
            End If

            ' Equal temperatures blank the label and reset both colours, so no tint from an
            ' earlier entry remains.
            If T2 = T1 Then
                S_typeLabel.Text = ""
                S_typeLabel.ForeColor = Color.Black
                S_FluidNameText.BackColor = Color.White
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same computation as S_T1Text_TextChanged, triggered from the outlet box instead.
    ''' </summary>
    Private Sub S_T2Text_TextChanged(sender As Object, e As EventArgs) Handles S_T2Text.TextChanged

        On Error Resume Next

        If Not IsNumeric(S_T1Text.Text) OrElse Not IsNumeric(S_T2Text.Text) Then

        Else

            Dim T1 As Double = S_T1Text.Text
            Dim T2 As Double = S_T2Text.Text

            Dim AverageTemp As Double = (T1 + T2) / 2

            S_AverageTempLabel.Text = FormatNumber(AverageTemp, 3)

            If T2 < T1 Then
                S_typeLabel.Text = "Hot Side"
                S_typeLabel.ForeColor = Color.Red
                S_FluidNameText.BackColor = Color.MistyRose
            End If

            If T2 > T1 Then
                S_typeLabel.Text = "Cold Side"
                S_typeLabel.ForeColor = Color.Blue
                S_FluidNameText.BackColor = Color.AliceBlue
            End If

            If T2 = T1 Then
                S_typeLabel.Text = ""
                S_typeLabel.ForeColor = Color.Black
                S_FluidNameText.BackColor = Color.White
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the fluid name into its display label on every keystroke, including an empty name.
    ''' </summary>
    Private Sub S_FluidNameText_TextChanged(sender As Object, e As EventArgs) Handles S_FluidNameText.TextChanged
        On Error Resume Next
        S_FluidNameLabel.Text = S_FluidNameText.Text

    End Sub

    ''' <summary>
    ''' Tube-side counterpart: copies each change of the fluid name into T_FluidNameLabel.
    ''' </summary>
    Private Sub T_FluidNameText_TextChanged(sender As Object, e As EventArgs) Handles T_FluidNameText.TextChanged
        On Error Resume Next
        T_FluidNameLabel.Text = T_FluidNameText.Text

    End Sub

    ''' <summary>
    ''' Tube-side version of the average temperature and hot/cold classification, writing to the T_
    ''' labels and recolouring T_FluidNameText.
    ''' </summary>
    Private Sub T_T1Text_TextChanged(sender As Object, e As EventArgs) Handles T_T1Text.TextChanged

        On Error Resume Next

        If Not IsNumeric(T_T1Text.Text) OrElse Not IsNumeric(T_T2Text.Text) Then

        Else

            Dim T1 As Double = T_T1Text.Text
            Dim T2 As Double = T_T2Text.Text

            Dim AverageTemp As Double = (T1 + T2) / 2

            T_AverageTempLabel.Text = FormatNumber(AverageTemp, 3)

            If T2 < T1 Then
                T_typeLabel.Text = "Hot Side"
                T_typeLabel.ForeColor = Color.Red
                T_FluidNameText.BackColor = Color.MistyRose
            End If

            If T2 > T1 Then
                T_typeLabel.Text = "Cold Side"
                T_typeLabel.ForeColor = Color.Blue
                T_FluidNameText.BackColor = Color.AliceBlue
            End If

            If T2 = T1 Then
                T_typeLabel.Text = ""
                T_typeLabel.ForeColor = Color.Black
                T_FluidNameText.BackColor = Color.White
            End If

        End If

    End Sub

End Class
