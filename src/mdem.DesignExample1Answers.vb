' Fills the controls of Design1Steps with a fixed set of worked answers for one design example, so
' that results shown by the real calculations can be compared against them. The caller passes a
' stage number in CalAction, from 1 to 11, and the block for that stage writes its labels, text
' boxes, check boxes, radio buttons and colours. Almost every value is a literal. A few are copied
' from inputs already on the form: the shell-side flow text, the assumed coefficient and the two
' maximum pressure drops. The blocks are independent, so any other CalAction value changes
' nothing, and the function returns nothing.
Imports System.Math
Imports System.Data.OleDb


Partial Module mdem


    ' Used to check whether input or results available functions
    ' are working correctly
    Public Function DesignExample1_Ans(ByVal CalAction As Integer)

        'Design Equation results - Q, Tw, Temp Diff (Two-pass), Est Corr Factor, 
        'True Temp Diff

        'Tube-side Calculations
        '-----------------------
        ' EstimateDbCheck
        If CalAction = 1 Then
            ' Stage 1 writes the heat duty. The amended duty 2166.053 is 1969.139 × 1.1, a 10%
            ' increase, so AmendQCheck is ticked to account for the larger figure.
            Design1Steps.QLabel.Text = FormatNumber(1969.139, 3)
            Design1Steps.AmendQCheck.Checked = True
            Design1Steps.QAmendedLabel.Text = FormatNumber(2166.053, 3)
            Design1Steps.TwLabel.Text = FormatNumber(97, 3)
            Design1Steps.TempGroupBox.Visible = False
        End If

        ' Stage 2 writes the temperature-difference results. Counter-current flow and the
        ' estimated-factor radio button are both selected, so the F shown is the estimated 0.8589
        ' rather than the entered value.
        If CalAction = 2 Then
            Design1Steps.IDText.Text = FormatNumber(14.224, 3)
            Design1Steps.CLLabel.Text = FormatNumber(6.35, 3)
            Design1Steps.CounterCurrentFlowRadiobutton.Checked = True
            Design1Steps.LMTDLabel.Text = FormatNumber(86.165, 3)
            Design1Steps.RLabel.Text = FormatNumber(3.684, 3)
            Design1Steps.SLabel.Text = FormatNumber(0.205, 3)
            Design1Steps.EstTempCorrectionFactorRadiobuton.Checked = True
            Design1Steps.EstimateFLabel.Text = FormatNumber(0.8589, 4)
            ' Assigning the integer 1 to Text relies on implicit conversion, which produces the
            ' plain string "1".
            Design1Steps.EnterTempCorrectionFactorTextbox.Text = 1
            Design1Steps.TrueTempDifferenceLabel.Text = FormatNumber(73.58, 3)

            'Selected Settings - ExchangerTypeCombo, TubeArrangementCombo, UBandFCombo, 
            ' AutoCalculateCheckbox; TubeLengthCombo, UOverallTextbox 

            Design1Steps.ExchangerTypeCombo.Text = "Fixed-tube plate"
            Design1Steps.TubeArrangementCombo.Text = "Square"
        End If

        ' Back Button
        If CalAction = 3 Then
            'Heat Transfer Area Label, 
            'S_CalculatedFlowRateLabel, S_CalcFlowRateabel, S_FlowRateUnitLabel
            'CalcShellsideFlowCheck, S_FlowRateText
            'T_CalculatedFlowRateLabel, T_CalcFlowRateabel, T_FlowRateUnitLabel    
            Design1Steps.HeatTransferAreaLabel.Text = FormatNumber(119.695, 3)
            ' Stage 3 shows the shell-side liquid flow of 20500 kg/h as the calculated flow and
            ' clears the three tube-side flow labels, so only the shell side appears as derived.
            Design1Steps.S_CalculatedFlowRateLabel.Text = "Liquid Flow rate"
            Design1Steps.S_CalcFlowRateabel.Text = FormatNumber(20500, 2)
            Design1Steps.S_FlowRateUnitLabel.Text = "kg/h"
            Design1Steps.CalcShellsideFlowCheck.Checked = False
            ' Copies the already formatted string, so the text box receives whatever group
            ' separator and two decimals FormatNumber produced, not the bare number.
            Design1Steps.S_FlowRateText.Text = Design1Steps.S_CalcFlowRateabel.Text
            Design1Steps.T_CalculatedFlowRateLabel.Text = ""
            Design1Steps.T_CalcFlowRateabel.Text = ""
            Design1Steps.T_FlowRateUnitLabel.Text = ""

            'AreaofOneTubeLabel, NumberofTubesLabel
            'AdjustNumberofTubeCheckbox, NumberofTubesTextbox, NumberofTubeperPassLabel
            'TubeCrossSectAreaLabel, AreaperPassLabel, TubeSideVolFlowLabel
            'TubeSideVelocityLabel, T_VelWarningLabel
            Design1Steps.AreaofOneTubeLabel.Text = FormatNumber(0.299, 3)
            ' The computed tube count of 393.508 is overridden with 400 tubes. At 200 tubes per
            ' pass this gives two passes, which matches the two-pass temperature difference.
            Design1Steps.NumberofTubesLabel.Text = FormatNumber(393.508, 3)
            Design1Steps.AdjustNumberofTubeCheckbox.Checked = True
            Design1Steps.NumberofTubesTextbox.Text = 400
            Design1Steps.NumberofTubeperPassLabel.Text = FormatNumber(200, 3)
            ' The "Scientific" format writes a two-decimal mantissa and an exponent, so 0.000159
            ' appears as 1.59E-04.
            Design1Steps.TubeCrossSectAreaLabel.Text = Format(0.000159, "Scientific")
            Design1Steps.AreaperPassLabel.Text = Format(0.0318, "Scientific")
            Design1Steps.TubeSideVolFlowLabel.Text = Format(0.0308, "Scientific")
            Design1Steps.TubeSideVelocityLabel.Text = FormatNumber(0.97, 3)
            Design1Steps.T_VelWarningLabel.Text = "Velocity is within the settings value"
            Design1Steps.T_VelWarningLabel.ForeColor = Color.Green

        End If

        ' Calculate Button

        If CalAction = 4 Then
            'UdInitialLabel 
            'DsText, EstimateDsCheck, AdjustDsCheck
            'DbCalcLabel, ClearanceText, AdjustClearanceText
            'T_ReynoldsNumberLabel, T_PrNumberLabel, LDiLabel
            Design1Steps.UdInitialLabel.Text = FormatNumber(245.9423, 4)
            ' In stage 4, Ds estimation is unticked and Ds is entered as 600. The clearance of
            ' 13.86 is 600 minus the bundle diameter of 586.14.
            Design1Steps.EstimateDsCheck.Checked = False
            Design1Steps.DsText.Text = 600
            Design1Steps.DbCalcLabel.Text = FormatNumber(586.14, 3)
            Design1Steps.ClearanceText.Text = FormatNumber(13.86, 3)
            Design1Steps.AdjustClearanceText.Text = ""
            ' 3540.0 displays as 3.54E+03, the same text that stage 5 writes by hand into
            ' T_RePrLabel.
            Design1Steps.T_ReynoldsNumberLabel.Text = Format(3540.0, "Scientific")
            Design1Steps.T_PrNumberLabel.Text = FormatNumber(48.955, 3)
            Design1Steps.LDiLabel.Text = Format(352.0, "Scientific")
        End If

        ' Correlations Button
        If CalAction = 5 Then
            'TubeCorrelationsListBox, T_NuTextBox
            'T_JhTextBox, T_RePrLabel, T_CalculateRadioButton
            'HeatTransferCoeff_hi_Label
            Design1Steps.TubeCorrelationsListBox.Text = "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14"
            ' Stage 5 selects the tube-side correlation by its text and writes Nu, jh and hi. The
            ' Re and Pr string repeats the stage 4 values literally rather than reading those
            ' labels.
            Design1Steps.T_NuTextBox.Text = FormatNumber(85.911, 3)
            Design1Steps.T_JhTextBox.Text = Format(0.00672, "Scientific")
            Design1Steps.T_RePrLabel.Text = "Re = 3.54E+03 " & vbNewLine & "Pr = 48.955"
            Design1Steps.T_CalculateRadioButton.Checked = True
            Design1Steps.HeatTransferCoeff_hi_Label.Text = FormatNumber(809.342, 3)
        End If

        ' Baffle Details Calculation
        If CalAction = 6 Then
            'CalculatedCutLabel, BuffleCutandTypeUnitLabe
            'CalcBaffleSpacingLabel, ChecktoChangeCheckbox, MaxBaffleSpacingLabel
            'NumberofBafflesLabel, BaffletoShellClearanceRadioButton, BaffleDiameterLabel
            Design1Steps.CalculatedCutLabel.Text = 150
            Design1Steps.BuffleCutandTypeUnitLabel.Text = "mm"
            Design1Steps.CalcBaffleSpacingLabel.Text = 120
            Design1Steps.ChecktoChangeCheckbox.Checked = False
            ' ChecktoChangeCheckbox is off and the spacing text box is emptied, so only the
            ' calculated spacing of 120 is shown.
            Design1Steps.BaffleSpacingTextbox.Text = ""
            Design1Steps.MaxBaffleSpacingLabel.Text = FormatNumber(1647.112, 3)
            Design1Steps.NumberofBafflesLabel.Text = 40
            Design1Steps.BaffletoShellClearanceRadioButton.Checked = True
            ' The baffle diameter of 595.27 is the shell diameter of 600 minus this 4.73
            ' clearance. This clearance uses two decimals where its neighbours use three.
            Design1Steps.BaffletoShellClearanceLabel.Text = FormatNumber(4.73, 2)
            Design1Steps.BaffleDiameterLabel.Text = FormatNumber(595.27, 3)
            Design1Steps.TypeCombobox.Text = "Segmental"
        End If

        ' Wall Shell temp and heat transfer coefficient, ho
        If CalAction = 7 Then
            'AreaforCrossFlowLabel, DeLabel, S_SideVolFlowLabel,
            'S_SideVelocityLabel, S_VelWarningLabel,
            'MassVelocityLabel, S_ReLabel, SPrLabel
            Design1Steps.AreaforCrossFlowLabel.Text = Format(0.018, "Scientific")
            ' Stage 7 writes the shell-side flow results. Re 19000 displays as 1.90E+04, matching
            ' the text that stage 8 writes.
            Design1Steps.DeLabel.Text = FormatNumber(24.019, 3)
            Design1Steps.S_SideVolFlowLabel.Text = Format(0.0078, "Scientific")
            Design1Steps.S_SideVelocityLabel.Text = FormatNumber(0.433, 3)
            Design1Steps.S_VelWarningLabel.Text = "Velocity is within the settings value"
            Design1Steps.S_VelWarningLabel.ForeColor = Color.Green
            Design1Steps.MassVelocityLabel.Text = FormatNumber(316.358, 3)
            ' Formatting 19000.0 as "Scientific" gives 1.90E+04, the string repeated in
            ' S_RePrLabel.
            Design1Steps.S_ReLabel.Text = Format(19000.0, "Scientific")
            Design1Steps.SPrLabel.Text = FormatNumber(7.485, 3)
        End If


        ' Stage 8 writes the shell-side correlation, its Nu value and the film coefficient ho of
        ' 867.202.
        If CalAction = 8 Then
            'ShellSideCorrelationListBox, S_NuTextBox
            ' S_RePrLabel, S_CalculateHoRadioButton, S_CalculateHoLabel
            Design1Steps.ShellSideCorrelationListBox.Text = "Nu = 0.36 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14"
            Design1Steps.S_NuTextBox.Text = FormatNumber(157.798, 3)
            Design1Steps.S_RePrLabel.Text = "Re = 1.90E+04 " & vbNewLine & "Pr = 7.485"
            Design1Steps.S_CalculateHoRadioButton.Checked = True

            ' ho uses the same three-decimal format as hi in stage 5, so the two coefficients line
            ' up when compared.
            Design1Steps.S_CalculateHoLabel.Text = FormatNumber(867.202, 3)

        End If

        ' Overall Design Coefficent Calculation
        If CalAction = 9 Then
            'UoCalcLabel, CleanUoCalcLabel
            'AssumedUoassLabel, RequiredUreqLabel, OverDesignLabel
            'OverSurfaceLabel, EffectivenessLabel, NumberifTransferUnitsLabel
            'ThermalCapacityRatioLabel, RdLabel, CFLabel
            Design1Steps.UoCalcLabel.Text = FormatNumber(277.357, 3)
            ' Over design 12.773% equals (277.357 − 245.943) / 245.943, and over surface 70.217%
            ' equals (418.637 − 245.943) / 245.943. Both are measured against the required
            ' coefficient.
            Design1Steps.CleanUoCalcLabel.Text = FormatNumber(418.637, 3)
            ' The assumed coefficient is not a literal: it copies UassText as it stands, so that
            ' text box must already hold a value when stage 9 runs.
            Design1Steps.AssumedUoassLabel.Text = Design1Steps.UassText.Text
            Design1Steps.RequiredUreqLabel.Text = FormatNumber(245.943, 3)
            Design1Steps.OverDesignLabel.Text = FormatNumber(12.773, 3) & "%"
            Design1Steps.OverSurfaceLabel.Text = FormatNumber(70.217, 3) & "%"
            Design1Steps.EffectivenessLabel.Text = Format(0.863, "Scientific")
            Design1Steps.NumberifTransferUnitsLabel.Text = FormatNumber(2.36, 3)
            Design1Steps.ThermalCapacityRatioLabel.Text = Format(0.272, "Scientific")
            Design1Steps.RdLabel.Text = FormatNumber(0.00122, 5)
            Design1Steps.CFLabel.Text = FormatNumber(0.663, 3)

            ' The verdict is a fixed string written directly, not built from the labels above, and
            ' it is coloured green.
            Design1Steps.MessageLabel.Text = "Calculated overall coefficient is 10.943% - within Assumed Value" & vbNewLine & "Overall Design Coefficient (Calculated) >= Overall Design Coefficient (Required)" & vbNewLine & "Thermally acceptable" & vbNewLine & vbNewLine & "Over Design is below 15%"
            Design1Steps.MessageLabel.ForeColor = Color.Green

        End If
        '-------- Pressure Drop Calculations -------------
        If CalAction = 10 Then
            'T_PDWarningLabel, T_SidePressureDropLabel, T_InletNPDLabel
            'T_OUTletNPDLabel, T_TotalPRessureDropLabel, T_MaxPressureDropLabel
            'S_PDWarningLabel, S_SidePressureDropLabel, S_InletNPDLabel
            'S_OUTletNPDLabel, S_TotalPressureDropLabel, S_MaxPressureDropLabel

            Design1Steps.T_PDWarningLabel.Text = "Pressure drop is within limits"
            Design1Steps.T_PDWarningLabel.ForeColor = Color.Green
            ' The tube-side total of 28664.109 is 16031.761 plus the inlet and outlet nozzle drops
            ' of 6316.174 each.
            Design1Steps.T_SidePressureDropLabel.Text = FormatNumber(16031.761, 3)
            Design1Steps.T_InletNPDLabel.Text = FormatNumber(6316.174, 3)
            Design1Steps.T_OUTletNPDLabel.Text = FormatNumber(6316.174, 3)
            Design1Steps.T_TotalPRessureDropLabel.Text = FormatNumber(28664.109, 3)
            ' Each maximum label copies the limit typed into its PMax text box. The green "within
            ' limits" text is set whatever that limit holds.
            Design1Steps.T_MaxPressureDropLabel.Text = Design1Steps.T_PMaxText.Text

            Design1Steps.S_PDWarningLabel.Text = "Pressure drop is within limits"
            Design1Steps.S_PDWarningLabel.ForeColor = Color.Green
            ' The shell-side total of 26932.197 is 26212.085 + 540.084 + 180.028.
            Design1Steps.S_SidePressureDropLabel.Text = FormatNumber(26212.085, 3)
            Design1Steps.S_InletNPDLabel.Text = FormatNumber(540.084, 3)
            Design1Steps.S_OUTletNPDLabel.Text = FormatNumber(180.028, 3)
            Design1Steps.S_TotalPressureDropLabel.Text = FormatNumber(26932.197, 3)
            Design1Steps.S_MaxPressureDropLabel.Text = Design1Steps.S_PMaxText.Text
        End If
        '------ Mechanical Design Calculations ---------- 
        If CalAction = 11 Then
            ' MinThicknessLabel, MinRecommendedShellThicknessLabel
            'ShellThicknessLabel, Ds_Label, ODsLabel, TubeHoleDiameterLabel
            Design1Steps.MinThicknessLabel.Text = FormatNumber(3.175, 3)
            ' Stage 11 writes the mechanical results. The outside diameter of 651.969 equals Ds
            ' 600 plus the shell thickness figure of 51.969.
            Design1Steps.MinRecommendedShellThicknessLabel.Text = FormatNumber(9.525, 3)
            Design1Steps.ShellThicknessLabel.Text = FormatNumber(51.969, 3)
            Design1Steps.Ds_Label.Text = FormatNumber(600, 3)
            Design1Steps.ODsLabel.Text = FormatNumber(651.969, 3)
            Design1Steps.TubeHoleDiameterLabel.Text = FormatNumber(19.447, 3)

            ' NumberofTieRodsTextbox, TieRodDiameterLabel, TieRodDiameterTextNO
            ' MinNoTieRodsLabel, S_DesignPressureLabel, S_DesignTempLabel
            ' S_HeadThicknessLabel, S_NozzleThicknessLabel,  S_NozThicknessOutletLabel
            Design1Steps.TieRodDiameterLabel.Text = FormatNumber(9.525, 3)
            ' Counts, pressures, temperatures and nozzle thicknesses are integer literals, so they
            ' appear without decimals.
            Design1Steps.MinNoTieRodsLabel.Text = 6
            Design1Steps.S_DesignPressureLabel.Text = 11
            Design1Steps.S_DesignTempLabel.Text = 220
            Design1Steps.S_HeadThicknessLabel.Text = FormatNumber(76.919, 3)
            Design1Steps.S_NozzleThicknessLabel.Text = 10
            Design1Steps.S_NozThicknessOutletLabel.Text = 10

            'T_DesignPressureLabel, T_DesignTempLabel,
            'T_SheetThicknessLabel, T_ChannelThicknessText
            'T_NozzleThicknessText, T_NozThikcknessOutlet
            Design1Steps.T_DesignPressureLabel.Text = 11
            ' The tube-side design temperature of 73 differs from the shell side's 220, while both
            ' design pressures are 11.
            Design1Steps.T_DesignTempLabel.Text = 73
            Design1Steps.T_SheetThicknessLabel.Text = FormatNumber(17.987, 3)
            Design1Steps.T_ChannelThicknessLabel.Text = FormatNumber(3.235, 3)
            Design1Steps.T_NozzleThicknessLabel.Text = 10
            ' The outlet nozzle control is a text field, unlike the inlet label above it, but it
            ' receives the same literal 10.
            Design1Steps.T_NozThikcknessOutlet.Text = 10
        End If

    End Function

End Module
