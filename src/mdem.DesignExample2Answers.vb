' Fills the Design1Steps form with fixed, precomputed answers for one worked heat-exchanger design
' example, one group of controls per calculation step. The caller passes a step number from 1 to
' 11, and the single matching If block writes literal numbers, check states, combo text, messages
' and colours into that step's controls. Nearly every value is a literal, not computed from the
' form; three labels instead copy text from other controls, so those controls must hold their
' values before the call. Any other number leaves the form untouched, and the function always
' returns Nothing.
Partial Module mdem


    ''' <summary>
    ''' The If conditions never overlap, so at most one block runs per call. Values outside 1 to 11,
    ''' including 0 or negatives, match none of them.
    ''' </summary>
    Function DesignExample2_Ans(ByVal CalAction As Integer)
        ' Nothing is never reassigned, so the result carries no data and callers get only the form
        ' side effects.
        DesignExample2_Ans = Nothing

        If CalAction = 1 Then   ' inlet temp tab
            ' FormatNumber with 3 decimals shows 5110700 as 5110700.000, with any digit grouping
            ' of the current culture.
            Design1Steps.QLabel.Text = FormatNumber(5110700, 3) ' Btu/h
            Design1Steps.AmendQCheck.Checked = True
            ' The amended duty is 10% above the base duty: 5110700 × 1.1 = 5621770.
            Design1Steps.QAmendedLabel.Text = FormatNumber(5621770, 3) ' Btu/h
            Design1Steps.TwLabel.Text = FormatNumber(215, 3) ' Deg F
            Design1Steps.TempGroupBox.Visible = False

        End If

        If CalAction = 2 Then ' temp diff tab
            Design1Steps.IDText.Text = FormatNumber(0.81, 3) ' in
            Design1Steps.CLLabel.Text = FormatNumber(0.25, 3) ' in
            Design1Steps.CounterCurrentFlowRadiobutton.Checked = True
            Design1Steps.LMTDLabel.Text = FormatNumber(152.196, 3) ' Deg F
            Design1Steps.RLabel.Text = FormatNumber(2.714, 3) '  No unit
            Design1Steps.SLabel.Text = FormatNumber(0.241, 3) ' No unit
            Design1Steps.EstTempCorrectionFactorRadiobuton.Checked = True
            Design1Steps.EstimateFLabel.Text = FormatNumber(0.8917, 4)
            ' The integer 1 goes into Text through implicit conversion and appears as "1".
            Design1Steps.EnterTempCorrectionFactorTextbox.Text = 1
            ' 135.711 is about the LMTD 152.196 times the estimated factor 0.8917.
            Design1Steps.TrueTempDifferenceLabel.Text = FormatNumber(135.711, 3) ' Deg F
            Design1Steps.ExchangerTypeCombo.Text = "Fixed-tube plate"
            Design1Steps.TubeArrangementCombo.Text = "Triangular"


        End If

        If CalAction = 3 Then  ' sides tab
            Design1Steps.HeatTransferAreaLabel.Text = FormatNumber(963.421, 3) ' ft ^ 2
            Design1Steps.S_CalculatedFlowRateLabel.Text = "Liquid Flow rate"
            Design1Steps.S_CalcFlowRateabel.Text = FormatNumber(44460.2, 2)
            Design1Steps.S_FlowRateUnitLabel.Text = "lb/h"

            Design1Steps.CalcShellsideFlowCheck.Checked = False

            Design1Steps.S_FlowRateText.Text = Design1Steps.S_CalcFlowRateabel.Text
            Design1Steps.T_CalculatedFlowRateLabel.Text = ""
            Design1Steps.T_CalcFlowRateabel.Text = ""
            Design1Steps.T_FlowRateUnitLabel.Text = ""

            Design1Steps.AreaofOneTubeLabel.Text = FormatNumber(4.19, 3) ' in ^ 2
            ' The computed 224.606 tubes is shown, then overridden by the checked adjust box and
            ' the entered count of 230.
            Design1Steps.NumberofTubesLabel.Text = FormatNumber(224.606, 3) ' No unit
            Design1Steps.AdjustNumberofTubeCheckbox.Checked = True
            Design1Steps.NumberofTubesTextbox.Text = 230

            Design1Steps.NumberofTubeperPassLabel.Text = FormatNumber(58, 3) ' No unit
            ' The "Scientific" format keeps two decimals and an exponent, so 0.00358 appears as
            ' 3.58E-03.
            Design1Steps.TubeCrossSectAreaLabel.Text = Format(0.00358, "Scientific") ' ft ^ 2
            Design1Steps.AreaperPassLabel.Text = Format(0.208, "Scientific") ' ft ^ 2
            Design1Steps.TubeSideVolFlowLabel.Text = Format(0.809, "Scientific") ' ft ^ 3/s
            Design1Steps.TubeSideVelocityLabel.Text = FormatNumber(3.9, 3) ' ft/s
            Design1Steps.T_VelWarningLabel.Text = "Velocity is within the settings value"
            ' Green marks a passing check; steps 7, 9 and 10 use the same convention.
            Design1Steps.T_VelWarningLabel.ForeColor = Color.Green
        End If

        If CalAction = 4 Then  '  tube constructs
            ' This starting design coefficient matches the required value 42.997 shown in step 9.
            Design1Steps.UdInitialLabel.Text = FormatNumber(42.9974, 4) ' Btu/h.ft ^ 2.F
            Design1Steps.EstimateDsCheck.Checked = False
            Design1Steps.DsText.Text = 25 ' in
            Design1Steps.DbCalcLabel.Text = FormatNumber(24.453, 3) ' in
            ' Clearance is shell diameter minus bundle diameter: 25 − 24.453 = 0.547.
            Design1Steps.ClearanceText.Text = FormatNumber(0.547, 3) ' in
            Design1Steps.AdjustClearanceText.Text = ""
            Design1Steps.T_ReynoldsNumberLabel.Text = Format(5580.0, "Scientific") ' no unit
            Design1Steps.T_PrNumberLabel.Text = FormatNumber(55.364, 3) ' no unit
            Design1Steps.LDiLabel.Text = Format(237.0, "Scientific") ' no unit
            Design1Steps.TypeCombobox.Text = "Segmental"

        End If

        If CalAction = 5 Then  ' tube correlation
            ' Setting a ListBox's Text selects the list item with matching text, if the list
            ' contains one.
            Design1Steps.TubeCorrelationsListBox.Text = "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14"
            Design1Steps.T_NuTextBox.Text = FormatNumber(130.379, 3) '  No unit
            Design1Steps.T_JhTextBox.Text = Format(0.00621, "Scientific") ' No unit
            ' These strings repeat the step 4 values: 5580.0 in "Scientific" format is 5.58E+03,
            ' and 55.364 is the Prandtl number.
            Design1Steps.T_RePrLabel.Text = "Re = 5.58E+03 " & vbCrLf & "Pr = 55.364" ' No unit
            Design1Steps.T_CalculateRadioButton.Checked = True
            Design1Steps.HeatTransferCoeff_hi_Label.Text = FormatNumber(148.729, 3) ' Btu/h.ft ^ 2.F
        End If

        If CalAction = 6 Then  '  baffles
            ' The cut is 25% of the 25 in shell diameter from step 4: 0.25 × 25 = 6.25.
            Design1Steps.CalculatedCutLabel.Text = FormatNumber(6.25, 3) ' in
            Design1Steps.BuffleCutandTypeUnitLabel.Text = "in"

            Design1Steps.CalcBaffleSpacingLabel.Text = 5
            Design1Steps.ChecktoChangeCheckbox.Checked = False
            Design1Steps.BaffleSpacingTextbox.Text = ""
            Design1Steps.MaxBaffleSpacingLabel.Text = FormatNumber(68.071, 3) ' in
            Design1Steps.NumberofBafflesLabel.Text = 37
            Design1Steps.BaffletoShellClearanceRadioButton.Checked = True
            Design1Steps.BaffletoShellClearanceLabel.Text = FormatNumber(0.1875, 4) ' in
            ' Baffle diameter is shell diameter minus the clearance: 25 − 0.1875 = 24.8125, shown
            ' as 24.813.
            Design1Steps.BaffleDiameterLabel.Text = FormatNumber(24.813, 3) ' in
        End If

        If CalAction = 7 Then '  shell correlations
            Design1Steps.AreaforCrossFlowLabel.Text = Format(0.174, "Scientific") ' ft ^ 2
            Design1Steps.DeLabel.Text = FormatNumber(0.71, 3) ' in
            Design1Steps.S_SideVolFlowLabel.Text = Format(0.271, "Scientific") ' ft ^ 3/s
            Design1Steps.S_SideVelocityLabel.Text = FormatNumber(1.56, 3) ' ft/s
            Design1Steps.S_VelWarningLabel.Text = "Velocity is within the settings value"
            Design1Steps.S_VelWarningLabel.ForeColor = Color.Green
            Design1Steps.MassVelocityLabel.Text = FormatNumber(70.977, 3) ' lb/ft ^ 2.s
            Design1Steps.S_ReLabel.Text = Format(15600.0, "Scientific") ' No unit
            Design1Steps.SPrLabel.Text = FormatNumber(7.671, 3) ' No unit
        End If

        If CalAction = 8 Then  ' shell side heat transfer coeff
            Design1Steps.ShellSideCorrelationListBox.Text = "Nu = 0.351 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14"
            Design1Steps.S_NuTextBox.Text = FormatNumber(139.164, 3) ' No unit
            Design1Steps.S_RePrLabel.Text = "Re = 1.56E+04 " & vbCrLf & "Pr = 7.671" ' No unit
            Design1Steps.S_CalculateHoRadioButton.Checked = True
            Design1Steps.S_CalculateHoLabel.Text = FormatNumber(179.933, 3) ' Btu/h.ft ^ 2.F
        End If

        If CalAction = 9 Then  '  overall coeff
            Design1Steps.UoCalcLabel.Text = FormatNumber(47.847, 3) ' Btu/h.ft ^ 2.F
            Design1Steps.CleanUoCalcLabel.Text = FormatNumber(81.425, 3) ' Btu/h.ft ^ 2.F
            ' The assumed coefficient is copied from whatever UassText holds at call time, so an
            ' empty box gives an empty label.
            Design1Steps.AssumedUoassLabel.Text = Design1Steps.UassText.Text
            Design1Steps.RequiredUreqLabel.Text = FormatNumber(42.997, 3) ' Btu/h.ft ^ 2.F
            ' Over design compares calculated with required U: 47.847 / 42.997 ≈ 1.1128, so
            ' 11.28%. The "+" concatenates the formatted string with "%".
            Design1Steps.OverDesignLabel.Text = FormatNumber(11.28, 3) + "%" ' No unit
            ' Over surface uses the clean coefficient the same way: 81.425 / 42.997 ≈ 1.8937, so
            ' 89.372%.
            Design1Steps.OverSurfaceLabel.Text = FormatNumber(89.372, 3) + "%" 'No unit
            Design1Steps.EffectivenessLabel.Text = Format(0.756, "Scientific") ' No unit
            Design1Steps.NumberifTransferUnitsLabel.Text = FormatNumber(1.714, 3) ' No unit
            Design1Steps.ThermalCapacityRatioLabel.Text = Format(0.368, "Scientific") ' No unit
            Design1Steps.RdLabel.Text = FormatNumber(0.00862, 5) ' Btu/h.ft ^ 2.F
            Design1Steps.CFLabel.Text = FormatNumber(0.588, 3) ' No unit
            Design1Steps.MessageLabel.Text = "Calculated overall coefficient is 8.669% - within Assumed Value" & vbCrLf & "Overall Design Coefficient (Calculated) >= Overall Design Coefficient (Required)" & vbCrLf & "Thermally acceptable" & vbCrLf & vbCrLf & "Over Design is below 15%"
            Design1Steps.MessageLabel.ForeColor = Color.Green
        End If

        If CalAction = 10 Then ' pressure drop
            Design1Steps.T_PDWarningLabel.Text = "Pressure drop is within limits"
            Design1Steps.T_PDWarningLabel.ForeColor = Color.Green
            Design1Steps.T_SidePressureDropLabel.Text = FormatNumber(1.184, 3) ' lb/in ^ 2
            Design1Steps.T_InletNPDLabel.Text = FormatNumber(0.474, 3) ' lb/in ^ 2
            Design1Steps.T_OUTletNPDLabel.Text = FormatNumber(0.474, 3) ' lb/in ^ 2
            ' The tube-side total is about the sum of the side drop and both nozzle drops: 1.184 +
            ' 0.474 + 0.474 ≈ 2.13.
            Design1Steps.T_TotalPRessureDropLabel.Text = FormatNumber(2.133, 3) ' lb/in ^ 2
            Design1Steps.T_MaxPressureDropLabel.Text = Design1Steps.T_PMaxText.Text ' Lb / in ^ 2
            Design1Steps.S_PDWarningLabel.Text = "Pressure drop is within limits"
            Design1Steps.S_PDWarningLabel.ForeColor = Color.Green
            Design1Steps.S_SidePressureDropLabel.Text = FormatNumber(0.583, 3) ' lb/in ^ 2
            Design1Steps.S_InletNPDLabel.Text = FormatNumber(0.0711, 3) ' lb/in ^ 2
            ' FormatNumber with 3 decimals rounds these nozzle drops, so 0.0711 shows as 0.071 and
            ' 0.0237 as 0.024.
            Design1Steps.S_OUTletNPDLabel.Text = FormatNumber(0.0237, 3) ' Lb / in ^ 2
            ' The shell-side total of 0.677 is about 0.583 + 0.0711 + 0.0237.
            Design1Steps.S_TotalPressureDropLabel.Text = FormatNumber(0.677, 3) ' lb/in ^ 2
            Design1Steps.S_MaxPressureDropLabel.Text = Design1Steps.S_PMaxText.Text ' Lb / in ^ 2

        End If

        If CalAction = 11 Then  '  heads
            Design1Steps.MinThicknessLabel.Text = FormatNumber(0.125, 3) ' in
            Design1Steps.MinRecommendedShellThicknessLabel.Text = FormatNumber(0.375, 3) ' in
            Design1Steps.ShellThicknessLabel.Text = FormatNumber(0.394, 3) ' in
            Design1Steps.Ds_Label.Text = FormatNumber(25, 3) ' in
            Design1Steps.ODsLabel.Text = FormatNumber(25.394, 3) ' in
            Design1Steps.TubeHoleDiameterLabel.Text = FormatNumber(1.016, 3) ' in
            Design1Steps.TieRodDiameterLabel.Text = FormatNumber(0.375, 3) ' in
            Design1Steps.MinNoTieRodsLabel.Text = 6
            Design1Steps.S_DesignPressureLabel.Text = FormatNumber(15.95, 2) ' Lb / in ^ 2
            Design1Steps.S_DesignTempLabel.Text = 395 ' deg F
            Design1Steps.S_HeadThicknessLabel.Text = FormatNumber(0.388, 3) ' in
            ' Integer literals like this 1 go into Text unformatted, so they show no decimals,
            ' unlike the FormatNumber labels.
            Design1Steps.S_NozzleThicknessLabel.Text = 1
            Design1Steps.S_NozThicknessOutletLabel.Text = 1
            Design1Steps.T_DesignPressureLabel.Text = FormatNumber(15.95, 2) ' Lb / in ^ 2
            Design1Steps.T_DesignTempLabel.Text = 105 ' deg F
            Design1Steps.T_SheetThicknessLabel.Text = FormatNumber(0.0701, 4) ' in
            Design1Steps.T_ChannelThicknessLabel.Text = FormatNumber(0.00126, 5) ' in
            Design1Steps.T_NozzleThicknessLabel.Text = 1 'in
            Design1Steps.T_NozThikcknessOutlet.Text = 1  ' in

        End If

        ' Returns the Nothing set at the start; every effect of the call is on Design1Steps
        ' controls.
        Return DesignExample2_Ans
    End Function
End Module
