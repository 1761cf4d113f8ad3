Partial Module mdem
#Region "Other Examples"

    ''' <summary>
    ''' Only CalAction values 1, 2 and 3 do anything; any other value leaves the form unchanged.
    ''' </summary>
    Function DesignExample5_Ans(ByVal CalAction As Integer)
        '*******************************************************************************
        '*** Design Example 5A (6E) / Example 5.5 (6E SI) / Example 5.4 (2E) ***********
        '*******************************************************************************
        If CalAction = 1 Then
            'Setting TubeSide Fluid
            rate.T_DITextbox.Text = FormatNumber(0.902, 3)
            rate.CLLabel.Text = FormatNumber(0.25, 3)
            rate.TubeSideFluidLabel.Text = "Liquid B"
            rate.T_VolumetricFlowLabel.Text = FormatNumber(1.38, 3)
            rate.T_VelocityLabel.Text = FormatNumber(3.832, 3)
            ' The Integer is implicitly converted to Text, as are the limits of 10 below.
            rate.T_NoofTubeperPassLabel.Text = 81 'Fixed
            rate.T_CrosssectionalAreaLabel.Text = Format(0.00444, "Scientific")
            rate.T_AreaperPassLabel.Text = Format(0.359, "Scientific")
            ' Scientific format gives "2.81E+04", the value echoed in the T_RePrLabel text.
            rate.T_ReynoldNoLabel.Text = Format(28100.0, "Scientific")
            rate.T_PrandtlNoLabel.Text = FormatNumber(6.571, 3)
            'Setting ShellSide Fluid
            rate.ShellSideFluidLabel.Text = "Liquid A"
            rate.S_VolumetricFlowLabel.Text = Format(0.788, "Scientific")
            rate.S_VelocityLabel.Text = FormatNumber(2.956, 3)
            rate.S_AreacrossflowLabel.Text = Format(0.267, "Scientific")
            rate.S_BaffleSpacingLabel.Text = FormatNumber(12, 3)
            rate.S_DeLabel.Text = FormatNumber(0.987, 3)
            rate.S_ReynoldnumberLabel.Text = Format(28200.0, "Scientific")
            rate.S_PrandtlNumberLabel.Text = FormatNumber(5.514, 3)
            rate.ExchangerTypeCombobox.Text = "Fixed-tube plate"
            rate.T_TubeArrangementTextbox.Text = "Square"

            'Inputing the RePr Correlations
            rate.T_RePrLabel.Text = "Re = 2.81E+04 Pr = 6.571"
            ' Hard-coded text must match the formatted values: 28200 in Scientific gives
            ' "2.82E+04", and Pr is 5.514.
            rate.S_RePrLabel.Text = "Re = 2.82E+04 Pr = 5.514"
        End If


        'Designing the HX

        If CalAction = 2 Then 'Design the TubeSide Heat exchanger
            ' Nu is given directly, so the j factor box is hidden.
            rate.T_JhTextBox.Visible = False
            '** Determining the j factor using Example 5.12
            '******* Nusselt number and heat transfer Coefficient **********
            ' Setting the list's Text selects an item only if this exact string is in the list.
            rate.TubeCorrelationsListBox.Text = "Nu = f/2 * (Re - 1000) * Pr / 1 + 12.7 * [(f/2)^0.5] * [(Pr^0.67) - 1]"
            rate.T_NuTextBox.Text = FormatNumber(142.12, 3)
            rate.T_CalculateRadioButton.Checked = True
            rate.HeatTransferCoeff_hi_Label.Text = FormatNumber(661.756, 3)
            'Re = 2.81E+04 Pr = 6.57 

        End If
        If CalAction = 3 Then  'Design the ShellSide heat exchanger

            '***** determining the Heat Transfer Coefficient on Shellside, using ideal tube bank method with 25% baffle cut
            '****** u / u wall = 1 for liquids
            '************ from fig 5.9b getting Jh by extrapolation
            rate.S_JhTextBox.Visible = False
            rate.ShellSideCorrelationListBox.Text = "Nu = 0.491 * [Re^0.51] * [Pr^0.33] * [u/u wall]^0.14"
            rate.S_NuTextBox.Text = FormatNumber(160.47, 3)
            rate.S_CalculateHoRadioButton.Checked = True
            rate.S_CalculateHoLabel.Text = FormatNumber(682.851, 3)
            '*** Determining the the LMTD Temperature difference parameters
            rate.LMTDLabel.Text = FormatNumber(12.493, 3)
            rate.ThermalCapacityRatioLabel.Text = FormatNumber(0.571, 3)
            rate.RNofTransferUnitsLabel.Text = FormatNumber(0.933, 3)
            rate.EffectivenessLabel.Text = FormatNumber(0.534, 3)
            ' Three decimals on a whole-number duty only add ".000".
            rate.R_DutyLabel.Text = FormatNumber(3168174, 3)
            rate.R_HTALabel.Text = FormatNumber(678.584, 3)

            '*** Determining the Exit Temil parameters
            rate.ColdSideFluidLabel.Text = "Liquid B"
            rate.ColdsideOutletTemLabel.Text = FormatNumber(78.265, 3)
            rate.HotSideFluidLabel.Text = "Liquid A"
            rate.HotOutsideOutletTempLabel.Text = FormatNumber(77.073, 3)

            '*** Determining the Overall Heat Transfer Coefficient
            rate.R_OverallHTCDEsignLabel.Text = FormatNumber(242.58, 3)
            rate.R_OverallHTCDCleanLabel.Text = FormatNumber(335.441, 3)


            ' Shown to five places because three would round it to 0.001. It equals 1/242.58 -
            ' 1/335.441 = 0.00412 - 0.00298 = 0.00114, so it must follow both overall
            ' coefficients.
            rate.RdLabel.Text = FormatNumber(0.00114, 5)
            ' 0.719 + 0.004 = 0.723, matching 242.58 / 335.441 = 0.723, the design-to-clean
            ' coefficient ratio.
            rate.CFLabel.Text = FormatNumber(0.719 + 0.004, 3)

            rate.S_PressureDropLabel.Text = FormatNumber(7.22, 3)
            rate.S_MaxPDLabel.Text = 10

            'Pressuredrop conditions at the Tubeside
            rate.T_PressureDropLabel.Text = FormatNumber(1.04, 3)
            rate.T_MaxPDLabel.Text = 10


        End If


    End Function
#End Region

End Module
