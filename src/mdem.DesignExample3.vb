' Loads one fixed SI-unit demonstration case into the program's forms by writing straight into the
' controls of StartupForm, NewProjectForm and Design1Steps, as if a user had typed it. The values
' go in the order the forms are laid out: startup options, project header, fluid data for the S_
' and T_ groups, geometry, coefficients, pressure-drop data, mechanical data, and finally design
' settings. Nothing is calculated or validated here; the values only take effect when the code
' that reads these controls runs, and the function's own result is always Nothing.
Partial Module mdem
    Function DesignExample3()
        ' The return value carries no data, so callers rely only on the side effects on the form
        ' controls.
        DesignExample3 = Nothing

        ' Each alternative option is cleared explicitly, so the startup choice ends up as new
        ' design in SI units even if these radio buttons do not share one container.
        StartupForm.NewDesignRadioButton.Checked = True
        StartupForm.SIOption.Checked = True
        StartupForm.NewRatingRadioButton.Checked = False
        StartupForm.USOption.Checked = False

        NewProjectForm.CompanyText.Text = "Company name"
        NewProjectForm.ProjectNameTextbox.Text = "Software Demonstration"
        NewProjectForm.EngineerTextbox.Text = "Engineer"
        NewProjectForm.ProjectNumberTextBox.Text = "PXXXXXX"
        ' The date is taken from the clock on each run, so only this field differs between two
        ' loads of the demo.
        NewProjectForm.DateTextbox.Value = System.DateTime.Today

        NewProjectForm.ItemTagTextbox.Text = "HEXXX-XX"
        NewProjectForm.DescriptionTextbox.Text = "Demo Design Example - SI Units"
        NewProjectForm.RevisionTextbox.Text = "XX"
        NewProjectForm.RemarksTextBox.Text = "SI-Units"

        Design1Steps.S_FluidNameText.Text = "Clean Water"
        Design1Steps.S_PhaseCombo.Text = "Liquid"
        ' Numeric literals assigned to Text are converted to strings with the current culture, so
        ' on a comma-decimal system 32.0 shows as "32" and 995.9 as "995,9".
        Design1Steps.S_T1Text.Text = 32.0#
        Design1Steps.S_T2Text.Text = 25.0#
        Design1Steps.S_FlowRateText.Text = 180000
        Design1Steps.S_FlowRateUnitCombo.Text = "kg/h"

        Design1Steps.T_FluidNameText.Text = "Brackish water"
        Design1Steps.T_PhaseCombo.Text = "Liquid"
        Design1Steps.T_T1Text.Text = 20.0#
        ' No T_T2 value is written; the tick box takes its place, and CalcTubeSideFlowCheck is
        ' ticked while a tube-side flow is still filled in below.
        Design1Steps.T_CalcT2Check.Checked = True
        Design1Steps.CalcTubeSideFlowCheck.Checked = True

        Design1Steps.T_FlowRateText.Text = 540000.0#
        Design1Steps.T_FlowRateUnitCombo.Text = "kg/h"

        Design1Steps.S_CpText.Text = 4179.0#
        Design1Steps.TypeCombobox.Text = "Segmental"

        Design1Steps.S_KText.Text = FormatNumber(0.612, 3)
        ' FormatNumber rounds to the given number of decimals, so 0.000815 is shown as "0.0008"
        ' and 0.001002 on the T_ side as "0.0010"; the digits dropped here are not kept anywhere
        ' else.
        Design1Steps.S_ViscText.Text = FormatNumber(0.000815D, 4)
        Design1Steps.S_IgnoreViscWCheckBox.Checked = True
        Design1Steps.S_DensityText.Text = 995.9
        Design1Steps.S_PrCalcCheck.Checked = True

        Design1Steps.S_FoulingText.Text = FormatNumber(0.00009D, 5)

        Design1Steps.S_PMaxText.Text = 70000.0#

        Design1Steps.T_CpText.Text = 4182.0#
        Design1Steps.T_KText.Text = FormatNumber(0.598, 3)
        Design1Steps.T_ViscText.Text = FormatNumber(0.001002D, 4)
        Design1Steps.T_IgnoreViscWCheckBox.Checked = True
        Design1Steps.T_DensityText.Text = 998.0#
        Design1Steps.T_PrCalcCheck.Checked = True

        Design1Steps.T_FoulingText.Text = FormatNumber(0.00018D, 5)
        Design1Steps.T_PMaxText.Text = 70000.0#

        Design1Steps.UassText.Text = 1150.0#

        Design1Steps.ExchangerTypeCombo.Text = "Fixed-tube plate"
        Design1Steps.ShellPassesText.Text = 1
        Design1Steps.TubePassesText.Text = 1
        ' The geometry is in millimetres: 787.4 is 31 × 25.4, and the pitch of 25.4 over the 19 mm
        ' outside diameter gives a ratio of about 1.34.
        Design1Steps.DsText.Text = 787.4
        Design1Steps.ODText.Text = 19.0#
        Design1Steps.PtText.Text = 25.4
        Design1Steps.LText.Text = 5.5
        Design1Steps.BWGText.Text = 16
        ' 1.651 mm equals 0.065 in, which is the wall thickness of the BWG 16 gauge set on the
        ' line above, so the two entries agree.
        Design1Steps.TubeThicknessText.Text = FormatNumber(1.651, 3)
        Design1Steps.TubeArrangementCombo.Text = "Square"
        Design1Steps.CounterCurrentFlowRadiobutton.Checked = True
        Design1Steps.EnterTempCorrectionFactorRadiobutton.Checked = True
        Design1Steps.EnterTempCorrectionFactorTextbox.Text=0.97
        Design1Steps.BaffleCutaCombobox.Text = 25

        ' Both film coefficients are entered as 5000 instead of being calculated, and the radio
        ' buttons for the other choice are cleared explicitly.
        Design1Steps.T_EnterRadioButton.Checked = True
        Design1Steps.T_CalculateRadioButton.Checked = False
        Design1Steps.T_EnterHiTextBox.Text = 5000

        Design1Steps.S_EnterHoRadioButton.Checked = True
        Design1Steps.S_CalculateHoRadioButton.Checked = False
        Design1Steps.S_EnterHoTextBox.Text = 5000


        Design1Steps.MaterialConstructionTextbox.Text = "Chrome-Moly Steel"
        Design1Steps.MaterialThermalConductivityText.Text = 42

        Design1Steps.T_FrictionFactorTextbox.Text = FormatNumber(0.0042D, 4)
        Design1Steps.T_ignoreCheckBox.Checked = False
        Design1Steps.T_NozzleDiamINTextbox.Text = 200.0#
        Design1Steps.T_NozzleDiamOUTTextbox.Text = 200.0#
        Design1Steps.T_DensTempINTextBox.Text = 998.0#
        Design1Steps.T_DensTempOUTTextBox.Text = 998.0#
        ' The nozzle mass flows and densities repeat the T_ flow rate and density given earlier,
        ' 540000 kg/h and 998, so the pressure-drop inputs match the thermal inputs.
        Design1Steps.T_MassFrINTextBox.Text = 540000.0#
        Design1Steps.T_MassFrOUTTextBox.Text = 540000.0#

        Design1Steps.S_FrictionFactorTextbox.Text = FormatNumber(0.048D, 3)
        Design1Steps.S_ignoreCheckBox.Checked = False
        Design1Steps.S_NozzleDiamINTextbox.Text = 100.0#
        Design1Steps.S_NozzleDiamOUTTextbox.Text = 100.0#
        Design1Steps.S_DensTempINTextBox.Text = 995.9
        Design1Steps.S_DensTempOUTTextBox.Text = 995.9
        ' These repeat the S_ flow of 180000 kg/h and the density of 995.9 in the same way.
        Design1Steps.S_MassFrINTextBox.Text = 180000.0#
        Design1Steps.S_MassFrOUTTextBox.Text = 180000.0#

        Design1Steps.S_MaterialConstructionCombo.Text = "Carbon Steel"
        Design1Steps.S_CorrosionAllowanceTextbox.Text = 3
        Design1Steps.S_WorkingPressureTextbox.Text = 10
        Design1Steps.S_WorkingTemperatureTextbox.Text = 30.0#
        Design1Steps.S_PermissibleStressTextbox.Text = 85.0#
        Design1Steps.S_CrownRadiousTextbox.Text = 600.0#
        Design1Steps.S_KnuckleRadiusTextbox.Text = 36.0#
        Design1Steps.S_InletOutletTextbox.Text = 100.0#
        Design1Steps.S_OutletTextbox.Text = 100.0#

        Design1Steps.T_MaterialConstructionTextbox.Text = "Carbon Steel"
        Design1Steps.T_CorrosionAllowanceTextbox.Text = 3
        Design1Steps.T_WorkingPressureTextbox.Text = 10
        Design1Steps.T_WorkingTempTextbox.Text = 20.0#
        Design1Steps.T_MeanDiameterGasketTextbox.Text = 100.0#
        Design1Steps.T_PErmissibleStressTextbox.Text = 85.0#

        Design1Steps.ChannelMaterialConstructionTextBox.Text = "Carbon Steel"
        Design1Steps.ChannelPermissibleStressText.Text = 85.0#
        Design1Steps.ChannelCorrosionAllawanceTextbox.Text = 3
        Design1Steps.BoltedFullRadiobutton.Checked = True

        Design1Steps.FrankPDRadioButton.Checked = True
        Design1Steps.KernPDRadioButton.Checked = False

        ' Both joint factors are set to 0.85, which FormatNumber shows as "0.85".
        Design1Steps.JshellTextBox.Text = FormatNumber(0.85D, 2)
        Design1Steps.JheadTextBox.Text = FormatNumber(0.85D, 2)

        Design1Steps.T_VelSettingTextBox.Text = 3
        Design1Steps.S_VelSettingTextBox.Text = 1

        Design1Steps.ChannelNozzlesOutletTextbox.Text = 200.0#
        Design1Steps.ChannelNozzlesInletTextbox.Text = 200.0#

        Design1Steps.SettingDesignPressureTextbox.Text = 10
        Design1Steps.SettingDesignTempTextbox.Text = 5

        ' FormatNumber(0.2, 1) gives "0.2" for the baffle spacing factor, while UwithinTextBox and
        ' OverdesignTextBox receive the whole numbers 30 and 15.
        Design1Steps.BaffleSpacingFactorTextBox.Text = FormatNumber(0.2, 1)
        Design1Steps.T_VelSettingTextBox.Text = 3
        Design1Steps.S_VelSettingTextBox.Text = 1
        Design1Steps.UwithinTextBox.Text = 30
        Design1Steps.OverdesignTextBox.Text = 15

    End Function

End Module
