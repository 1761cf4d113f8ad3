' Loads a fixed English-unit design case into the startup, project and design-step forms by
' writing straight to their controls, so the design screens open already filled in. Kerosene on
' the shell side is cooled from 390 to 200, and crude oil on the tube side is heated from 100 to
' 170 at 149000 lb/h. The shell-side flow rate is left for the program to calculate, and its
' resulting value, 44460.2, is entered by hand in the nozzle data. Apart from today's date, every
' value is a literal, either formatted with FormatNumber or converted to text implicitly.
Partial Module mdem
    Function DesignExample2()
        ' Design mode and US units are checked and the rating and SI options are cleared, so the
        ' later screens read the English-unit figures below.
        StartupForm.NewDesignRadioButton.Checked = True
        StartupForm.USOption.Checked = True
        StartupForm.NewRatingRadioButton.Checked = False
        StartupForm.SIOption.Checked = False

        'PROJECT DATA
        NewProjectForm.CompanyText.Text = "Company name"
        NewProjectForm.ProjectNameTextbox.Text = "Software Demonstration"
        NewProjectForm.EngineerTextbox.Text = "Engineer"
        NewProjectForm.ProjectNumberTextBox.Text = "PXXXXXX"
        ' The plain numbers below become strings through implicit conversion in the current
        ' culture, so 45.57 shows as "45,57" where the comma is the decimal separator.
        NewProjectForm.DateTextbox.Value = Date.Today
        NewProjectForm.ItemTagTextbox.Text = "HEXXX-XX"
        NewProjectForm.DescriptionTextbox.Text = "Demo Design Example - English Units"
        NewProjectForm.RevisionTextbox.Text = "XX"
        NewProjectForm.RemarksTextBox.Text = "English-Units"

        'FLUID 1 - TEMPERATURE & FLOWRATE
        Design1Steps.S_FluidNameText.Text = "Kerosene"
        Design1Steps.S_PhaseCombo.Text = "Liquid"
        Design1Steps.S_T1Text.Text = 390.0
        Design1Steps.S_T2Text.Text = 200.0
        Design1Steps.S_FlowRateUnitCombo.Text = "lb/h"
        ' With this box checked the shell-side flow is derived from the heat balance, which is why
        ' the shell flow-rate text is never set here, only its unit.
        Design1Steps.CalcShellsideFlowCheck.Checked = True
        'FLUID 2 - TEMPERATURE & FLOWRATE
        Design1Steps.T_FluidNameText.Text = "Crude Oil"
        Design1Steps.T_PhaseCombo.Text = "Liquid"
        Design1Steps.T_T1Text.Text = 100.0
        Design1Steps.T_T2Text.Text = 170.0
        Design1Steps.T_FlowRateText.Text = 149000.0
        Design1Steps.T_FlowRateUnitCombo.Text = "lb/h"
        'FLUID PROPERTIES
        Design1Steps.S_CpText.Text = FormatNumber(0.605, 3)
        Design1Steps.S_KText.Text = FormatNumber(0.0765D, 4)
        Design1Steps.S_ViscText.Text = FormatNumber(0.97, 3)
        Design1Steps.S_IgnoreViscWCheckBox.Checked = True
        Design1Steps.S_DensityText.Text = 45.57
        Design1Steps.S_PrCalcCheck.Checked = True
        Design1Steps.S_FoulingText.Text = FormatNumber(0.003D, 3)
        Design1Steps.S_PMaxText.Text = 10.0
        'FLUID PROPERTIES
        Design1Steps.T_CpText.Text = 0.49
        Design1Steps.T_KText.Text = FormatNumber(0.077D, 3)
        Design1Steps.T_ViscText.Text = FormatNumber(8.7, 2)
        Design1Steps.T_IgnoreViscWCheckBox.Checked = True
        Design1Steps.T_DensityText.Text = 51.19
        Design1Steps.T_PrCalcCheck.Checked = True
        Design1Steps.T_FoulingText.Text = FormatNumber(0.003D, 3)
        Design1Steps.T_PMaxText.Text = 10.0

        'EXCHANGER DATA
        Design1Steps.UassText.Text = FormatNumber(44.03, 2)
        Design1Steps.ExchangerTypeCombo.Text = "Fixed-tube plate"
        Design1Steps.ShellPassesText.Text = 1
        Design1Steps.TubePassesText.Text = 4
        Design1Steps.DsText.Text = 25.0
        Design1Steps.ODText.Text = 1
        Design1Steps.PtText.Text = 1.25
        Design1Steps.LText.Text = 16
        ' BWG 13 matches the 0.095 wall thickness on the next line, so both must change together.
        Design1Steps.BWGText.Text = 13
        Design1Steps.TubeThicknessText.Text = FormatNumber(0.095D, 3)
        Design1Steps.TubeArrangementCombo.Text = "Triangular"
        Design1Steps.CounterCurrentFlowRadiobutton.Checked = True

        'SHELL SIDE PROPERTIES
        Design1Steps.EstTempCorrectionFactorRadiobuton.Checked = True
        Design1Steps.EnterTempCorrectionFactorTextbox.Text = 1
        Design1Steps.ClearanceText.Text = FormatNumber(0.547, 3)
        Design1Steps.TypeCombobox.Text = "Segmental"
        Design1Steps.BaffleCutaCombobox.Text = 25

        Design1Steps.MaterialConstructionTextbox.Text = "Carbon Steel"
        Design1Steps.MaterialThermalConductivityText.Text = 26
        'TUBE SIDE PROPERTIES
        Design1Steps.T_FrictionFactorTextbox.Text = FormatNumber(0.00054D, 5)
        Design1Steps.T_ignoreCheckBox.Checked = False
        Design1Steps.T_NozzleDiamINTextbox.Text = 4.0
        Design1Steps.T_NozzleDiamOUTTextbox.Text = 4.0
        Design1Steps.T_DensTempINTextBox.Text = 51.19
        Design1Steps.T_DensTempOUTTextBox.Text = 51.19
        ' The tube nozzle mass flows repeat the 149000 lb/h tube flow rate, and the nozzle
        ' densities repeat the 51.19 fluid density.
        Design1Steps.T_MassFrINTextBox.Text = 149000.0
        Design1Steps.T_MassFrOUTTextBox.Text = 149000.0

        'SHELL SIDE PROPERTIES
        Design1Steps.S_FrictionFactorTextbox.Text = FormatNumber(0.0045D, 4)
        Design1Steps.S_ignoreCheckBox.Checked = False
        Design1Steps.S_NozzleDiamINTextbox.Text = 4.0
        Design1Steps.S_NozzleDiamOUTTextbox.Text = 4.0
        Design1Steps.S_DensTempINTextBox.Text = 45.57
        Design1Steps.S_DensTempOUTTextBox.Text = 45.57
        ' This is the heat balance worked by hand: 149000 × 0.49 × (170 − 100) = 5110700, divided
        ' by 0.605 × (390 − 200) = 114.95, gives about 44460.2.
        Design1Steps.S_MassFrINTextBox.Text = 44460.2
        Design1Steps.S_MassFrOUTTextBox.Text = 44460.2
        Design1Steps.S_MaterialConstructionCombo.Text = "Carbon Steel"
        Design1Steps.S_CorrosionAllowanceTextbox.Text = 0.12
        Design1Steps.S_WorkingPressureTextbox.Text = 14.5
        ' The shell working temperature matches the kerosene inlet temperature of 390.
        Design1Steps.S_WorkingTemperatureTextbox.Text = 390.0
        Design1Steps.S_PermissibleStressTextbox.Text = 12328.21
        Design1Steps.S_CrownRadiousTextbox.Text = 10.0
        Design1Steps.S_KnuckleRadiusTextbox.Text = 0.6
        Design1Steps.S_InletOutletTextbox.Text = 4.0
        Design1Steps.S_OutletTextbox.Text = 4.0


        Design1Steps.T_MaterialConstructionTextbox.Text = "Carbon Steel"
        Design1Steps.T_CorrosionAllowanceTextbox.Text = 0.12
        Design1Steps.T_WorkingPressureTextbox.Text = 14.5
        ' The tube working temperature matches the crude inlet temperature of 100, not its outlet
        ' temperature of 170.
        Design1Steps.T_WorkingTempTextbox.Text = 100.0
        Design1Steps.T_MeanDiameterGasketTextbox.Text = 3.9
        Design1Steps.T_PErmissibleStressTextbox.Text = 12328.21

        Design1Steps.ChannelMaterialConstructionTextBox.Text = "Carbon Steel"
        Design1Steps.ChannelPermissibleStressText.Text = 12328.21
        Design1Steps.ChannelCorrosionAllawanceTextbox.Text = 0.12

        'ENERGY EQUATION
        Design1Steps.BoltedFullRadiobutton.Checked = True
        ' The Frank pressure-drop method is chosen and Kern is cleared explicitly.
        Design1Steps.FrankPDRadioButton.Checked = True
        Design1Steps.KernPDRadioButton.Checked = False
        Design1Steps.JshellTextBox.Text = FormatNumber(0.85D, 2)
        Design1Steps.JheadTextBox.Text = FormatNumber(0.85D, 2)
        Design1Steps.T_VelSettingTextBox.Text = 10
        Design1Steps.S_VelSettingTextBox.Text = 10

        Design1Steps.ChannelNozzlesOutletTextbox.Text = 4.0
        Design1Steps.ChannelNozzlesInletTextbox.Text = 4.0
        Design1Steps.SettingDesignPressureTextbox.Text = 10
        Design1Steps.SettingDesignTempTextbox.Text = 5

        'RATING ANALYSE
        Design1Steps.BaffleSpacingFactorTextBox.Text = FormatNumber(0.2, 1)

        ' These set the same velocity values as the energy-equation block above, so the result
        ' does not change.
        Design1Steps.T_VelSettingTextBox.Text = 10
        Design1Steps.S_VelSettingTextBox.Text = 10
        Design1Steps.UwithinTextBox.Text = 30 'From 30% to 300%
        Design1Steps.OverdesignTextBox.Text = 15 'From 15 to 50%

    End Function
End Module
