' Prepares the program's demonstration runs. It records which decimal separator the current
' culture uses in two module-level flags, sends an example title to its answer routine, and fills
' the startup, new-project and design-step forms with the inputs of the first SI design example.
' Title matching is exact text equality, so any change in a title's wording or case means no
' routine runs. The demo values are written straight into form controls as text and check states.
Partial Module mdem

    ''' <summary>
    ''' Both flags start False and stay so until CheckDecimalPointSeparator runs; after it runs, at
    ''' most one of them is True.
    ''' </summary>
    Public DecimalPointIsDot As Boolean = False
    Public DecimalPointIsComma As Boolean = False
    ''' <summary>
    ''' The result is left only in the two flags. The dot test comes first, so a separator holding
    ''' both characters counts as a dot, and one holding neither clears both flags.
    ''' </summary>
    Public Function CheckDecimalPointSeparator()
        ' For example, an en-US culture ("." separator) sets DecimalPointIsDot, and a de-DE
        ' culture ("," separator) sets DecimalPointIsComma.
        If System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator.Contains(".") = True Then
            DecimalPointIsDot = True
            DecimalPointIsComma = False
        ElseIf System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator.Contains(",") = True Then
            DecimalPointIsDot = False
            DecimalPointIsComma = True
        Else
            DecimalPointIsComma = False
            DecimalPointIsDot = False
        End If
    End Function

    ''' <summary>
    ''' Each title is tested separately with case-sensitive equality, and an unknown title does
    ''' nothing. CalAction is passed unchanged to the matching answer routine.
    ''' </summary>
    Public Function RedirectToAns(example As String, CalAction As Integer)
        If example = "Example 1 - Oil Exchanger - Design Mode (SI Units)" Then
            DesignExample1_Ans(CalAction)
        End If
        If example = "Example 2 - Oil Exchanger - Design Mode (English/US Units)" Then
            DesignExample2_Ans(CalAction)
        End If
        If example = "Example 3 - Water Exchanger - Design Mode (SI Units)" Then
            DesignExample3_Ans(CalAction)
        End If
        If example = "Example 4 - Water Exchanger - Rating Mode (SI Units)" Then
            DesignExample4_Ans(CalAction)
        End If
        If example = "Example 5 - Liquid Exchanger - Rating Mode (English/US Units)" Then
            DesignExample5_Ans(CalAction)
        End If
    End Function


    Public Function DesignExample1()
        '-------------------------------- Start New Design/SI Radio Btn

        StartupForm.NewDesignRadioButton.Checked = True
        ' Design mode and SI units are selected, and the opposite buttons are cleared explicitly.
        StartupForm.NewRatingRadioButton.Checked = False
        StartupForm.SIOption.Checked = True
        StartupForm.USOption.Checked = False

        'NewProjectForm
        NewProjectForm.CompanyText.Text = "Company name"
        NewProjectForm.ProjectNameTextbox.Text = "Software Demonstration"
        NewProjectForm.EngineerTextbox.Text = "Engineer"
        NewProjectForm.ProjectNumberTextBox.Text = "PXXXXXX"
        ' The project date is taken from the current day, so it changes from run to run.
        NewProjectForm.DateTextbox.Value = Date.Today
        NewProjectForm.ItemTagTextbox.Text = "HEXXX-XX"
        NewProjectForm.DescriptionTextbox.Text = "Demo Design Example - SI Units"
        NewProjectForm.RevisionTextbox.Text = "XX"
        NewProjectForm.RemarksTextBox.Text = "SI-Units"

        'Design1Steps-----------------------
        'ShellSideTab------------
        Design1Steps.S_FluidNameText.Text = "Petroleum Oil"
        Design1Steps.S_PhaseCombo.Text = "Liquid"
        ' Numbers assigned to Text are converted with the current culture, so 19.05 shows as
        ' "19,05" under a comma culture. FormatNumber also follows the culture and fixes the
        ' digits, for example "0.0004" or "0,0004".
        Design1Steps.S_T1Text.Text = 215
        Design1Steps.S_T2Text.Text = 75
        Design1Steps.S_FlowRateUnitCombo.Text = "kg/h"
        ' No shell flow-rate text is set here. The duty balance fixes it: the tube side gains
        ' 91000/3600 × 2050 × (68 − 30) ≈ 1.969 MW, and 1.969 MW / (2470 × (215 − 75)) ≈ 5.69 kg/s
        ' ≈ 20500 kg/h. That is the shell mass flow entered in the nozzle boxes below.
        Design1Steps.CalcShellsideFlowCheck.Checked = True
        'TubeSideTab----------------
        Design1Steps.T_FluidNameText.Text = "Kerosene"
        Design1Steps.T_PhaseCombo.Text = "Liquid"
        Design1Steps.T_T1Text.Text = 30
        Design1Steps.T_T2Text.Text = 68
        Design1Steps.T_FlowRateText.Text = 91000
        Design1Steps.T_FlowRateUnitCombo.Text = "kg/h"
        'PhysicalPropertiesTab-----------
        Design1Steps.S_CpText.Text = 2470
        Design1Steps.TypeCombobox.Text = "Segmental"
        Design1Steps.S_KText.Text = FormatNumber(0.132, 3)
        Design1Steps.S_ViscText.Text = FormatNumber(0.0004, 4)
        Design1Steps.S_IgnoreViscWCheckBox.Checked = True
        Design1Steps.S_DensityText.Text = 730
        Design1Steps.S_PrCalcCheck.Checked = True
        Design1Steps.S_FoulingText.Text = FormatNumber(0.0002, 4)
        Design1Steps.S_PMaxText.Text = 60000
        Design1Steps.T_CpText.Text = 2050
        Design1Steps.T_KText.Text = FormatNumber(0.134, 3)
        Design1Steps.T_ViscText.Text = FormatNumber(0.0032, 4)
        Design1Steps.T_IgnoreViscWCheckBox.Checked = True
        Design1Steps.T_DensityText.Text = 820
        Design1Steps.T_PrCalcCheck.Checked = True
        Design1Steps.T_FoulingText.Text = FormatNumber(0.0004, 4)
        Design1Steps.T_PMaxText.Text = 65000
        'ExchangerPropertiesTab-----------------
        Design1Steps.UassText.Text = 250
        Design1Steps.ExchangerTypeCombo.Text = "Fixed-tube plate"
        Design1Steps.ShellPassesText.Text = 1
        Design1Steps.TubePassesText.Text = 2
        Design1Steps.DsText.Text = 600
        Design1Steps.ODText.Text = 19.05
        Design1Steps.PtText.Text = 25.4
        Design1Steps.LText.Text = 5
        Design1Steps.BWGText.Text = 13
        ' This is the BWG 13 wall thickness in mm. With an OD of 19.05 mm, it gives an inner
        ' diameter of 19.05 − 2 × 2.413 = 14.224 mm.
        Design1Steps.TubeThicknessText.Text = FormatNumber(2.413, 3)
        Design1Steps.TubeArrangementCombo.Text = "Square"
        Design1Steps.CounterCurrentFlowRadiobutton.Checked = True
        Design1Steps.EstTempCorrectionFactorRadiobuton.Checked = True
        Design1Steps.BaffleCutaCombobox.Text = 25
        'MechanicalPropertiesTab-----------------
        Design1Steps.MaterialConstructionTextbox.Text = "Carbon Steel"
        Design1Steps.MaterialThermalConductivityText.Text = 45
        Design1Steps.T_FrictionFactorTextbox.Text = FormatNumber(0.0065, 4)
        Design1Steps.T_ignoreCheckBox.Checked = False
        Design1Steps.T_NozzleDiamINTextbox.Text = 100
        Design1Steps.T_NozzleDiamOUTTextbox.Text = 100
        ' The nozzle densities and mass flows repeat each fluid's density (820 and 730) and flow
        ' rate, so inlet and outlet match the process data.
        Design1Steps.T_DensTempINTextBox.Text = 820
        Design1Steps.T_DensTempOUTTextBox.Text = 820
        Design1Steps.T_MassFrINTextBox.Text = 91000
        Design1Steps.T_MassFrOUTTextBox.Text = 91000
        Design1Steps.S_FrictionFactorTextbox.Text = FormatNumber(0.046, 3)
        Design1Steps.S_ignoreCheckBox.Checked = False
        Design1Steps.S_NozzleDiamINTextbox.Text = 100
        Design1Steps.S_NozzleDiamOUTTextbox.Text = 100
        ' The shell nozzle densities use the shell fluid's density of 730, and 20500 is the flow
        ' derived from the duty balance.
        Design1Steps.S_DensTempINTextBox.Text = 730
        Design1Steps.S_DensTempOUTTextBox.Text = 730
        Design1Steps.S_MassFrINTextBox.Text = 20500
        Design1Steps.S_MassFrOUTTextBox.Text = 20500
        Design1Steps.S_MaterialConstructionCombo.Text = "Carbon Steel"
        Design1Steps.S_CorrosionAllowanceTextbox.Text = 3
        Design1Steps.S_WorkingPressureTextbox.Text = 10
        ' The working temperatures are the highest on each side: the shell inlet at 215 and the
        ' tube outlet at 68.
        Design1Steps.S_WorkingTemperatureTextbox.Text = 215
        Design1Steps.S_PermissibleStressTextbox.Text = 85
        Design1Steps.S_CrownRadiousTextbox.Text = 500
        Design1Steps.S_KnuckleRadiusTextbox.Text = 30
        Design1Steps.S_InletOutletTextbox.Text = 100
        Design1Steps.S_OutletTextbox.Text = 100
        Design1Steps.T_MaterialConstructionTextbox.Text = "Carbon Steel"
        Design1Steps.T_CorrosionAllowanceTextbox.Text = 3
        Design1Steps.T_WorkingPressureTextbox.Text = 10
        Design1Steps.T_WorkingTempTextbox.Text = 68
        Design1Steps.T_MeanDiameterGasketTextbox.Text = 100
        Design1Steps.T_PErmissibleStressTextbox.Text = 85
        Design1Steps.ChannelMaterialConstructionTextBox.Text = "Carbon Steel"
        Design1Steps.ChannelPermissibleStressText.Text = 85
        Design1Steps.ChannelCorrosionAllawanceTextbox.Text = 3
        Design1Steps.BoltedFullRadiobutton.Checked = True
        ' The Frank radio button is checked and the Kern button is cleared, so only one of the two
        ' is set.
        Design1Steps.FrankPDRadioButton.Checked = True
        Design1Steps.KernPDRadioButton.Checked = False
        ' Both J values are 0.85 and are formatted to two decimals in the culture's style.
        Design1Steps.JshellTextBox.Text = FormatNumber(0.85, 2)
        Design1Steps.JheadTextBox.Text = FormatNumber(0.85, 2)
        Design1Steps.T_VelSettingTextBox.Text = 3
        Design1Steps.S_VelSettingTextBox.Text = 1
        Design1Steps.ChannelNozzlesOutletTextbox.Text = 100
        Design1Steps.ChannelNozzlesInletTextbox.Text = 100
        Design1Steps.SettingDesignPressureTextbox.Text = 10
        Design1Steps.SettingDesignTempTextbox.Text = 5
        Design1Steps.BaffleSpacingFactorTextBox.Text = FormatNumber(0.2, 1)
        Design1Steps.T_VelSettingTextBox.Text = 3
        Design1Steps.S_VelSettingTextBox.Text = 1
        ' These last two entries finish the demo inputs; every value here is plain text that the
        ' forms read later.
        Design1Steps.UwithinTextBox.Text = 30
        Design1Steps.OverdesignTextBox.Text = 15

    End Function

End Module
