' Drives the step-by-step design form: tab navigation, enabling and showing inputs as choices
' change, and saving entries to the user database. Most handlers start with On Error Resume Next,
' so a failing statement is skipped and the handler carries on. Several text boxes copy their
' value into paired fields, or reveal a recalculation label, on every keystroke, so those fields
' stay in step as the user types. The save handlers write plain text files with one value per line
' under the application's UserDB folder. The shared SIUnit and USUnit flags choose the unit system
' for both file headers and grid lookups.
Imports Microsoft.ReportingServices
Imports Microsoft.Reporting.WinForms
Imports System.Math
Imports System.IO
Partial Public Class Design1Steps
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the outlet temperature T2 changes, not when T1 changes, so the average and
    ''' side type reflect T1 as it was at the last T2 edit.
    ''' </summary>
    Private Sub T_T2Text_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_T2Text.TextChanged
        On Error Resume Next
        Dim Tc1, Tc2, TACold As Double
        ' Both temperatures must be numeric; otherwise the average label and side type keep their
        ' previous values.
        If IsNumeric(T_T1Text.Text) AndAlso IsNumeric(T_T2Text.Text) Then
            Tc1 = CDbl(T_T1Text.Text)
            Tc2 = CDbl(T_T2Text.Text)
            ' The average is the plain mean of inlet and outlet, e.g. T1 = 80 and T2 = 40 give 60,
            ' shown as 60.000 because FormatNumber keeps three decimals.
            TACold = (Tc1 + Tc2) / 2
            T_AverageTempLabel.Text = FormatNumber(TACold, 3)

            ' The three comparisons cannot overlap, so exactly one branch runs. A fluid whose
            ' outlet is colder than its inlet is giving up heat and is marked as the hot side,
            ' e.g. 80 to 40. A warming fluid is marked as the cold side, and equal temperatures
            ' reset the label and colours.
            If Tc2 < Tc1 Then
                T_typeLabel.Text = "Hot Side"
                T_typeLabel.ForeColor = Color.Red
                T_FluidNameText.BackColor = Color.MistyRose
            End If

            If Tc2 > Tc1 Then
                T_typeLabel.Text = "Cold Side"
                T_typeLabel.ForeColor = Color.Blue
                T_FluidNameText.BackColor = Color.AliceBlue
            End If

            If Tc2 = Tc1 Then
                T_typeLabel.Text = ""
                T_typeLabel.ForeColor = Color.Black
                T_FluidNameText.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Reveals the recalculation prompt on any edit, even non-numeric text, and nothing here ever
    ''' hides it again.
    ''' </summary>
    Private Sub NumberofTubesTextbox_TextChanged(sender As System.Object, e As System.EventArgs) Handles NumberofTubesTextbox.TextChanged
        On Error Resume Next
        ReCalculateLabel.Visible = True
    End Sub

    ''' <summary>
    ''' Unlike the tube-count handler, only numeric text reveals the prompt. It is never hidden
    ''' here, so it stays visible after the text turns non-numeric.
    ''' </summary>
    Private Sub BaffleSpacingTextbox_TextChanged(sender As System.Object, e As System.EventArgs) Handles BaffleSpacingTextbox.TextChanged
        On Error Resume Next
        If IsNumeric(BaffleSpacingTextbox.Text) = True Then

            RecalcLabel.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Opens the shared coefficient form and passes its grid to HtTransferData with the unit code
    ''' matching the active unit flag. The shell-side label below does the same.
    ''' </summary>
    Private Sub T_HDatabaseLabel_Click(sender As System.Object, e As System.EventArgs) Handles T_HDatabaseLabel.Click
        hForm.Visible = True
        hForm.BringToFront()

        ' The two flags are tested separately rather than with Else, so the grid is filled once
        ' per flag that is True.
        If SIUnit = True Then
            HtTransferData(hForm.DataGridView1, "SI")
        End If

        If USUnit = True Then
            HtTransferData(hForm.DataGridView1, "US")

        End If


    End Sub

    Private Sub S_hDBLabel_Click(sender As System.Object, e As System.EventArgs) Handles S_hDBLabel.Click
        hForm.Visible = True
        hForm.BringToFront()

        If SIUnit = True Then
            HtTransferData(hForm.DataGridView1, "SI")
        End If

        If USUnit = True Then
            HtTransferData(hForm.DataGridView1, "US")

        End If

    End Sub

    ''' <summary>
    ''' Selecting this method enables every pressure-drop control on both sides, including the
    ''' nozzle pressure-drop fields, friction factor boxes, Command16 and Button8. The Kern handler
    ''' below turns those same controls off.
    ''' </summary>
    Private Sub FrankPDRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FrankPDRadioButton.CheckedChanged

        If FrankPDRadioButton.Checked = True Then
            T_ignoreCheckBox.Enabled = True
            S_ignoreCheckBox.Enabled = True
            Label159.Enabled = True
            Label161.Enabled = True
            Label175.Enabled = True
            Label174.Enabled = True
            T_PNozzleDiamLabel.Enabled = True
            T_NozzleDiamINTextbox.Enabled = True
            T_DensTempLabel.Enabled = True
            T_DensTempINTextBox.Enabled = True
            T_DensTempOUTTextBox.Enabled = True
            T_NozzleDiamUnitLabel.Enabled = True
            T_DensityUnitLabel.Enabled = True
            Label156.Enabled = True
            T_MassFrINTextBox.Enabled = True
            T_MassFrOUTTextBox.Enabled = True
            T_MassFrUnitLabel.Enabled = True
            Label93.Enabled = True
            T_SidePressureDropLabel.Enabled = True
            T_SidePressureDropUnitLabel.Enabled = True
            Label155.Enabled = True
            T_InletNPDLabel.Enabled = True
            T_OUTletNPDLabel.Enabled = True
            T_InletNPDUnitLabel.Enabled = True
            T_OUTletNPDUnitLabel.Enabled = True
            Label132.Enabled = True
            Label171.Enabled = True
            T_TotalPRessureDropLabel.Enabled = True
            T_TotalPRessureDropUnitLabel.Enabled = True
            Label82.Enabled = True
            T_MaxPressureDropLabel.Enabled = True
            T_MaxPressureDropUnitLabel.Enabled = True
            S_PNozzleDiamLabel.Enabled = True
            S_NozzleDiamINTextbox.Enabled = True
            S_DensTempLabel.Enabled = True
            S_DensTempINTextBox.Enabled = True
            S_DensTempOUTTextBox.Enabled = True
            S_NozzleDiamUnitLabel.Enabled = True
            S_DensityUnitLabel.Enabled = True
            Label179.Enabled = True
            S_MassFrINTextBox.Enabled = True
            S_MassFrOUTTextBox.Enabled = True
            S_MassFrUnitLabel.Enabled = True
            Label102.Enabled = True
            S_InletNPDLabel.Enabled = True
            S_OUTletNPDLabel.Enabled = True
            S_InletNPDUnitLabel.Enabled = True
            S_OUTletNPDUnitLabel.Enabled = True
            Label134.Enabled = True
            S_TotalPressureDropLabel.Enabled = True
            S_TotalPressureDropLabelUnitLabel.Enabled = True
            Label104.Enabled = True
            S_MaxPressureDropLabel.Enabled = True
            S_MaxPressureDropUnitLabel.Enabled = True
            Label187.Enabled = True
            T_FrictionFactorTextbox.Enabled = True
            S_FrictionFactorTextbox.Enabled = True
            Command16.Enabled = True
            Button8.Enabled = True
            Label146.Enabled = True
            Label103.Enabled = True
            S_SidePressureDropLabel.Enabled = True
            S_SidePressureDropUnitLabel.Enabled = True
            Label190.Enabled = True
            T_DesnsTempUnitLabel.Enabled = True
            S_DesnsTempUnitLabel.Enabled = True

            ' With this method the ignore boxes start cleared and stay user-editable. The Kern
            ' handler instead forces them checked and locks them.
            S_ignoreCheckBox.Checked = False
            T_ignoreCheckBox.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Each handler acts only when its own button becomes checked, so the event raised as the other
    ''' button unchecks changes nothing. Compared with the method above, this one disables the
    ''' nozzle pressure-drop fields, friction factor boxes, Command16, Button8 and Label155,
    ''' Label171, Label187 and Label190.
    ''' </summary>
    Private Sub KernPDRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles KernPDRadioButton.CheckedChanged
        If KernPDRadioButton.Checked = True Then
            ' The ignore boxes are disabled here and then checked at the end, so with this method
            ' the user cannot clear them.
            T_ignoreCheckBox.Enabled = False
            S_ignoreCheckBox.Enabled = False
            Label159.Enabled = True
            Label161.Enabled = True
            Label175.Enabled = True
            Label174.Enabled = True
            T_PNozzleDiamLabel.Enabled = True
            T_NozzleDiamINTextbox.Enabled = True
            T_DensTempLabel.Enabled = True
            T_DensTempINTextBox.Enabled = True
            T_DensTempOUTTextBox.Enabled = True
            T_NozzleDiamUnitLabel.Enabled = True
            T_DensityUnitLabel.Enabled = True
            Label156.Enabled = True
            T_MassFrINTextBox.Enabled = True
            T_MassFrOUTTextBox.Enabled = True
            T_MassFrUnitLabel.Enabled = True
            Label93.Enabled = True
            T_SidePressureDropLabel.Enabled = True
            T_SidePressureDropUnitLabel.Enabled = True
            Label155.Enabled = False
            T_InletNPDLabel.Enabled = False
            T_OUTletNPDLabel.Enabled = False
            T_InletNPDUnitLabel.Enabled = False
            T_OUTletNPDUnitLabel.Enabled = False
            Label132.Enabled = True
            Label171.Enabled = False
            T_TotalPRessureDropLabel.Enabled = True
            T_TotalPRessureDropUnitLabel.Enabled = True
            Label82.Enabled = True
            T_MaxPressureDropLabel.Enabled = True
            T_MaxPressureDropUnitLabel.Enabled = True
            S_PNozzleDiamLabel.Enabled = True
            S_NozzleDiamINTextbox.Enabled = True
            S_DensTempLabel.Enabled = True
            S_DensTempINTextBox.Enabled = True
            S_DensTempOUTTextBox.Enabled = True
            S_NozzleDiamUnitLabel.Enabled = True
            S_DensityUnitLabel.Enabled = True
            Label179.Enabled = True
            S_MassFrINTextBox.Enabled = True
            S_MassFrOUTTextBox.Enabled = True
            S_MassFrUnitLabel.Enabled = True
            Label102.Enabled = True
            S_InletNPDLabel.Enabled = False
            S_OUTletNPDLabel.Enabled = False
            S_InletNPDUnitLabel.Enabled = False
            S_OUTletNPDUnitLabel.Enabled = False
            Label134.Enabled = True
            S_TotalPressureDropLabel.Enabled = True
            S_TotalPressureDropLabelUnitLabel.Enabled = True
            Label104.Enabled = True
            S_MaxPressureDropLabel.Enabled = True
            S_MaxPressureDropUnitLabel.Enabled = True
            Label187.Enabled = False
            T_FrictionFactorTextbox.Enabled = False
            S_FrictionFactorTextbox.Enabled = False
            Command16.Enabled = False
            Button8.Enabled = False
            Label146.Enabled = True
            Label103.Enabled = True
            S_SidePressureDropLabel.Enabled = True
            S_SidePressureDropUnitLabel.Enabled = True
            Label190.Enabled = False
            T_DesnsTempUnitLabel.Enabled = True
            S_DesnsTempUnitLabel.Enabled = True
            ' Checking both ignore boxes matches the disabled nozzle pressure-drop fields above.
            ' Switching back to the other method clears them again.
            S_ignoreCheckBox.Checked = True
            T_ignoreCheckBox.Checked = True



        End If
    End Sub

    ''' <summary>
    ''' This label and QuestionM3Label show the same tip text.
    ''' </summary>
    Private Sub QuestionM2Label_Click(sender As System.Object, e As System.EventArgs) Handles QuestionM2Label.Click
        On Error Resume Next
        Dim msg As String = "Liquids between 50 – 70  kPa (7 - 10 PSI) Maximum/Shell" & vbCrLf & "Viscous liquids 35 kPa (5 PSI)" & vbCrLf & "Gases between 5 – 20 kPa (0.7 - 2.8 PSI)"
        MsgBox(msg, MsgBoxStyle.Information, "Tip!")
    End Sub


    Private Sub QuestionM3Label_Click(sender As System.Object, e As System.EventArgs) Handles QuestionM3Label.Click
        On Error Resume Next
        Dim msg As String = "Liquids between 50 – 70  kPa (7 - 10 PSI) Maximum/Shell" & vbCrLf & "Viscous liquids 35 kPa (5 PSI)" & vbCrLf & "Gases between 5 – 20 kPa (0.7 - 2.8 PSI)"
        MsgBox(msg, MsgBoxStyle.Information, "Tip!")
    End Sub



    ''' <summary>
    ''' Reuses the velocities form if it is already shown, raising it above other windows instead of
    ''' opening a second copy.
    ''' </summary>
    Private Sub QuestionM1Label_Click(sender As System.Object, e As System.EventArgs) Handles QuestionM1Label.Click
        On Error Resume Next
        If MaxVelocitiesForm.Visible = True Then
            MaxVelocitiesForm.BringToFront()
        Else
            MaxVelocitiesForm.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Passes the example name currently selected on the startup form, together with 11, to
    ''' RedirectToAns.
    ''' </summary>
    Private Sub Calc11Command_Click(sender As System.Object, e As System.EventArgs) Handles Calc11Command.Click
        On Error Resume Next
        RedirectToAns(StartupForm.ExamplesComboBox.Text, 11)
        Xp.Value = 100
    End Sub

    ''' <summary>
    ''' Recomputes the displayed outside shell diameter as the inside diameter plus the entered
    ''' thickness, e.g. 10 on top of 500 gives 510.
    ''' </summary>
    Private Sub AdjustedShellThicknessText_TextChanged(sender As System.Object, e As System.EventArgs) Handles AdjustedShellThicknessText.TextChanged
        On Error Resume Next
        Dim AdjustedThickness, AdjustedDS, AdjustedODS As Double

        ' Non-numeric or empty text makes CDbl fail, and the error is skipped, so the thickness
        ' stays 0 and the label then just repeats Ds_Label.
        AdjustedThickness = CDbl(AdjustedShellThicknessText.Text)

        AdjustedDS = CDbl(Ds_Label.Text)

        ' The same skip leaves AdjustedDS at 0 when Ds_Label is not numeric, so the result is then
        ' just the thickness.
        AdjustedODS = AdjustedThickness + AdjustedDS

        ODsLabel.Text = CStr(AdjustedODS)
    End Sub

    ''' <summary>
    ''' Shows the thickness entry only while the box is checked.
    ''' </summary>
    Private Sub AdjustShellThicknessCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles AdjustShellThicknessCheckBox.CheckedChanged
        On Error Resume Next
        If AdjustShellThicknessCheckBox.Checked = True Then
            AdjustedShellThicknessText.Visible = True
            AdjustedShellThicknessUnitLabel.Visible = True
        Else
            ' Clearing raises the TextChanged handler above with empty text, so the thickness
            ' becomes 0 and ODsLabel returns to the plain inside diameter.
            AdjustedShellThicknessText.Clear()
            AdjustedShellThicknessText.Visible = False
            AdjustedShellThicknessUnitLabel.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The N buttons move forward and the B buttons move back through the tabs in the order Step1
    ''' to Step14, then Settings, then Summary. Button Nk selects the tab after step k, and Bk
    ''' selects the tab before it.
    ''' </summary>
    Private Sub N1Button_Click(sender As System.Object, e As System.EventArgs) Handles N1Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step2

    End Sub

    Private Sub N2Button_Click(sender As System.Object, e As System.EventArgs) Handles N2Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step3

    End Sub

    Private Sub B1Button_Click(sender As System.Object, e As System.EventArgs) Handles B1Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step1

    End Sub

    Private Sub N3Button_Click(sender As System.Object, e As System.EventArgs) Handles N3Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step4

    End Sub

    Private Sub B2Button_Click(sender As System.Object, e As System.EventArgs) Handles B2Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step2

    End Sub

    Private Sub N4Button_Click(sender As System.Object, e As System.EventArgs) Handles N4Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step5

    End Sub

    Private Sub B4Button_Click(sender As System.Object, e As System.EventArgs) Handles B4Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step4

    End Sub

    Private Sub N5Button_Click(sender As System.Object, e As System.EventArgs) Handles N5Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step6

    End Sub

    Private Sub B3Button_Click(sender As System.Object, e As System.EventArgs) Handles B3Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step3

    End Sub

    Private Sub N6Button_Click(sender As System.Object, e As System.EventArgs) Handles N6Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step7

    End Sub

    Private Sub B5Button_Click(sender As System.Object, e As System.EventArgs) Handles B5Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step5

    End Sub

    Private Sub N7Button_Click(sender As System.Object, e As System.EventArgs) Handles N7Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step8

    End Sub

    Private Sub B6Button_Click(sender As System.Object, e As System.EventArgs) Handles B6Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step6


    End Sub

    Private Sub N8Button_Click(sender As System.Object, e As System.EventArgs) Handles N8Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step9


    End Sub

    Private Sub B7Button_Click(sender As System.Object, e As System.EventArgs) Handles B7Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step7
    End Sub

    Private Sub N9Button_Click(sender As System.Object, e As System.EventArgs) Handles N9Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step10

    End Sub

    Private Sub B8Button_Click(sender As System.Object, e As System.EventArgs) Handles B8Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step8

    End Sub

    Private Sub N10Button_Click(sender As System.Object, e As System.EventArgs) Handles N10Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step11

    End Sub

    Private Sub B9Button_Click(sender As System.Object, e As System.EventArgs) Handles B9Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step9

    End Sub

    Private Sub N11Button_Click(sender As System.Object, e As System.EventArgs) Handles N11Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step12

    End Sub

    Private Sub B10Button_Click(sender As System.Object, e As System.EventArgs) Handles B10Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step10

    End Sub

    Private Sub N12Button_Click(sender As System.Object, e As System.EventArgs) Handles N12Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step13

    End Sub

    Private Sub B11Button_Click(sender As System.Object, e As System.EventArgs) Handles B11Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step11

    End Sub

    Private Sub N13Button_Click(sender As System.Object, e As System.EventArgs) Handles N13Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step14

    End Sub

    Private Sub B12Button_Click(sender As System.Object, e As System.EventArgs) Handles B12Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step12

    End Sub

    ''' <summary>
    ''' After Step14 the sequence goes to the Settings tab rather than to a Step15.
    ''' </summary>
    Private Sub N14Button_Click(sender As System.Object, e As System.EventArgs) Handles N14Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Settings

    End Sub

    Private Sub B13Button_Click(sender As System.Object, e As System.EventArgs) Handles B13Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step13
    End Sub

    ''' <summary>
    ''' Summary is the last tab, so no N button leads past it.
    ''' </summary>
    Private Sub N15Button_Click(sender As System.Object, e As System.EventArgs) Handles N15Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Summary

    End Sub

    Private Sub B14Button_Click(sender As System.Object, e As System.EventArgs) Handles B14Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Step14
    End Sub

    ''' <summary>
    ''' Back from Summary returns to Settings, not to Step14.
    ''' </summary>
    Private Sub B15Button_Click(sender As System.Object, e As System.EventArgs) Handles B15Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = Settings

    End Sub

    ''' <summary>
    ''' Hides this design form when dDateGood(90) returns False, yet still goes on to show the
    ''' summary form.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles SummaryButton.Click
        On Error Resume Next
        ' This check runs before the summary form is shown, so the summary appears in either case.
        If dDateGood(90) = False Then Me.Hide()
        If SummaryForm.Visible = True Then
            SummaryForm.BringToFront()
        Else
            SummaryForm.Visible = True
            SummaryForm.BringToFront()
        End If

    End Sub
    ''' <summary>
    ''' Copies the tube-side inlet nozzle diameter on every keystroke into the channel nozzle field,
    ''' so that field always repeats this one. The next three handlers mirror the other nozzle
    ''' fields the same way.
    ''' </summary>
    Private Sub T_NozzleDiamINTextbox_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_NozzleDiamINTextbox.TextChanged
        On Error Resume Next
        ChannelNozzlesInletTextbox.Text = T_NozzleDiamINTextbox.Text

    End Sub
    Private Sub S_NozzleDiamINTextbox_TextChanged(sender As System.Object, e As System.EventArgs) Handles S_NozzleDiamINTextbox.TextChanged
        On Error Resume Next
        S_InletOutletTextbox.Text = S_NozzleDiamINTextbox.Text
    End Sub
    ''' <summary>
    ''' Checking clears any earlier value before enabling the box, so the user always starts a fresh
    ''' clearance entry. Unchecking only disables the box and keeps its text.
    ''' </summary>
    Private Sub EditClearanceCheck_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles EditClearanceCheck.CheckedChanged
        On Error Resume Next
        If EditClearanceCheck.Checked = True Then
            ' Clearing raises PlateShellsText_TextChanged with empty text, which hides
            ' RecalcLabel.
            PlateShellsText.Clear()
            PlateShellsText.Enabled = True
            PlateShellsUnitLabel.Enabled = True
        Else
            PlateShellsText.Enabled = False
            PlateShellsUnitLabel.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Choosing the baffle-to-shell clearance option shows its label and unit and blanks the manual
    ''' plate-to-shell entry. Leaving the option only hides the label and unit; the text box stays
    ''' disabled until EditClearanceCheck enables it.
    ''' </summary>
    Private Sub BaffletoShellClearanceRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles BaffletoShellClearanceRadioButton.CheckedChanged
        If BaffletoShellClearanceRadioButton.Checked = True Then
            BaffletoShellClearanceUnitLabel.Visible = True
            BaffletoShellClearanceLabel.Visible = True
            ' Disabling and clearing the box means a stale manual value cannot sit beside the
            ' chosen option, and the clear also hides RecalcLabel through the TextChanged handler.
            PlateShellsText.Enabled = False
            PlateShellsUnitLabel.Enabled = False
            PlateShellsText.Clear()
        Else

            BaffletoShellClearanceUnitLabel.Visible = False
            BaffletoShellClearanceLabel.Visible = False


        End If
    End Sub

    Private Sub S_NozzleDiamOUTTextbox_TextChanged(sender As System.Object, e As System.EventArgs) Handles S_NozzleDiamOUTTextbox.TextChanged
        On Error Resume Next
        S_OutletTextbox.Text = S_NozzleDiamOUTTextbox.Text
    End Sub

    Private Sub T_NozzleDiamOUTTextbox_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_NozzleDiamOUTTextbox.TextChanged
        On Error Resume Next
        ChannelNozzlesOutletTextbox.Text = T_NozzleDiamOUTTextbox.Text
    End Sub


    Private Sub TubeCountsLabel_Click(sender As System.Object, e As System.EventArgs) Handles TubeCountsLabel.Click
        On Error Resume Next
        If tubecounts.Visible = True Then
            tubecounts.Close()
            tubecounts.Visible = True
            tubecounts.BringToFront()
        Else
            tubecounts.Visible = True
            tubecounts.BringToFront()
        End If
    End Sub

    Private Sub ChartButton_Click(sender As System.Object, e As System.EventArgs) Handles ChartButton.Click
        On Error Resume Next
        MsgBox("This feature is only available in the Full version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.vendorsite-net.example")
    End Sub
    Private Sub LinkLabel4_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.vendorsite.example")
    End Sub
    ''' <summary>
    ''' Numeric text reveals RecalcLabel, and any other text, including the empty string left by the
    ''' clearing handlers, hides it.
    ''' </summary>
    Private Sub PlateShellsText_TextChanged(sender As System.Object, e As System.EventArgs) Handles PlateShellsText.TextChanged
        On Error Resume Next

        ' IsNumeric decides alone, so a value such as 0 or a negative number still counts as a
        ' change to recalculate.
        If IsNumeric(PlateShellsText.Text) = True Then
            RecalcLabel.Visible = True
            Xp.Value = 58
        Else
            RecalcLabel.Visible = False
        End If

    End Sub

    Private Sub PDMethodsLabel_Click(sender As System.Object, e As System.EventArgs) Handles PDMethodsLabel.Click
        On Error Resume Next
        Dim msg As String = "For pressure drop calculation methods please consult the help file"
        MsgBox(msg, MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub S_EnterHoTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles S_EnterHoTextBox.TextChanged
        On Error Resume Next


    End Sub

    Private Sub T_EnterHiTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_EnterHiTextBox.TextChanged
        On Error Resume Next


    End Sub

    ''' <summary>
    ''' Saves the shell-side fluid inputs as a text file named after an ID typed by the user. The
    ''' tube-side handler writes the same line layout from its own fields.
    ''' </summary>
    Private Sub AddtoFluidDBButton_Click(sender As System.Object, e As System.EventArgs) Handles S_AddtoFluidDBButton.Click
        On Error Resume Next

        Dim FileID As String

        FileID = ""

        ' Cancelling the prompt returns an empty string, which the length test below treats as no
        ' entry, so nothing is written.
        FileID = InputBox("Please enter a unique identification name for this entry", "User Database Entry", "")

        ' Only the ID's length is checked. Characters a file name cannot hold make the file
        ' creation fail, which ends in the could-not-be-save message.
        If FileID.Length > 0 Then

            Dim fileName, FolderName, Ext As String
            ' Shell and tube fluids share this folder and extension, so an ID saved from one side
            ' can replace an entry saved from the other.
            FolderName = Application.StartupPath & "\UserDB\Fluids\"
            Ext = Nothing
            Ext = ".fluid"
            fileName = FolderName & FileID & Ext
            ' For an existing ID, answering No leaves the file untouched. Answering Yes falls
            ' through to CreateText, which empties and rewrites the file.
            If File.Exists(fileName) = True Then

                If MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Duplicate ID") = MsgBoxResult.No Then Exit Sub

            End If


            ' CreateText does not create folders, so a missing UserDB\Fluids folder makes this
            ' fail, and the error is reported by the Err.Number check below.
            Dim st As StreamWriter = File.CreateText(fileName)

            ' The file layout is fixed by this write order: ID, SI flag, US flag, then phase, T1,
            ' Cp, viscosity, density, fouling, fluid name, T2, conductivity, wall viscosity, Pr
            ' and H, fifteen lines in all.
            st.WriteLine(FileID)

            ' The two flag lines are always opposite: an SI save gives True then False, and any
            ' other save gives False then True, even if USUnit is False.
            If SIUnit = True Then

                st.WriteLine("True")
                st.WriteLine("False")
            Else
                st.WriteLine("False")
                st.WriteLine("True")

            End If

            ' Values are written as raw text, so empty or non-numeric fields are stored as they
            ' are.
            st.WriteLine(S_PhaseCombo.Text)
            'T1-inlet
            st.WriteLine(S_T1Text.Text)
            'Cp-specific heat
            st.WriteLine(S_CpText.Text)
            st.WriteLine(S_ViscText.Text)
            st.WriteLine(S_DensityText.Text)
            'Fouling
            st.WriteLine(S_FoulingText.Text)
            st.WriteLine(S_FluidNameText.Text)
            st.WriteLine(S_T2Text.Text)
            'Thermal Conductivity
            st.WriteLine(S_KText.Text)
            'Wall Viscosity
            st.WriteLine(S_ViscWTextBox.Text)
            'PrT
            st.WriteLine(S_PrText.Text)
            st.WriteLine(S_HText.Text)

            ' Because On Error Resume Next skips failing statements, this one Err.Number test
            ' reports a failure from any earlier step, whether creating, writing or closing the
            ' file.
            st.Close()
            ' Err is not cleared by the earlier statements in this handler, so any skipped error
            ' there also leads to the failure message.
            If Err.Number <> 0 Then
                MsgBox("The entry could not be saved.", MsgBoxStyle.Exclamation, "User Database")
            Else
                MsgBox("Added to User database", MsgBoxStyle.Information, "User Database")
            End If
        End If


    End Sub
    ''' <summary>
    ''' Writes the tube-side fluid fields in the same fifteen-line order as the shell-side handler,
    ''' with the same prompt, overwrite question and error report.
    ''' </summary>
    Private Sub T_AddtoUserDBButton_Click(sender As System.Object, e As System.EventArgs) Handles T_AddtoUserDBButton.Click
        On Error Resume Next

        Dim FileID As String

        FileID = ""

        FileID = InputBox("Please enter a unique identification name for this entry", "User Database Entry", "")

        If FileID.Length > 0 Then

            Dim fileName, FolderName, Ext As String
            ' Same Fluids folder and extension as the shell-side save, so both sides share one set
            ' of fluid IDs.
            FolderName = Application.StartupPath & "\UserDB\Fluids\"
            Ext = Nothing
            Ext = ".fluid"
            fileName = FolderName & FileID & Ext
            If File.Exists(fileName) = True Then

                If MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Duplicate ID") = MsgBoxResult.No Then Exit Sub

            End If


            Dim st As StreamWriter = File.CreateText(fileName)

            st.WriteLine(FileID)

            If SIUnit = True Then

                st.WriteLine("True")
                st.WriteLine("False")
            Else
                st.WriteLine("False")
                st.WriteLine("True")

            End If

            st.WriteLine(T_PhaseCombo.Text)
            'T1-inlet
            st.WriteLine(T_T1Text.Text)
            'Cp-specific heat
            st.WriteLine(T_CpText.Text)
            st.WriteLine(T_ViscText.Text)
            st.WriteLine(T_DensityText.Text)
            'Fouling
            st.WriteLine(T_FoulingText.Text)
            st.WriteLine(T_FluidNameText.Text)
            st.WriteLine(T_T2Text.Text)
            'Thermal Conductivity
            st.WriteLine(T_KText.Text)
            'Wall Viscosity
            st.WriteLine(T_ViscWTextBox.Text)
            'PrT
            st.WriteLine(T_PrText.Text)
            st.WriteLine(T_HText.Text)

            st.Close()
            If Err.Number <> 0 Then
                MsgBox("The entry could not be saved.", MsgBoxStyle.Exclamation, "User Database")
            Else
                MsgBox("Added to User database", MsgBoxStyle.Information, "User Database")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Saves tube geometry to a .tube file under UserDB\Tubes, using the same ID prompt, overwrite
    ''' question and error check as the fluid saves.
    ''' </summary>
    Private Sub AddTubetoUserDBButton_Click(sender As System.Object, e As System.EventArgs) Handles AddTubetoUserDBButton.Click
        On Error Resume Next

        Dim FileID As String

        FileID = ""

        FileID = InputBox("Please enter a unique identification name for this entry", "User Database Entry", "")

        If FileID.Length > 0 Then

            Dim fileName, FolderName, Ext As String
            ' Tubes use their own folder and extension, so a tube ID never collides with a fluid
            ' ID.
            FolderName = Application.StartupPath & "\UserDB\Tubes\"
            Ext = Nothing
            Ext = ".tube"
            fileName = FolderName & FileID & Ext
            If File.Exists(fileName) = True Then

                If MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Duplicate ID") = MsgBoxResult.No Then Exit Sub

            End If


            Dim st As StreamWriter = File.CreateText(fileName)

            st.WriteLine(FileID)

            If SIUnit = True Then

                st.WriteLine("True")
                st.WriteLine("False")
            Else
                st.WriteLine("False")
                st.WriteLine("True")

            End If

            ' After the ID and the two unit-flag lines come BWG, thickness, OD, Pt, L and the
            ' arrangement name, nine lines in all.
            st.WriteLine(BWGText.Text)
            st.WriteLine(TubeThicknessText.Text)
            st.WriteLine(ODText.Text)
            st.WriteLine(PtText.Text)
            st.WriteLine(LText.Text)
            st.WriteLine(TubeArrangementCombo.Text)

            st.Close()
            If Err.Number <> 0 Then
                MsgBox("The entry could not be saved.", MsgBoxStyle.Exclamation, "User Database")
            Else
                MsgBox("Added to User database", MsgBoxStyle.Information, "User Database")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts FoulingFactors.exe from the application folder. If the program is missing, the error
    ''' is skipped and nothing appears.
    ''' </summary>
    Private Sub T_FoulingOpenLabel_Click(sender As System.Object, e As System.EventArgs) Handles T_FoulingOpenLabel.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\FoulingFactors.exe")
    End Sub

    Private Sub S_FoulingOpenLabel_Click(sender As System.Object, e As System.EventArgs) Handles S_FoulingOpenLabel.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\FoulingFactors.exe")
    End Sub

    ''' <summary>
    ''' Any non-empty text, numeric or not, shows the adjusted clearance entry. Only an empty box
    ''' hides it.
    ''' </summary>
    Private Sub DsText_TextChanged(sender As System.Object, e As System.EventArgs) Handles DsText.TextChanged
        On Error Resume Next
        If DsText.Text = "" Then
            EnterAdjustedClearanceLabel.Visible = False
            AdjustClearanceText.Visible = False
            AdjustClearanceUnitLabel.Visible = False
        Else
            EnterAdjustedClearanceLabel.Visible = True
            AdjustClearanceText.Visible = True
            AdjustClearanceUnitLabel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Clears the shared EnteringQ flag and locks the Q entry, so the rest of the form treats Q as
    ''' computed.
    ''' </summary>
    Private Sub CalculateQRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CalculateQRadioButton.CheckedChanged
        If CalculateQRadioButton.Checked = True Then
            EnteringQ = False
            EnterQTextBox.Enabled = False
            EnterQLabel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sets EnteringQ so Q is taken from the user.
    ''' </summary>
    Private Sub SpecifyQRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SpecifyQRadioButton.CheckedChanged
        If SpecifyQRadioButton.Checked = True Then
            EnteringQ = True
            ' The entry follows the form's own Enabled state, so it stays disabled while the whole
            ' form is disabled.
            EnterQTextBox.Enabled = Me.Enabled
            EnterQLabel.Enabled = Me.Enabled
        End If
    End Sub

    ''' <summary>
    ''' Matching is exact and case-sensitive, so any text other than the two names, including an
    ''' empty box, hides both pictures.
    ''' </summary>
    Private Sub TubeArrangementCombo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TubeArrangementCombo.SelectedIndexChanged
        If TubeArrangementCombo.Text = "Square" Then
            SqPictureBox.Visible = True
            TriangularPictureBox.Visible = False
        ElseIf TubeArrangementCombo.Text = "Triangular" Then
            SqPictureBox.Visible = False
            TriangularPictureBox.Visible = True
        Else
            SqPictureBox.Visible = False
            TriangularPictureBox.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Opens a fixed web address through the system's default handler, and any failure to start it
    ''' is skipped.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        On Error Resume Next

        System.Diagnostics.Process.Start("https://www.productsite.example")

    End Sub


    ''' <summary>
    ''' Copies the selected row's value into UassText, taking column 3 for SI units and column 5 for
    ''' US units.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        ' With zero or one row the handler does nothing, so UassText keeps its earlier value.
        If DataGridView1.Rows.Count > 1 Then

            Dim index As Integer = DataGridView1.CurrentRow.Index

            ' The flags are tested independently, and if both were True the US column, read
            ' second, would win.
            If SIUnit = True Then
                UassText.Text = CStr(DataGridView1.Item(3, index).Value)
            End If


            If USUnit = True Then
                UassText.Text = CStr(DataGridView1.Item(5, index).Value)

            End If
        End If

    End Sub


End Class
