' Loads the stored answers for one worked heat-exchanger design example onto the Design1Steps
' form, one calculation step per call. The caller passes the step number in CalAction, and each If
' block from 1 to 11 writes that step's results into labels, textboxes, checkboxes, radio buttons
' and combos. Values outside 1 to 11 leave the form untouched, and because CalAction is a single
' integer only one block runs per call. Most results are fixed numbers. The assumed coefficient
' and the two pressure-drop limits are copied from textboxes the user filled in, so those fields
' need values before steps 9 and 10 are shown.
Partial Module mdem
    Function DesignExample3_Ans(ByVal CalAction As Integer)

        ' ########################
        ' FORM design1no no 3

        If CalAction = 1 Then
            ' Flow Rates and BASIC DESIGN PARAMETERS

            Design1Steps.QLabel.Text = FormatNumber(1462.864, 3)
            ' Ticking the amend box goes with the amended flow on the next line, which is the base
            ' flow raised by 10 percent: 1462.864 × 1.1 = 1609.150.
            Design1Steps.AmendQCheck.Checked = True
            Design1Steps.QAmendedLabel.Text = FormatNumber(1609.15, 3)
            Design1Steps.TwLabel.Text = FormatNumber(24.833, 3)


            ' NOTE how temperature and temperature drop are linked
            Design1Steps.TempGroupBox.Visible = True
            ' These labels are made visible so the unknown temperature written just below can be
            ' seen.
            Design1Steps.TubeSideUnknownTempLabel.Visible = True
            Design1Steps.T_UnknownTempLabel.Visible = True
            Design1Steps.T_UnknownTempUnitLabel.Visible = True


            Design1Steps.T_UnknownTempLabel.Text = FormatNumber(22.332, 3)
            Design1Steps.T_UnknownTempUnitLabel.Text = "'C"

            Design1Steps.T_CalcT2Check.Checked = False

            Design1Steps.T_T2Text.Text = Design1Steps.T_UnknownTempLabel.Text

        End If

        If CalAction = 2 Then
            Design1Steps.IDText.Text = FormatNumber(15.698, 3)
            Design1Steps.CLLabel.Text = FormatNumber(6.4, 3)

            Design1Steps.CounterCurrentFlowRadiobutton.Checked = True
            Design1Steps.LMTDLabel.Text = FormatNumber(7.079, 3)

            Design1Steps.RLabel.Text = FormatNumber(3.002, 3)
            Design1Steps.SLabel.Text = FormatNumber(0.194, 3)

            Design1Steps.EnterTempCorrectionFactorRadiobutton.Checked = True
            Design1Steps.EstimateFLabel.Text = "-"
            ' A number assigned to Text is converted to a string, so this shows as 0.97 in the
            ' current culture's decimal format.
            Design1Steps.EnterTempCorrectionFactorTextbox.Text = 0.97
            ' This is the LMTD times the correction factor: 7.079 × 0.97 = 6.8666, shown as 6.867.
            Design1Steps.TrueTempDifferenceLabel.Text = FormatNumber(6.867, 3)

            Design1Steps.ExchangerTypeCombo.Text = "Fixed-tube plate"
            Design1Steps.TubeArrangementCombo.Text = "Square"
        End If

        If CalAction = 3 Then
            Design1Steps.HeatTransferAreaLabel.Text = FormatNumber(209.125, 3)

            ' The flow-rate result labels are blanked so no earlier text remains visible in this
            ' step.
            Design1Steps.T_CalculatedFlowRateLabel.Text = ""
            Design1Steps.T_CalcFlowRateabel.Text = ""
            Design1Steps.T_FlowRateUnitLabel.Text = ""

            Design1Steps.AreaofOneTubeLabel.Text = FormatNumber(0.328, 3)
            Design1Steps.NumberofTubesLabel.Text = FormatNumber(620.677, 3)
            Design1Steps.AdjustNumberofTubeCheckbox.Checked = True

            ' The tube count is overridden to 637, and the per-pass label shows the same 637.
            Design1Steps.NumberofTubesTextbox.Text = 637
            Design1Steps.NumberofTubeperPassLabel.Text = FormatNumber(637, 3)

            ' The "Scientific" format gives two decimals with an exponent, so 0.000194 displays as
            ' 1.94E-04.
            Design1Steps.TubeCrossSectAreaLabel.Text = Format(0.000194, "Scientific")
            Design1Steps.AreaperPassLabel.Text = Format(0.123, "Scientific")


            Design1Steps.TubeSideVolFlowLabel.Text = Format(0.15, "Scientific")


            ' This is the volumetric flow over the area per pass: 0.15 / 0.123 = 1.2195, shown as
            ' 1.220.
            Design1Steps.TubeSideVelocityLabel.Text = FormatNumber(1.22, 3)
            Design1Steps.T_VelWarningLabel.Text = "Velocity is within the settings value"
            Design1Steps.T_VelWarningLabel.ForeColor = Color.Green


        End If

        If CalAction = 4 Then
            Design1Steps.UdInitialLabel.Text = FormatNumber(1120.53, 4)

            Design1Steps.EstimateDsCheck.Checked = False
            Design1Steps.DsText.Text = FormatNumber(787.4, 3)


            Design1Steps.DbCalcLabel.Text = FormatNumber(772.291, 3)
            ' The clearance is the shell diameter minus the bundle diameter: 787.4 − 772.291 =
            ' 15.109.
            Design1Steps.ClearanceText.Text = FormatNumber(15.109, 3)

            Design1Steps.AdjustClearanceText.Text = ""

            Design1Steps.T_ReynoldsNumberLabel.Text = Format(19100.0, "Scientific")
            Design1Steps.T_PrNumberLabel.Text = FormatNumber(7.007, 3)
            Design1Steps.LDiLabel.Text = Format(350.0, "Scientific")

        End If

        If CalAction = 5 Then
            Design1Steps.TubeCorrelationsListBox.Text = "Nu = Enter Your Own Calculated Value"
            Design1Steps.T_NuTextBox.Text = FormatNumber(131.254, 3)


            Design1Steps.T_RePrLabel.Text = "Re = 1.91E+04 " & vbNewLine & "Pr = 7.007"

            Design1Steps.T_EnterRadioButton.Checked = True
            ' The entered-coefficient radio button is selected and the coefficient 5000 is typed
            ' in directly.
            Design1Steps.T_EnterHiTextBox.Text = 5000

        End If

        If CalAction = 6 Then
            ' The baffle cut is 25 percent of the shell diameter: 0.25 × 787.4 = 196.85.
            Design1Steps.CalculatedCutLabel.Text = FormatNumber(196.85, 3)

            Design1Steps.BuffleCutandTypeUnitLabel.Text = "mm"
            ' The calculated spacing is 20 percent of the shell diameter (0.2 × 787.4 = 157.48),
            ' and the next two lines override it with 500.
            Design1Steps.CalcBaffleSpacingLabel.Text = FormatNumber(157.48, 3)

            Design1Steps.ChecktoChangeCheckbox.Checked = True
            Design1Steps.BaffleSpacingTextbox.Text = 500

            Design1Steps.MaxBaffleSpacingLabel.Text = FormatNumber(2066.849, 3)
            Design1Steps.NumberofBafflesLabel.Text = 10
            Design1Steps.BaffletoShellClearanceRadioButton.Checked = True
            Design1Steps.BaffletoShellClearanceLabel.Text = FormatNumber(4.73, 2)

            ' The baffle diameter is the shell diameter less the clearance above: 787.4 − 4.73 =
            ' 782.67.
            Design1Steps.BaffleDiameterLabel.Text = FormatNumber(782.67, 3)


            Design1Steps.TypeCombobox.Text = "Segmental"

        End If

        If CalAction = 7 Then
            'AreaforCrossFlowLabel
            Design1Steps.AreaforCrossFlowLabel.Text = Format(0.0992, "Scientific")

            Design1Steps.DeLabel.Text = FormatNumber(24.182, 3)


            Design1Steps.S_SideVolFlowLabel.Text = Format(0.0502, "Scientific")

            ' The shell-side velocity is the volumetric flow over the cross-flow area: 0.0502 /
            ' 0.0992 = 0.506.
            Design1Steps.S_SideVelocityLabel.Text = FormatNumber(0.506, 3)
            Design1Steps.S_VelWarningLabel.Text = "Velocity is within the settings value"
            Design1Steps.S_VelWarningLabel.ForeColor = Color.Green

            Design1Steps.MassVelocityLabel.Text = FormatNumber(504.032, 3)
            Design1Steps.S_ReLabel.Text = Format(15000.0, "Scientific")

            Design1Steps.SPrLabel.Text = FormatNumber(5.565, 3)

        End If

        If CalAction = 8 Then
            Design1Steps.ShellSideCorrelationListBox.Text = "Nu = Enter Your Own Calculated Value"
            Design1Steps.S_NuTextBox.Text = FormatNumber(197.565, 3)


            Design1Steps.S_RePrLabel.Text = "Re = 1.50E+04 " & vbNewLine & "Pr = 5.565"

            Design1Steps.S_EnterHoRadioButton.Checked = True
            Design1Steps.S_EnterHoTextBox.Text = 5000

        End If

        If CalAction = 9 Then


            Design1Steps.UoCalcLabel.Text = FormatNumber(1260.856, 3)
            Design1Steps.CleanUoCalcLabel.Text = FormatNumber(2500, 3)

            ' The assumed coefficient is whatever the user typed in UassText, not a stored answer.
            Design1Steps.AssumedUoassLabel.Text = Design1Steps.UassText.Text
            Design1Steps.RequiredUreqLabel.Text = FormatNumber(1120.531, 3)

            ' The over-design is the calculated coefficient over the required one, minus one:
            ' 1260.856 / 1120.531 − 1 = 0.12523, or 12.523%.
            Design1Steps.OverDesignLabel.Text = FormatNumber(12.523, 3) & "%"
            ' The over-surface uses the clean coefficient instead: 2500 / 1120.531 − 1 = 1.23109,
            ' or 123.109%.
            Design1Steps.OverSurfaceLabel.Text = FormatNumber(123.109, 3) & "%"


            Design1Steps.EffectivenessLabel.Text = Format(0.664, "Scientific")

            Design1Steps.NumberifTransferUnitsLabel.Text = FormatNumber(1.262, 3)
            Design1Steps.ThermalCapacityRatioLabel.Text = Format(0.334, "Scientific")

            ' Six decimals are used so that 0.000393 is not shown as 0.000.
            Design1Steps.RdLabel.Text = FormatNumber(0.000393, 6)
            Design1Steps.CFLabel.Text = FormatNumber(0.504, 3)


            ' The percentage and verdicts in this message are literal text and do not follow the
            ' labels set above.
            Design1Steps.MessageLabel.Text = "Calculated overall coefficient is 9.640% - within Assumed Value" & vbNewLine &
       "Overall Design Coefficient (Calculated) >= Overall Design Coefficient (Required)" & vbNewLine &
       "Thermally acceptable" & vbNewLine & vbNewLine & "Over Design is below 15%"

            Design1Steps.MessageLabel.ForeColor = Color.Green


        End If 'Step 8 end

        If CalAction = 10 Then
            'Step 9 Pressure drops Start

            Design1Steps.T_PDWarningLabel.Text = "Pressure drop is within limits"
            Design1Steps.T_PDWarningLabel.ForeColor = Color.Green


            Design1Steps.T_SidePressureDropLabel.Text = FormatNumber(10600.129, 3)
            Design1Steps.T_InletNPDLabel.Text = FormatNumber(11421.474, 3)
            Design1Steps.T_OUTletNPDLabel.Text = FormatNumber(11421.474, 3)
            ' The total is the tube-side drop plus the inlet and outlet nozzle drops: 10600.129 +
            ' 2 × 11421.474 = 33443.077, which matches the shown 33443.076 to within rounding.
            Design1Steps.T_TotalPRessureDropLabel.Text = FormatNumber(33443.076, 3)
            ' The maximum allowed drops on both sides are copied from the limits the user entered.
            Design1Steps.T_MaxPressureDropLabel.Text = Design1Steps.T_PMaxText.Text

            Design1Steps.S_PDWarningLabel.Text = "Pressure drop is within limits"
            Design1Steps.S_PDWarningLabel.ForeColor = Color.Green
            Design1Steps.S_SidePressureDropLabel.Text = FormatNumber(17535.327, 3)
            Design1Steps.S_InletNPDLabel.Text = FormatNumber(30521.486, 3)
            Design1Steps.S_OUTletNPDLabel.Text = FormatNumber(10173.829, 3)
            ' This is the sum of the three shell-side parts: 17535.327 + 30521.486 + 10173.829 =
            ' 58230.642.
            Design1Steps.S_TotalPressureDropLabel.Text = FormatNumber(58230.642, 3)
            Design1Steps.S_MaxPressureDropLabel.Text = Design1Steps.S_PMaxText.Text

        End If

        If CalAction = 11 Then
            'Final Step1 Mechanical Design

            Design1Steps.MinThicknessLabel.Text = FormatNumber(6.35, 3)
            Design1Steps.MinRecommendedShellThicknessLabel.Text = FormatNumber(11.113, 3)

            Design1Steps.ShellThicknessLabel.Text = FormatNumber(66.813, 3)

            Design1Steps.Ds_Label.Text = FormatNumber(787.4, 3)
            Design1Steps.ODsLabel.Text = FormatNumber(854.213, 3)
            Design1Steps.TubeHoleDiameterLabel.Text = FormatNumber(19.379, 3)

            Design1Steps.TieRodDiameterLabel.Text = FormatNumber(12.7, 3)

            ' Integers assigned to Text appear without decimals, unlike the FormatNumber values
            ' around them.
            Design1Steps.MinNoTieRodsLabel.Text = 6
            Design1Steps.S_DesignPressureLabel.Text = 11
            Design1Steps.S_DesignTempLabel.Text = 35
            Design1Steps.S_HeadThicknessLabel.Text = FormatNumber(91.986, 3)
            Design1Steps.S_NozzleThicknessLabel.Text = 10	'this is fixed value based upon dn above
            Design1Steps.S_NozThicknessOutletLabel.Text = 10	'this is fixed value based upon dn outlet above

            Design1Steps.T_DesignPressureLabel.Text = 11
            Design1Steps.T_DesignTempLabel.Text = 25
            Design1Steps.T_SheetThicknessLabel.Text = FormatNumber(17.987, 3)
            Design1Steps.T_ChannelThicknessLabel.Text = FormatNumber(3.235, 3)
            Design1Steps.T_NozzleThicknessLabel.Text = 17
            Design1Steps.T_NozThikcknessOutlet.Text = 17
        End If
    End Function
End Module
