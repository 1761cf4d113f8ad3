Partial Module mdem

    ''' <summary>
    ''' Only writes values into controls of StartupForm, NewProjectForm and rate, and calculates
    ''' nothing. The inputs must therefore agree with the fixed results that DesignExample4_Ans
    ''' writes, and changing any input means recomputing those results by hand.
    ''' </summary>
    Public Function DesignExample4()
        ' Each option pair gets one True and one False, so the SI rating case ends up selected
        ' whichever options were set before.
        StartupForm.NewRatingRadioButton.Checked = True
        StartupForm.SIOption.Checked = True
        StartupForm.NewDesignRadioButton.Checked = False
        StartupForm.USOption.Checked = False

        NewProjectForm.CompanyText.Text = "Company name"
        NewProjectForm.ProjectNameTextbox.Text = "Software Demonstration"
        NewProjectForm.EngineerTextbox.Text = "Engineer"
        NewProjectForm.ProjectNumberTextBox.Text = "PXXXXXX"
        ' Only the date comes from the clock; every other header field is a fixed placeholder.
        NewProjectForm.DateTextbox.Value = Date.Today()
        NewProjectForm.ItemTagTextbox.Text = "HEXXX-XX"
        NewProjectForm.DescriptionTextbox.Text = "Demo Design Example - SI Units"
        NewProjectForm.RevisionTextbox.Text = "XX"
        NewProjectForm.RemarksTextBox.Text = "SI-Units"

        ' The hot stream goes on the shell side and the cold one in the tubes. DesignExample4_Ans
        ' assumes this when it labels the tube-side fluid "Raw water" and the shell-side fluid
        ' "Distilled water".
        rate.HotFluidNameTextbox.Text = "Distilled water"
        rate.HShellSideRadiobutton.Checked = True
        rate.HTubesideRadiobutton.Checked = False
        ' Flow is in kg/h and the inlet in °C, the units the capacity-rate arithmetic in
        ' DesignExample4_Ans uses.
        rate.flow_hot.Text = 80000
        rate.T1_hot.Text = 35
        rate.HMaxPD.Text = 70000

        rate.ColdNameTextbox.Text = "Raw water"
        rate.CShellsideRadiobutton.Checked = False
        rate.CTubeSideRadiobutton.Checked = True
        ' This flow gives the larger capacity rate (about 162517 W/K against 92856 W/K for the hot
        ' side), so the hot stream is Cmin in the answer values.
        rate.flow_cold.Text = 140000
        rate.T1_cold.Text = 20
        rate.CMaxPD.Text = 70000

        ' Numbers assigned to Text are converted with the current culture, so the decimal
        ' separator shown follows the machine's regional settings.
        rate.HSpecifHCapacityTextbox.Text = 4178.5
        rate.HThermalConductivityTextbox.Text = FormatNumber(0.614, 3)
        ' Enough decimals are asked for to keep the digits: FormatNumber(0.000797, 6) gives
        ' 0.000797, while 3 decimals would round it to 0.001.
        rate.HViscocityTextbox.Text = FormatNumber(0.000797, 6)
        ' With the ignore box checked, the correlation handlers in rate skip the wall viscosity
        ' and use a viscosity ratio of 1, which is the basis of the Nu values in
        ' DesignExample4_Ans.
        rate.HignoreVWCheckBox.Checked = True
        rate.HDensityTextbox.Text = 995.7
        rate.HChecktoCalculateCheckbox.Checked = True
        rate.HFoulingFactorTextbox.Text = FormatNumber(0.0001, 4)
        rate.CSpecifHCapacityTextbox.Text = 4179
        rate.CThermalConductivityTextbox.Text = FormatNumber(0.6065, 4)
        rate.CViscocityTextbox.Text = FormatNumber(0.00095, 5)
        rate.CIgnoreVWCheckBox.Checked = True
        rate.CDensityTextbox.Text = 997
        rate.CChecktoCalculateCheckbox.Checked = True
        rate.CFoulingFactorTextbox.Text = FormatNumber(0.0001, 4)

        ' The LMTD and effectiveness in DesignExample4_Ans are worked for this counter-current
        ' arrangement.
        rate.CounterCurrentRadiobutton.Checked = True
        rate.HTAChecktoCalculateCheckbox.Checked = True
        ' Duty is in kW. A duty of 928.5 kW matches the outlet temperatures written in
        ' DesignExample4_Ans.
        rate.DutyTextbox.Text = 928.5
        rate.DutyChecktoCalculateCheckbox.Checked = False

        rate.TubeMaterialTextbox.Text = "Carbon Steel"
        rate.ThermalConductivityTextbox.Text = 45
        rate.NumberofShellPassesTextbox.Text = 1
        rate.NumberofTubePassesTextbox.Text = 1
        rate.ExchangerTypeCombobox.Text = "Fixed-tube plate"
        rate.T_ODTextbox.Text = 25.4
        rate.T_PtTextbox.Text = 31.75
        rate.T_LTextbox.Text = 5
        rate.T_BWGTextbox.Text = 18
        rate.T_TubeThicknessTextbox.Text = 1.24
        rate.T_TubeArrangementTextbox.Text = "Square"
        ' With one tube pass, all 81 tubes carry the flow in parallel, which is why the answers
        ' show 81 tubes per pass.
        rate.T_NoofTubesTextbox.Text = 81
        ' Shell diameter and baffle spacing are in mm; 390 and 305 feed the crossflow area in
        ' DesignExample4_Ans.
        rate.S_DSTextbox.Text = 390
        rate.NumberofBafflesTextbox.Text = 29
        rate.BaffleCutTextbox.Text = 25
        rate.BaffleSpacingTextbox.Text = 305
    End Function
    ''' <summary>
    ''' Fills in the expected results for one calculation step of the SI case. CalAction 1 gives
    ''' geometry and dimensionless groups, 2 the tube-side coefficient, and 3 the shell-side and
    ''' overall results. Any other value changes nothing.
    ''' </summary>
    Public Function DesignExample4_Ans(CalAction As Integer)
        ' The steps are separate Ifs that each write only their own controls. Calling 1, 2 and 3
        ' in turn fills every result, while calling 3 alone leaves the earlier labels as they
        ' were.
        If CalAction = 1 Then
            ' Inner diameter is OD minus twice the wall: 25.4 − 2 × 1.24 = 22.92 mm. Clearance is
            ' pitch minus OD: 31.75 − 25.4 = 6.35 mm.
            rate.T_DITextbox.Text = FormatNumber(22.92, 3)
            rate.CLLabel.Text = FormatNumber(6.35, 3)
            rate.TubeSideFluidLabel.Text = "Raw water"
            ' 140000 kg/h / 997 / 3600 ≈ 0.039 m³/s. Spread over 81 tubes of 0.000413 m² each,
            ' this gives 1.167 m/s.
            rate.T_VolumetricFlowLabel.Text = Format(0.039, "Scientific")
            rate.T_VelocityLabel.Text = FormatNumber(1.167, 3)
            rate.T_NoofTubeperPassLabel.Text = 81
            ' One tube's flow area is π/4·di² = 0.7854 × 0.02292² ≈ 0.000413 m², and 81 of them
            ' give the 0.0334 m² per pass on the next line.
            rate.T_CrosssectionalAreaLabel.Text = Format(0.000413, "Scientific")
            rate.T_AreaperPassLabel.Text = Format(0.0334, "Scientific")
            ' Re = ρ·v·di/μ = 997 × 1.167 × 0.02292 / 0.00095 ≈ 28070, stored rounded as 28100.
            rate.T_ReynoldNoLabel.Text = Format(28100, "Scientific")
            ' Pr = Cp·μ/k = 4179 × 0.00095 / 0.6065 ≈ 6.546, using the cold stream's properties.
            rate.T_PrandtlNoLabel.Text = FormatNumber(6.546, 3)
            rate.ShellSideFluidLabel.Text = "Distilled water"
            ' Shell-side flow is 80000 / 995.7 / 3600 ≈ 0.0223 m³/s. Divided by the 0.0238 m²
            ' crossflow area, it gives about 0.938 m/s.
            rate.S_VolumetricFlowLabel.Text = Format(0.0223, "Scientific")
            rate.S_VelocityLabel.Text = FormatNumber(0.938, 3)
            ' Crossflow area is Ds·CL·B/Pt = 0.390 × 0.00635 × 0.305 / 0.03175 ≈ 0.0238 m².
            rate.S_AreacrossflowLabel.Text = Format(0.0238, "Scientific")
            rate.S_BaffleSpacingLabel.Text = FormatNumber(305, 3)
            rate.S_DeLabel.Text = Format(25.081, "Scientific")
            ' Re = 995.7 × 0.938 × 0.025081 / 0.000797 ≈ 29390, stored as 29400, with De taken in
            ' metres.
            rate.S_ReynoldnumberLabel.Text = Format(29400, "Scientific")
            ' Pr = 4178.5 × 0.000797 / 0.614 ≈ 5.424, using the hot stream's properties.
            rate.S_PrandtlNumberLabel.Text = FormatNumber(5.424, 3)
            ' Step 1 writes the exchanger type and tube arrangement again, with the same text
            ' DesignExample4 set.
            rate.ExchangerTypeCombobox.Text = "Fixed-tube plate"
            rate.T_TubeArrangementTextbox.Text = "Square"
            ' These strings repeat the "Scientific" formatting used above, which shows 28100 as
            ' 2.81E+04, so they have to be edited together with those values.
            rate.T_RePrLabel.Text = "Re = 2.81E+04" & " Pr = 6.546"
            rate.S_RePrLabel.Text = "Re = 2.94E+04" & " Pr = 5.424"
        End If

        If CalAction = 2 Then
            rate.T_JhTextBox.Visible = False
            rate.TubeCorrelationsListBox.Text = "Nu = 0.027 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14"
            ' With the viscosity ratio at 1, Nu = 0.027 × 28100^0.8 × 6.546^0.33 ≈ 0.027 × 3622 ×
            ' 1.859 ≈ 181.8.
            rate.T_NuTextBox.Text = FormatNumber(181.803, 3)
            rate.T_CalculateRadioButton.Checked = True
            ' hi = Nu·k/di = 181.803 × 0.6065 / 0.02292 ≈ 4810.8 W/m²K.
            rate.HeatTransferCoeff_hi_Label.Text = FormatNumber(4810.799, 3)
        End If

        If CalAction = 3 Then
            rate.S_JhTextBox.Visible = False
            rate.ShellSideCorrelationListBox.Text = "Nu = 0.351 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14"
            ' Likewise Nu = 0.351 × 29400^0.55 × 5.424^0.33 ≈ 0.351 × 286.9 × 1.747 ≈ 175.9.
            rate.S_NuTextBox.Text = FormatNumber(175.883, 3)
            rate.S_CalculateHoRadioButton.Checked = True
            ' ho = Nu·k/De = 175.883 × 0.614 / 0.025081 ≈ 4305.7 W/m²K.
            rate.S_CalculateHoLabel.Text = FormatNumber(4305.736, 3)
            ' The counter-current end differences are 35 − 25.713 = 9.287 and 25.001 − 20 = 5.001,
            ' so LMTD = (9.287 − 5.001)/ln(9.287/5.001) ≈ 6.924.
            rate.LMTDLabel.Text = FormatNumber(6.924, 3)
            ' Capacity rates come from flows in kg/h: hot 80000/3600 × 4178.5 ≈ 92856 W/K, cold
            ' 140000/3600 × 4179 ≈ 162517 W/K, so Cmin/Cmax ≈ 0.571.
            rate.ThermalCapacityRatioLabel.Text = FormatNumber(0.571, 3)
            ' NTU = Ud·A/Cmin = 1577.689 × 58.172 / 92856 ≈ 0.988. With Cr = 0.571 in
            ' counter-current flow, this gives the effectiveness of 0.552 below.
            rate.RNofTransferUnitsLabel.Text = FormatNumber(0.988, 3)
            rate.EffectivenessLabel.Text = FormatNumber(0.552, 3)
            rate.R_DutyLabel.Text = FormatNumber(928.5, 3)
            rate.R_HTALabel.Text = FormatNumber(58.172, 3)
            rate.ColdSideFluidLabel.Text = "Raw water"
            ' Both outlets follow from the duty: 20 + 928500/162517 ≈ 25.713 °C for cold, and 35 −
            ' 928500/92856 ≈ 25.001 °C for hot.
            rate.ColdsideOutletTemLabel.Text = FormatNumber(25.713, 3)
            rate.HotSideFluidLabel.Text = "Distilled water"
            rate.HotOutsideOutletTempLabel.Text = FormatNumber(25.001, 3)
            rate.R_OverallHTCDEsignLabel.Text = FormatNumber(1577.689, 3)
            rate.R_OverallHTCDCleanLabel.Text = FormatNumber(2254.273, 3)
            ' Rd = (Uc − Ud)/(Uc·Ud) = (2254.273 − 1577.689)/(2254.273 × 1577.689) ≈ 0.00019.
            rate.RdLabel.Text = FormatNumber(0.00019, 5)
            rate.CFLabel.Text = FormatNumber(0.7, 3)
            ' These values are assigned without FormatNumber, so they show with no grouping
            ' separator. Both drops stay below the 70000 limits given to HMaxPD and CMaxPD in
            ' DesignExample4.
            rate.S_PressureDropLabel.Text = 51400
            rate.S_MaxPDLabel.Text = 70000
            rate.T_PressureDropLabel.Text = 6790
            rate.T_MaxPDLabel.Text = 70000
        End If
    End Function

    ''' <summary>
    ''' The stream and property data are the SI case in English units: 176370 lb/h ≈ 80000 kg/h, 95
    ''' °F = 35 °C, and 3168174 Btu/h ≈ 928.5 kW.
    ''' </summary>
    Public Function DesignExample5()

        ' The English case keeps rating mode but flips the units pair, with US checked and SI
        ' cleared.
        StartupForm.NewRatingRadioButton.Checked = True
        StartupForm.USOption.Checked = True
        StartupForm.NewDesignRadioButton.Checked = False
        StartupForm.SIOption.Checked = False

        NewProjectForm.CompanyText.Text = "Company name"
        NewProjectForm.ProjectNameTextbox.Text = "Software Demonstration"
        NewProjectForm.EngineerTextbox.Text = "Engineer"
        NewProjectForm.ProjectNumberTextBox.Text = "PXXXXXX"
        NewProjectForm.DateTextbox.Value = Date.Today()
        NewProjectForm.ItemTagTextbox.Text = "HEXXX-XX"
        NewProjectForm.DescriptionTextbox.Text = "Demo Rating Example - English Units"
        NewProjectForm.RevisionTextbox.Text = "XX"
        NewProjectForm.RemarksTextBox.Text = "English-Units"

        rate.HotFluidNameTextbox.Text = "Liquid A"
        rate.HShellSideRadiobutton.Checked = True
        rate.HTubesideRadiobutton.Checked = False
        rate.flow_hot.Text = 176370
        rate.T1_hot.Text = 95
        rate.HMaxPD.Text = 10

        rate.ColdNameTextbox.Text = "Liquid B"
        rate.CShellsideRadiobutton.Checked = False
        rate.CTubeSideRadiobutton.Checked = True
        ' 308650 lb/h ≈ 140000 kg/h and 68 °F = 20 °C, matching the SI cold stream.
        rate.flow_cold.Text = 308650
        rate.T1_cold.Text = 68
        rate.CMaxPD.Text = 10

        rate.HSpecifHCapacityTextbox.Text = 1
        rate.HThermalConductivityTextbox.Text = FormatNumber(0.35, 2)
        ' Viscosities are in lb/(ft·h): 0.000797 Pa·s × 2419 ≈ 1.93 and 0.00095 × 2419 ≈ 2.3. The
        ' densities 62.16 and 62.24 lb/ft³ match 995.7 and 997 kg/m³.
        rate.HViscocityTextbox.Text = FormatNumber(1.93, 2)
        rate.HignoreVWCheckBox.Checked = True
        rate.HDensityTextbox.Text = 62.16
        rate.HChecktoCalculateCheckbox.Checked = True
        ' 0.000568 is the SI fouling factor 0.0001 times about 5.678, the factor to h·ft²·°F/Btu.
        rate.HFoulingFactorTextbox.Text = FormatNumber(0.000568, 6)

        rate.CSpecifHCapacityTextbox.Text = 1
        ' The cold conductivity is formatted with 4 decimals, so it shows as 0.3500 against 0.35
        ' on the hot side.
        rate.CThermalConductivityTextbox.Text = FormatNumber(0.35, 4)
        rate.CViscocityTextbox.Text = FormatNumber(2.3, 5)
        rate.CIgnoreVWCheckBox.Checked = True
        rate.CDensityTextbox.Text = 62.24
        rate.CChecktoCalculateCheckbox.Checked = True
        rate.CFoulingFactorTextbox.Text = FormatNumber(0.000568, 6)

        rate.CounterCurrentRadiobutton.Checked = True
        rate.HTAChecktoCalculateCheckbox.Checked = True
        rate.DutyTextbox.Text = 3168174
        rate.DutyChecktoCalculateCheckbox.Checked = False

        rate.TubeMaterialTextbox.Text = "Carbon Steel"
        ' 26 is about the SI wall conductivity of 45 W/mK times 0.578.
        rate.ThermalConductivityTextbox.Text = 26
        rate.NumberofShellPassesTextbox.Text = 1
        rate.NumberofTubePassesTextbox.Text = 1
        rate.ExchangerTypeCombobox.Text = "Fixed-tube plate"
        ' OD 1 in, pitch 1.25 in and wall 0.049 in match the SI 25.4 mm, 31.75 mm and about 1.24
        ' mm. The 12 in baffle spacing set below is about 305 mm.
        rate.T_ODTextbox.Text = 1
        rate.T_PtTextbox.Text = 1.25
        rate.T_LTextbox.Text = 32
        rate.T_BWGTextbox.Text = 18
        rate.T_TubeThicknessTextbox.Text = 0.049
        rate.T_TubeArrangementTextbox.Text = "Square"
        rate.T_NoofTubesTextbox.Text = 81
        rate.S_DSTextbox.Text = 16
        rate.NumberofBafflesTextbox.Text = 29
        rate.BaffleCutTextbox.Text = 25
        rate.BaffleSpacingTextbox.Text = 12

    End Function
End Module
