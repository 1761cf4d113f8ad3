' Drives the option controls and step buttons of a multi-step design form. Each step button calls
' RedirectToAns with the text of StartupForm.ExamplesComboBox and a step number from 1 to 10, then
' raises the progress value Xp. The next button refuses to run until Xp has reached that level, so
' the steps must be clicked in order. Checkbox and radio handlers enable, disable or reset their
' inputs. Three check functions compare calculated labels with limits and colour a warning label
' red or green. Most handlers use On Error Resume Next, so a text that fails to convert leaves its
' variable at 0 and execution carries on.
Imports System.Drawing.Color
Imports System.ComponentModel
Imports System.Console
Imports System.Object
Imports System.Math
Partial Public Class Design1Steps
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes Cp times viscosity over thermal conductivity, the Prandtl number, and locks the box
    ''' while the estimate is shown. For example, Cp 4180, viscosity 0.001 and conductivity 0.6 give
    ''' 6.96666…, shown as 6.967. A blank or non-numeric input fails its conversion, stays 0 under
    ''' Resume Next, and is then caught by the zero checks below.
    ''' </summary>
    Private Sub Check12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_PrCalcCheck.CheckedChanged
        On Error Resume Next
        Dim Pr As Double
        Dim Cp As Double = CType(T_CpText.Text, Double)
        Dim Visc As Decimal = CType(T_ViscText.Text, Decimal)
        Dim Kt As Double = CType(T_KText.Text, Double)
        If T_PrCalcCheck.Checked = True Then
            ' Unchecking the box here raises this same event again, so the nested call runs the
            ' unchecked branch, which re-enables and zeroes the Pr box, before Exit Sub returns.
            If Cp = 0.0 Then MsgBox("Please enter Specific Heat capacity before estimation", 16) : T_PrCalcCheck.Checked = False : Exit Sub
            If Visc = 0.0 Then MsgBox("Please enter viscosity before estimation", 16) : T_PrCalcCheck.Checked = False : Exit Sub
            If Kt = 0.0 Then MsgBox("Please enter thermal conductivity before estimation", 16) : T_PrCalcCheck.Checked = False : Exit Sub
            Dim Temp1 As Double = (Cp * Convert.ToDouble(Visc) / (Kt))
            ' FormatNumber rounds to three decimals, and the result is converted back to Double so
            ' the text box shows the rounded figure.
            Pr = CType(FormatNumber(Temp1, 3), Double)
            T_PrText.Text = Pr
            T_PrText.Enabled = False
        End If
        ' Unchecking hands the Pr box back to the user and clears it to 0 rather than leaving the
        ' last estimate.
        If T_PrCalcCheck.Checked = False Then
            T_PrText.Enabled = True
            Pr = 0.0
            T_PrText.Text = Pr
        End If
    End Sub

    ''' <summary>
    ''' Enabling the enthalpy input while the shell phase is Liquid writes a warning at the top of
    ''' the main form's log list; the input is still enabled.
    ''' </summary>
    Private Sub Check7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles S_HCheck.CheckedChanged
        On Error Resume Next
        If S_HCheck.Checked = True Then
            S_HText.Enabled = True
            If S_PhaseCombo.Text = "Liquid" Then
                SoftwareMainForm.LogListBox.Items.Insert(0, "Warning (Shell side): only use the specific enthalpy if you have Steam, if you do please change the phase to Gas")
            End If
        Else
            S_HText.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Amended duty is the duty label scaled by the entered percentage: Q 1000 with 10 entered
    ''' gives 1000 × 1.10 = 1100. When unchecked, Q_oldDuty keeps its default 0, so the hidden label
    ''' is set to 0.000.
    ''' </summary>
    Private Sub Check9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmendQCheck.CheckedChanged
        On Error Resume Next
        Dim EnterValue As Double = CType(AmendQText.Text, Double)
        Dim Q_Duty1 As Double = CType(QLabel.Text, Double)
        Dim Q_oldDuty As Double
        If AmendQCheck.Checked = True Then
            Q_oldDuty = Q_Duty1 * (EnterValue / 100 + 1)
            QAmendedUnitLabel.Text = QUnitLabel.Text
            QAmendedLabel.Visible = True
            QAmendedUnitLabel.Visible = True
            AmendQText.Enabled = True
        Else
            QAmendedLabel.Visible = False
            QAmendedUnitLabel.Visible = False
            AmendQText.Enabled = False
        End If
        ' Writes the plain number without a prefix, while the text-change handler below writes "Q
        ' =  " before it.
        QAmendedLabel.Text = FormatNumber(Q_oldDuty, 3)
    End Sub

    ''' <summary>
    ''' Repeats the amended-duty calculation on every keystroke, so the label follows the typed
    ''' percentage. Text that does not parse leaves EnterValue at 0, so the amended duty equals the
    ''' original.
    ''' </summary>
    Private Sub Text38_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmendQText.TextChanged
        On Error Resume Next
        Dim EnterValue As Double = CType(AmendQText.Text, Double)
        Dim Q_Duty2 As Double = CType(QLabel.Text, Double)
        Dim Q_oldDuty As Double
        If AmendQCheck.Checked = True Then
            Q_oldDuty = Q_Duty2 * (EnterValue / 100 + 1)
            QAmendedUnitLabel.Text = QUnitLabel.Text
            QAmendedLabel.Visible = True
            QAmendedUnitLabel.Visible = True
            AmendQText.Enabled = True
        Else
            QAmendedLabel.Visible = False
            QAmendedUnitLabel.Visible = False
            AmendQText.Enabled = False
        End If
        QAmendedLabel.Text = "Q =  " & FormatNumber(Q_oldDuty, 3)
    End Sub

    ''' <summary>
    ''' The first step has no Xp gate. After it, Xp is 21.
    ''' </summary>
    Private Sub Command3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcButton3.Click
        Try
            ' If RedirectToAns throws, the Catch shows the error and Xp is not advanced.
            RedirectToAns(StartupForm.ExamplesComboBox.Text, 1)
            Xp.Value = 21
        Catch myErrorHandler As Exception
            MsgBox("An error has occurred " & Err.Description, 16, "Error")
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Opens the pipe size form with the option matching the unit system. If both unit flags were
    ''' true, Option1 would end up checked because it is set last. If neither is true, nothing
    ''' opens.
    ''' </summary>
    Private Sub Label184_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SPSLabel.Click 'open Standard Pipesizes form

        On Error Resume Next

        If SIUnit = True Then
            pipesize.Option2.Checked = True
            pipesize.Visible = True
            pipesize.Show()
        End If

        If USUnit = True Then
            pipesize.Option1.Checked = True
            pipesize.Visible = True
            pipesize.Show()
        End If
    End Sub


    ''' <summary>
    ''' Any change of this radio button, on or off, resets the estimated factor display to "-".
    ''' </summary>
    Private Sub Option4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstTempCorrectionFactorRadiobuton.CheckedChanged

        Try
            Me.EstimateFLabel.Text = "-"
        Catch ex As System.Exception
            MsgBox("An error has occurred " & ex.Message, 16, "Error")
        End Try
    End Sub


    ''' <summary>
    ''' Leaving the manual-entry option disables the factor box and resets it to "0".
    ''' </summary>
    Private Sub Option3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnterTempCorrectionFactorRadiobutton.CheckedChanged
        On Error Resume Next
        If EnterTempCorrectionFactorRadiobutton.Checked = True Then
            EnterTempCorrectionFactorTextbox.Enabled = True
        Else
            EnterTempCorrectionFactorTextbox.Enabled = False
            EnterTempCorrectionFactorTextbox.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Under Resume Next, Xp is set to 29 even if RedirectToAns fails, unlike the Try-based step
    ''' buttons.
    ''' </summary>
    Private Sub Command6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculateButton2.Click

        On Error Resume Next

        RedirectToAns(StartupForm.ExamplesComboBox.Text, 2)
        Xp.Value = 29

        Exit Sub
    End Sub

    ''' <summary>
    ''' Unchecking hides the tube-count input, resets it to "0" and also hides the recalculate
    ''' label.
    ''' </summary>
    Private Sub Check10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdjustNumberofTubeCheckbox.CheckedChanged
        On Error Resume Next

        If AdjustNumberofTubeCheckbox.Checked = True Then
            NumberofTubesTextbox.Visible = True
            TubesLabel.Visible = True
        Else
            NumberofTubesTextbox.Visible = False
            NumberofTubesTextbox.Text = "0"
            TubesLabel.Visible = False
            ReCalculateLabel.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The gate is below the 29 set by the step 2 button, so step 3 runs once step 2 has. It then
    ''' sets Xp to 36, which satisfies the next gate of 35.
    ''' </summary>
    Private Sub Command8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Calc3Command.Click
        Try
            If Xp.Value < 28 Then MsgBox("Please click on 'Calculate' button on Step 4 before moving on to Step 5", 16, "Error") : Exit Sub
            RedirectToAns(StartupForm.ExamplesComboBox.Text, 3)
            Xp.Value = 36

        Catch myerrorhandler As Exception
            MsgBox("An error has occurred " & Err.Description, 16, "Error")
        End Try
        Exit Sub

    End Sub

    ''' <summary>
    ''' Compares the calculated tube-side velocity label with the user's limit. Equal values count
    ''' as within settings because the test is strictly greater. There is no local error handler, so
    ''' a non-numeric label or setting throws to the caller. The function's return value is always
    ''' Nothing.
    ''' </summary>
    Private Function CheckTubeSideVelocity()
        CheckTubeSideVelocity = Nothing
        Dim TubeVelSetting As Double = CType(T_VelSettingTextBox.Text, Double)
        Dim TubeSideCalcVelocity As Double = CType(TubeSideVelocityLabel.Text, Double)
        T_VelWarningLabel.Text = ""

        If USUnit = True Then TubeSideCalcVelocity = TubeSideCalcVelocity

        If TubeSideCalcVelocity > TubeVelSetting Then
            T_VelWarningLabel.Text = "Velocity settings have been exceeded"
            T_VelWarningLabel.ForeColor = Red
        Else
            T_VelWarningLabel.Text = "Velocity is within the settings value"
            T_VelWarningLabel.ForeColor = Green
        End If
    End Function

    ''' <summary>
    ''' Step 4 requires Xp of at least 35 and leaves it at 44.
    ''' </summary>
    Private Sub Command12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Calc4Command.Click
        Try
            If Xp.Value < 35 Then MsgBox("Please click on 'Calculate' button on Step 5 before moving on to Step 6", 16, "Error") : Exit Sub
            RedirectToAns(StartupForm.ExamplesComboBox.Text, 4)
            Xp.Value = 44

        Catch myerrorhandler As Exception
            MsgBox("An error has occurred " & Err.Description, 16, "Error")
        End Try

        Exit Sub

    End Sub


    ''' <summary>
    ''' Step 5 requires Xp of at least 43 and leaves it at 51.
    ''' </summary>
    Private Sub Command13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Calc5Command.Click
        Try
            If Xp.Value < 43 Then MsgBox("Please click on 'Calculate' button on Step 6 before moving on to Step 7", 16, "Error") : Exit Sub
            RedirectToAns(StartupForm.ExamplesComboBox.Text, 5)
            Xp.Value = 51

        Catch myerrorhandler As Exception
            MsgBox("An error has occurred: " & myerrorhandler.Message, 16, "Error")
        End Try
        Exit Sub

    End Sub

    ''' <summary>
    ''' Unchecking disables the baffle spacing input and its unit label and empties the box.
    ''' </summary>
    Private Sub Check14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChecktoChangeCheckbox.CheckedChanged
        On Error Resume Next
        If ChecktoChangeCheckbox.Checked = True Then
            BaffleSpacingTextbox.Enabled = True
            BaffelSpacingTexboxtUntiLabel.Enabled = True
        Else
            BaffleSpacingTextbox.Enabled = False
            BaffelSpacingTexboxtUntiLabel.Enabled = False
            BaffleSpacingTextbox.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Entering a numeric tube-side coefficient directly forces Xp to 51, which satisfies the gate
    ''' below without running step 7. The And evaluates IsNumeric even when the radio button is off.
    ''' </summary>
    Private Sub Done12Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc6Command.Click
        If T_EnterRadioButton.Checked = True And IsNumeric((T_EnterHiTextBox.Text)) Then Xp.Value = 51
        If Xp.Value < 51 Then MsgBox("Please click on 'Calculate' button on Step 7 before moving on to Step 8", 16, "Error") : Exit Sub
        ' This call sits before the Try, so an exception from it is not caught by this handler,
        ' and Xp then stays unchanged.
        RedirectToAns(StartupForm.ExamplesComboBox.Text, 6)
        Try
            Xp.Value = 60
        Catch myErrorhandler As Exception
            MsgBox("An error has occurred " & myErrorhandler.Message, 16, "Error")
        End Try
        Exit Sub

    End Sub

    ''' <summary>
    ''' Step 7 requires Xp of at least 60 and leaves it at 68.
    ''' </summary>
    Private Sub Done13Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc7Command.Click
        Try
            If Xp.Value < 60 Then MsgBox("Please click on 'Calculate' button on Step 8 before moving on to Step 9", 16, "Error") : Exit Sub
            RedirectToAns(StartupForm.ExamplesComboBox.Text, 7)
            Xp.Value = 68
        Catch myerrorhandler As Exception
            MsgBox("An error has occurred " & myerrorhandler.Message, 16, "Error")
        End Try
        Exit Sub

    End Sub


    ''' <summary>
    ''' Works like the tube-side check but for the shell side, using the shell velocity setting and
    ''' the shell warning label.
    ''' </summary>
    Private Function CheckShellSideVelocity()
        CheckShellSideVelocity = Nothing
        Dim ShellVelSetting As Double = CType(S_VelSettingTextBox.Text, Double)
        Dim ShellSideCalcVelocity As Double = CType(S_SideVelocityLabel.Text, Double)
        S_VelWarningLabel.Text = ""
        If USUnit = True Then ShellSideCalcVelocity = ShellSideCalcVelocity
        If ShellSideCalcVelocity > ShellVelSetting Then
            S_VelWarningLabel.Text = "Velocity settings have been exceeded"
            S_VelWarningLabel.ForeColor = Red
        Else
            S_VelWarningLabel.Text = "Velocity is within the settings value"
            S_VelWarningLabel.ForeColor = Green
        End If
    End Function

    ''' <summary>
    ''' Step 8 requires Xp of at least 68 and leaves it at 75.
    ''' </summary>
    Private Sub Done17Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc8Command.Click
        Try
            If Xp.Value < 68 Then MsgBox("Please click on 'Calculate' button on Step 9 before moving on to Step 10", 16, "Error") : Exit Sub

            RedirectToAns(StartupForm.ExamplesComboBox.Text, 8)
            Xp.Value = 75
        Catch myerrorhandler As Exception
            MsgBox("An error has occurred " & myerrorhandler.Message, 16, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' As on the tube side, a numeric directly entered shell-side coefficient forces Xp to 75 so
    ''' the step can run without its calculation.
    ''' </summary>
    Private Sub Done18Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc9Command.Click
        If S_EnterHoRadioButton.Checked = True And IsNumeric(S_EnterHoTextBox.Text) Then Xp.Value = 75
        If Xp.Value < 75 Then MsgBox("Please click on 'Calculate' button on Step 10 before moving on to Step 11", 16, "Error") : Exit Sub
        Try
            RedirectToAns(StartupForm.ExamplesComboBox.Text, 9)
            Xp.Value = 85
            ' With cases turned on, the add-case form is brought forward with its name box and
            ' button enabled and its message label hidden.
            If CasesOn = True Then
                AddCaseButtonForm.Visible = True
                AddCaseButtonForm.BringToFront()
                AddCaseButtonForm.MSGLabel.Visible = False
                AddCaseButtonForm.Label1.Enabled = True
                AddCaseButtonForm.CaseNameTextBox.Enabled = True
                AddCaseButtonForm.AddCaseButton.Enabled = True
            End If
        Catch myerrorhandler As Exception
            MsgBox("An error has occurred " & myerrorhandler.Message, 16, "Error")
        End Try
    End Sub

    Private Sub Command16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command16.Click
        On Error Resume Next
        ' Style 64 + 4096 is the information icon combined with a system-modal box.
        MsgBox("This feature is not enabled in this demo version", 64 + 4096, "Demo limitation")
    End Sub

    ''' <summary>
    ''' Step 10 requires Xp of at least 85 and sets it to 90, the last level set in this file.
    ''' </summary>
    Private Sub Done19Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc10Command.Click
        If Xp.Value < 85 Then MsgBox("Please click on 'Calculate' button on Step 11 before moving on to Step 12", 16, "Error") : Exit Sub

        Try
            RedirectToAns(StartupForm.ExamplesComboBox.Text, 10)
            Xp.Value = 90

        Catch myerrorhandler As Exception
            MsgBox("An error has occurred " & myerrorhandler.Message, 16, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Checks the tube and shell sides independently, so one side can show red while the other
    ''' shows green. A total equal to the maximum counts as within limits. A non-numeric label
    ''' throws to the caller.
    ''' </summary>
    Private Function CheckPressureDropLimitations()
        CheckPressureDropLimitations = Nothing
        Dim TubeMaxPD As Double = CType(T_MaxPressureDropLabel.Text, Double)
        Dim ShellMaxPD As Double = CType(S_MaxPressureDropLabel.Text, Double)
        Dim TubeTPD As Double = CType(T_TotalPRessureDropLabel.Text, Double)
        Dim ShellTPD As Double = CType(S_TotalPressureDropLabel.Text, Double)
        T_PDWarningLabel.Text = ""
        S_PDWarningLabel.Text = ""

        If TubeTPD > TubeMaxPD Then
            T_PDWarningLabel.Text = "Maximum Pressure drop has been exceeded"
            T_PDWarningLabel.ForeColor = Red
        Else
            T_PDWarningLabel.Text = "Pressure drop is within limits"
            T_PDWarningLabel.ForeColor = Green
        End If

        If ShellTPD > ShellMaxPD Then
            S_PDWarningLabel.Text = "Maximum Pressure drop has been exceeded"
            S_PDWarningLabel.ForeColor = Red
        Else
            S_PDWarningLabel.Text = "Pressure drop is within limits"
            S_PDWarningLabel.ForeColor = Green
        End If
    End Function

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        On Error Resume Next
        MsgBox("This feature is not enabled in this demo version", 64 + 4096, "Demo limitation")
    End Sub


    ''' <summary>
    ''' Launches the pumping power program from the application's startup folder. If it cannot
    ''' start, Resume Next swallows the error silently.
    ''' </summary>
    Private Sub Command18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command18.Click
        On Error Resume Next
        Process.Start(Application.StartupPath & "\PumpingPowerCalc.exe")

    End Sub

    ''' <summary>
    ''' Shows the export form, or brings it to the front if it is already visible. Any exception is
    ''' caught and ignored.
    ''' </summary>
    Private Sub exportdatasheetbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exportdatasheetbtn.Click
        Try
            If exportdatasheet.Visible = True Then
                exportdatasheet.BringToFront()
            Else
                exportdatasheet.Visible = True
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        exportxls.Visible = True

    End Sub

    ''' <summary>
    ''' Ignoring shell wall viscosity disables its input and clears it. Unchecking re-enables the
    ''' box but leaves it empty.
    ''' </summary>
    Private Sub S_IgnoreViscWCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_IgnoreViscWCheckBox.CheckedChanged
        On Error Resume Next
        If S_IgnoreViscWCheckBox.Checked = True Then
            S_ViscWTextBox.Enabled = False
            S_ViscWTextBox.Clear()
        Else
            S_ViscWTextBox.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same behaviour for the tube-side wall viscosity input.
    ''' </summary>
    Private Sub T_IgnoreViscWCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_IgnoreViscWCheckBox.CheckedChanged

        On Error Resume Next
        If T_IgnoreViscWCheckBox.Checked = True Then
            T_ViscWTextBox.Enabled = False
            T_ViscWTextBox.Clear()
        Else
            T_ViscWTextBox.Enabled = True
        End If
    End Sub

End Class
