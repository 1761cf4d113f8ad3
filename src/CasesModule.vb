''' <summary>
''' Builds and fills a side-by-side comparison grid for heat-exchanger calculation cases, copying
''' each case from the current text shown on the Design1Steps form or the rate form. Each mode has a
''' create method that empties the grid and writes the fixed row labels into column 0. Its
''' AddCasetoGrid method then appends one column and fills it by fixed row index, and its
''' RefreshCaseinGrid method rewrites an existing column the same way. The row indexes used by each
''' add and refresh pair must match the label order of the create method for that mode: 124 rows (0
''' to 123) for design and 67 rows (0 to 66) for rate. Adding a case also puts its column name into
''' CasesForm.ComboBox2.
''' </summary>
Module CasesModule

    ''' <summary>
    ''' Resets the grid to the design-mode layout. It removes every row and column, creates one
    ''' label column, and adds 124 label rows in a fixed order. AddCasetoGrid_design and
    ''' RefreshCaseinGrid_design write to these rows by position, so inserting, removing or
    ''' reordering a label here moves every value written below that point into the wrong row.
    ''' </summary>
    Public Function creategridcasevaribles_design(ByVal n As DataGridView)
        ' Rows are cleared before columns so that no rows are left over with no columns to hold
        ' them. Any case columns added earlier are removed here too.
        n.Rows.Clear()
        n.Columns.Clear()
        ' This label column sits at index 0. Case columns therefore start at index 1, which is why
        ' AddCasetoGrid_design can use ColumnCount directly as the new column's index.
        n.Columns.Add("Col1", "Description")
        ' Row 0. Section banners like this one get an empty string in every case column, so each
        ' banner row index also appears as a blank assignment in the add and refresh methods.
        n.Rows.Add("== SHELL SIDE DATA ==")
        ' Rows 1 to 14 hold the shell-side fluid and its physical properties. The "== Physical
        ' Properties ==" banner inside this block sits at row 7.
        n.Rows.Add("Fluid Name:  ")
        n.Rows.Add("State:  ")
        n.Rows.Add("Temperature From:  ")
        n.Rows.Add("Temperature To:  ")
        n.Rows.Add("Temperature Average:  ")
        n.Rows.Add("Flow rate:  ")
        n.Rows.Add("== Physical Properties ==")
        n.Rows.Add("Specific Heat Capacity:  ")
        n.Rows.Add("Thermal Conductivity:  ")
        n.Rows.Add("Viscosity:  ")
        n.Rows.Add("Viscosity at wall:  ")
        n.Rows.Add("Prandtl Number:  ")
        n.Rows.Add("Fouling Factor:  ")
        n.Rows.Add("Specific Enthalpy:  ")

        ' Row 15 starts the tube-side block. It runs to row 30, with its own property banner at
        ' row 23.
        n.Rows.Add("== TUBE SIDE DATA ==")
        n.Rows.Add("Fluid Name:  ")
        n.Rows.Add("State:  ")
        n.Rows.Add("Temperature From:  ")
        n.Rows.Add("Temperature To:  ")
        n.Rows.Add("Temperature Average:  ")
        ' This row appears only in the tube-side block. That makes the tube block one row longer
        ' than the shell block, so the shell and tube offsets are not a fixed 15 apart after this
        ' point: tube flow rate is row 22, while shell flow rate is row 6.
        n.Rows.Add("Tube Wall Temperature: ")
        n.Rows.Add("Flow rate:  ")
        n.Rows.Add("== Physical Properties ==")
        n.Rows.Add("Specific Heat Capacity:  ")
        n.Rows.Add("Thermal Conductivity:  ")
        n.Rows.Add("Viscosity:  ")
        n.Rows.Add("Viscosity at wall:  ")
        n.Rows.Add("Prandtl Number:  ")
        n.Rows.Add("Fouling Factor:  ")
        n.Rows.Add("Specific Enthalpy:  ")

        ' Row 31 starts the exchanger geometry block, which fills rows 32 to 53.
        n.Rows.Add("== EXCHANGER DATA ==")
        n.Rows.Add("Exchanger Type:  ")
        n.Rows.Add("Number of Shell passes:  ")
        n.Rows.Add("Number of Tube passes:  ")
        n.Rows.Add("Tube External Diameter:  ")
        n.Rows.Add("Tube Internal Diameter:  ")
        n.Rows.Add("Tube Hole Diameter:  ")
        n.Rows.Add("BWG:  ")
        n.Rows.Add("Tube Length:  ")
        n.Rows.Add("Tube Thickness:  ")
        n.Rows.Add("Tube Pitch:  ")
        n.Rows.Add("Tube Arrangement:  ")
        n.Rows.Add("Tube to Tube Clearance:  ")
        n.Rows.Add("Shell Internal Diameter:  ")
        n.Rows.Add("Shell Thickness:  ")
        n.Rows.Add("Shell External Diameter:  ")
        n.Rows.Add("Bundle Diameter:  ")
        n.Rows.Add("Bundle to Shell Clearance:  ")
        n.Rows.Add("Number of Tubes:  ")
        n.Rows.Add("Number of Tubes per Pass:  ")
        n.Rows.Add("Tube Cross Sectional Area:  ")
        n.Rows.Add("Area per pass:  ")
        n.Rows.Add("Area for Cross Flow:  ")

        ' Row 54 is the baffle banner, and baffle values fill rows 55 to 60.
        n.Rows.Add("== BAFFLES ==")
        n.Rows.Add("Baffle Cut:  ")
        n.Rows.Add("Baffle Type:  ")
        n.Rows.Add("Number of Baffles:  ")
        n.Rows.Add("Baffle Spacing:  ")
        n.Rows.Add("Baffle Diameter:  ")
        n.Rows.Add("Minimum Thickness:  ")

        ' Row 61 is the tie rod banner. The tie rod count and diameter are rows 62 and 63.
        n.Rows.Add("== TIE RODS ==")
        n.Rows.Add("Number of Tie Rods:  ")
        n.Rows.Add("Tie Rod Diameter: ")


        ' Row 64 starts the thermal block. It runs through row 91 and ends with the four
        ' pressure-drop rows, 88 to 91.
        n.Rows.Add("== THERMAL CALCULATIONS ==")
        n.Rows.Add("LMTD: ")
        n.Rows.Add("True Temperature Difference: ")
        n.Rows.Add("Heat Transfer Area: ")
        n.Rows.Add("Duty: ")
        ' Duty (row 68) and Amended Duty (row 69) are separate rows. The add and refresh methods
        ' fill only one of them per call, depending on a check box.
        n.Rows.Add("Amended Duty: ")
        n.Rows.Add("Tube side Volumetric flow: ")
        n.Rows.Add("Shell side Volumetric flow: ")
        n.Rows.Add("Tube side Velocity: ")
        n.Rows.Add("Shell side Velocity: ")
        n.Rows.Add("Tube side Heat Transfer Coefficient: ")
        n.Rows.Add("Shell side Heat Transfer Coefficient: ")
        ' Row 76 has an empty label and acts as a visual gap. The case columns also get an empty
        ' string here.
        n.Rows.Add("")
        n.Rows.Add("Material of Construction: ")
        n.Rows.Add("Design Overall Coefficient: ")
        n.Rows.Add("Assumed Overall Coefficient: ")
        n.Rows.Add("Clean Overall Coefficient: ")
        n.Rows.Add("Required Overall Coefficient: ")
        n.Rows.Add("Effectiveness: ")
        n.Rows.Add("Number of Transfer Units: ")
        n.Rows.Add("Thermal Capacity Ratio: ")
        n.Rows.Add("Scale Resistance: ")
        n.Rows.Add("Over Design: ")
        n.Rows.Add("Over Surface: ")
        n.Rows.Add("Tube side pressure drop: ")
        n.Rows.Add("Tube side pressure drop (Maximum): ")
        n.Rows.Add("Shell side pressure drop ")
        n.Rows.Add("Shell side pressure drop (Maximum)")

        ' Row 92 starts the mechanical block. It holds the shell side (rows 93 to 106) and then
        ' the tube side (rows 107 to 123).
        n.Rows.Add("== MECHANICAL ==")
        ' Rows 93, 101, 107 and 116 are sub-headings that carry no value. The add and refresh
        ' methods write the same heading text into the case column instead of a blank.
        n.Rows.Add("Shell side: ")
        n.Rows.Add("Material of Construction: ")
        n.Rows.Add("Permissible Stress: ")
        n.Rows.Add("Corrosion allowance: ")
        n.Rows.Add("Working pressure: ")
        n.Rows.Add("Design pressure: ")
        n.Rows.Add("Working Temperature: ")
        n.Rows.Add("Design Temperature: ")
        ' Row 101 is the head sub-heading, with head thickness through nozzle thickness in rows
        ' 102 to 106.
        n.Rows.Add("== Head ==")
        n.Rows.Add("Head Thickness: ")
        n.Rows.Add("Crown Radius: ")
        n.Rows.Add("Knuckle Radius: ")
        n.Rows.Add("Nozzles Diameter (Inlet/Outlet): ")
        n.Rows.Add("Nozzles Thickness: ")

        ' Row 107 starts the tube-side mechanical data. The material row that follows is row 108.
        n.Rows.Add("Tube side: ")
        n.Rows.Add("Material of Construction: ")
        n.Rows.Add("Permissible Stress")
        n.Rows.Add("Corrosion allowance: ")
        n.Rows.Add("Working pressure: ")
        n.Rows.Add("Design pressure: ")
        n.Rows.Add("Working Temperature: ")
        n.Rows.Add("Design Temperature: ")
        n.Rows.Add("Mean Diameter of Gasket: ")
        ' Row 116 is the channel sub-heading, and channel values fill rows 117 to 122.
        n.Rows.Add("Channel & Channel Cover ")
        n.Rows.Add("Channel Thickness: ")
        n.Rows.Add("Material of Construction: ")
        n.Rows.Add("Corrosion allowance")
        n.Rows.Add("Permissible Stress")
        n.Rows.Add("Nozzles Diameter (Inlet/Outlet): ")
        n.Rows.Add("Nozzles Thickness: ")
        ' Row 123 is the last row. It is also the highest index written by the design add and
        ' refresh methods.
        n.Rows.Add("Tube Sheet Thickness")
        ' The function has no declared return type and always returns Nothing. Callers gain
        ' nothing from its result, and the grid change is its only effect.
        Return Nothing
    End Function

    ''' <summary>
    ''' Appends a new case column to a grid already laid out by creategridcasevaribles_design. It
    ''' copies the current Design1Steps display text into rows 0 to 123 of that column, so the grid
    ''' must already hold at least 124 rows. On a grid built for rate mode, the first row index
    ''' above 66 is out of range and raises an exception.
    ''' </summary>
    Public Function AddCasetoGrid_design(ByVal n As DataGridView, ByVal CaseName As String)
        Dim m As Integer
        ' ColumnCount is read before the new column exists, so it equals the new column's index.
        ' For example, with only the label column present ColumnCount is 1, the new column becomes
        ' "Case1" at index 1, and its header reads "Case 1 - " followed by CaseName.
        m = n.ColumnCount
        Dim cname As String = "Case" & m
        ' The internal name is built from the column index, and this same name is later listed in
        ' CasesForm.ComboBox2. The number in the name is how a case can be matched back to a
        ' column index for RefreshCaseinGrid_design.
        n.Columns.Add(cname, "Case " & m & " - " & CaseName)

        ' Banner rows get an empty string rather than being left unset, so the whole column holds
        ' values.
        n.Rows(0).Cells(m).Value = ""

        ' Every cell stores a snapshot of the form's current text, not a link to it. Later edits
        ' on Design1Steps change a case column only through RefreshCaseinGrid_design.
        n.Rows(1).Cells(m).Value = Design1Steps.S_FluidNameText.Text
        n.Rows(2).Cells(m).Value = Design1Steps.S_PhaseCombo.Text
        ' Each value is joined to its unit with one space. For example, a T1 text of "80" and a
        ' unit text of "u" give "80 u". An empty text box still yields a space followed by the
        ' unit.
        n.Rows(3).Cells(m).Value = Design1Steps.S_T1Text.Text & " " & Design1Steps.S_TempUnitCombo.Text
        n.Rows(4).Cells(m).Value = Design1Steps.S_T2Text.Text & " " & Design1Steps.S_TempUnitCombo.Text
        n.Rows(5).Cells(m).Value = Design1Steps.S_AverageTempLabel.Text & " " & Design1Steps.S_TempUnitCombo.Text
        n.Rows(6).Cells(m).Value = Design1Steps.S_FlowRateText.Text & " " & Design1Steps.S_FlowRateUnitCombo.Text

        n.Rows(7).Cells(m).Value = ""

        ' Property units come from the shared units members rather than from combo boxes on the
        ' form. Both the shell and tube property rows use the same unit strings.
        n.Rows(8).Cells(m).Value = Design1Steps.S_CpText.Text & " " & units.SpecificHeatCapacityUnit
        n.Rows(9).Cells(m).Value = Design1Steps.S_KText.Text & " " & units.ThermalConductivityUnit
        n.Rows(10).Cells(m).Value = Design1Steps.S_ViscText.Text & " " & units.ViscocityUnit
        n.Rows(11).Cells(m).Value = Design1Steps.S_ViscWTextBox.Text & " " & units.ViscocityUnit
        ' The Prandtl number is written with no unit suffix, so this cell is the bare text box
        ' value.
        n.Rows(12).Cells(m).Value = Design1Steps.S_PrText.Text
        n.Rows(13).Cells(m).Value = Design1Steps.S_FoulingText.Text & " " & units.FoulingFactorUnit
        n.Rows(14).Cells(m).Value = Design1Steps.S_HText.Text & " " & units.SpecificEnthalpyUnit

        n.Rows(15).Cells(m).Value = ""

        n.Rows(16).Cells(m).Value = Design1Steps.T_FluidNameText.Text
        n.Rows(17).Cells(m).Value = Design1Steps.T_PhaseCombo.Text
        n.Rows(18).Cells(m).Value = Design1Steps.T_T1Text.Text & " " & Design1Steps.T_TempUnitCombo.Text
        n.Rows(19).Cells(m).Value = Design1Steps.T_T2Text.Text & " " & Design1Steps.T_TempUnitCombo.Text
        n.Rows(20).Cells(m).Value = Design1Steps.T_AverageTempLabel.Text & " " & Design1Steps.T_TempUnitCombo.Text
        ' Tube wall temperature takes both its number and its unit from labels on the form, not
        ' from the tube temperature unit combo.
        n.Rows(21).Cells(m).Value = Design1Steps.TwLabel.Text & " " & Design1Steps.TwUnitLabel.Text
        n.Rows(22).Cells(m).Value = Design1Steps.T_FlowRateText.Text & " " & Design1Steps.T_FlowRateUnitCombo.Text

        n.Rows(23).Cells(m).Value = ""

        n.Rows(24).Cells(m).Value = Design1Steps.T_CpText.Text & " " & units.SpecificHeatCapacityUnit
        n.Rows(25).Cells(m).Value = Design1Steps.T_KText.Text & " " & units.ThermalConductivityUnit
        n.Rows(26).Cells(m).Value = Design1Steps.T_ViscText.Text & " " & units.ViscocityUnit
        n.Rows(27).Cells(m).Value = Design1Steps.T_ViscWTextBox.Text & " " & units.ViscocityUnit
        n.Rows(28).Cells(m).Value = Design1Steps.T_PrText.Text
        n.Rows(29).Cells(m).Value = Design1Steps.T_FoulingText.Text & " " & units.FoulingFactorUnit
        n.Rows(30).Cells(m).Value = Design1Steps.T_HText.Text & " " & units.SpecificEnthalpyUnit

        n.Rows(31).Cells(m).Value = ""
        ' Rows 32 to 34 are copied without units. Type and pass counts are shown exactly as typed
        ' or selected.
        n.Rows(32).Cells(m).Value = Design1Steps.ExchangerTypeCombo.Text
        n.Rows(33).Cells(m).Value = Design1Steps.ShellPassesText.Text
        n.Rows(34).Cells(m).Value = Design1Steps.TubePassesText.Text
        n.Rows(35).Cells(m).Value = Design1Steps.ODText.Text & " " & units.OutsideDiameterunit
        n.Rows(36).Cells(m).Value = Design1Steps.IDText.Text & " " & units.InsideDiameterUnit
        n.Rows(37).Cells(m).Value = Design1Steps.TubeHoleDiameterLabel.Text & " " & Design1Steps.TubeHoleDiameterUnitLabel.Text
        n.Rows(38).Cells(m).Value = Design1Steps.BWGText.Text
        n.Rows(39).Cells(m).Value = Design1Steps.LText.Text & " " & units.TubeLengthUnit
        n.Rows(40).Cells(m).Value = Design1Steps.TubeThicknessText.Text & " " & units.TubeThicknessUnit
        n.Rows(41).Cells(m).Value = Design1Steps.PtText.Text & " " & units.PitchUnit
        n.Rows(42).Cells(m).Value = Design1Steps.TubeArrangementCombo.Text
        ' Tube-to-tube clearance reuses the pitch unit, since both are lengths across the tube
        ' layout.
        n.Rows(43).Cells(m).Value = Design1Steps.CLLabel.Text & " " & units.PitchUnit

        n.Rows(44).Cells(m).Value = Design1Steps.DsText.Text & " " & units.ShellDiameterUnit

        ' When the adjust check box is ticked, the user's adjusted shell thickness replaces the
        ' computed one. Only one of the two values ever reaches row 45.
        If Design1Steps.AdjustShellThicknessCheckBox.Checked Then
            n.Rows(45).Cells(m).Value = Design1Steps.AdjustedShellThicknessText.Text & " " & Design1Steps.AdjustedShellThicknessUnitLabel.Text
        Else
            n.Rows(45).Cells(m).Value = Design1Steps.ShellThicknessLabel.Text & " " & Design1Steps.ShellThicknessUnitLabel.Text
        End If
        n.Rows(46).Cells(m).Value = Design1Steps.ODsLabel.Text & " " & Design1Steps.ODsUnitLabel.Text
        ' The bundle diameter is shown only when the estimate check box is ticked. Otherwise row
        ' 47 is set to an empty string, so no earlier value lingers in the cell.
        If Design1Steps.EstimateDsCheck.Checked Then
            n.Rows(47).Cells(m).Value = Design1Steps.DbCalcLabel.Text & " " & units.ShellDiameterUnit
        Else
            n.Rows(47).Cells(m).Value = ""
        End If

        ' In Visual Basic, comparing a string with Nothing treats Nothing as an empty string. This
        ' test is therefore true whenever the adjust text box holds any text, and that text then
        ' takes priority over the normal clearance value.
        If Design1Steps.AdjustClearanceText.Text <> Nothing Then
            n.Rows(48).Cells(m).Value = Design1Steps.AdjustClearanceText.Text & " " & units.ShellDiameterUnit
        Else
            n.Rows(48).Cells(m).Value = Design1Steps.ClearanceText.Text & " " & units.ShellDiameterUnit
        End If
        ' The typed tube count wins when the adjust check box is ticked; otherwise the computed
        ' label is used. The " Tubes" suffix is appended in both cases.
        If Design1Steps.AdjustNumberofTubeCheckbox.Checked Then
            n.Rows(49).Cells(m).Value = Design1Steps.NumberofTubesTextbox.Text & " Tubes"
        Else
            n.Rows(49).Cells(m).Value = Design1Steps.NumberofTubesLabel.Text & " Tubes"
        End If
        ' The per-pass tube count always comes from the calculated label, even when the total tube
        ' count was typed by hand above.
        n.Rows(50).Cells(m).Value = Design1Steps.NumberofTubeperPassLabel.Text & " Tubes"
        n.Rows(51).Cells(m).Value = Design1Steps.TubeCrossSectAreaLabel.Text & " " & units.AreaUnit
        n.Rows(52).Cells(m).Value = Design1Steps.AreaperPassLabel.Text & " " & units.AreaUnit
        n.Rows(53).Cells(m).Value = Design1Steps.AreaforCrossFlowLabel.Text & " " & units.AreaUnit

        n.Rows(54).Cells(m).Value = ""
        n.Rows(55).Cells(m).Value = Design1Steps.BaffleCutaCombobox.Text
        n.Rows(56).Cells(m).Value = Design1Steps.TypeCombobox.Text
        n.Rows(57).Cells(m).Value = Design1Steps.NumberofBafflesLabel.Text
        ' Baffle spacing uses the typed value when the change check box is ticked and the
        ' calculated spacing otherwise. Both paths add the same unit.
        If Design1Steps.ChecktoChangeCheckbox.Checked Then
            n.Rows(58).Cells(m).Value = Design1Steps.BaffleSpacingTextbox.Text & " " & units.BaffleSpacingUnit
        Else
            n.Rows(58).Cells(m).Value = Design1Steps.CalcBaffleSpacingLabel.Text & " " & units.BaffleSpacingUnit
        End If
        n.Rows(59).Cells(m).Value = Design1Steps.BaffleDiameterLabel.Text & " " & units.ShellDiameterUnit
        n.Rows(60).Cells(m).Value = Design1Steps.MinThicknessLabel.Text & " " & Design1Steps.MinThicknessUnitLabel.Text

        n.Rows(61).Cells(m).Value = ""
        ' Tie rod count and diameter are copied as label text with no unit appended.
        n.Rows(62).Cells(m).Value = Design1Steps.MinNoTieRodsLabel.Text
        n.Rows(63).Cells(m).Value = Design1Steps.TieRodDiameterLabel.Text

        n.Rows(64).Cells(m).Value = ""

        ' LMTD and true temperature difference take their units from labels on the form rather
        ' than from units.
        n.Rows(65).Cells(m).Value = Design1Steps.LMTDLabel.Text & " " & Design1Steps.LMTUntiLabel.Text
        n.Rows(66).Cells(m).Value = Design1Steps.TrueTempDifferenceLabel.Text & " " & Design1Steps.TrueTempDifferenceUnitLabel.Text
        n.Rows(67).Cells(m).Value = Design1Steps.HeatTransferAreaLabel.Text & " " & units.AreaUnit
        ' Exactly one duty row is written per call: row 68 when the amend box is clear, or row 69
        ' when it is ticked. On a new column the unwritten row stays empty.
        If Not Design1Steps.AmendQCheck.Checked Then
            n.Rows(68).Cells(m).Value = Design1Steps.QLabel.Text & " " & units.DutyUnit
        End If
        If Design1Steps.AmendQCheck.Checked Then
            n.Rows(69).Cells(m).Value = Design1Steps.QAmendedLabel.Text & " " & units.DutyUnit
        End If
        n.Rows(70).Cells(m).Value = Design1Steps.TubeSideVolFlowLabel.Text & " " & units.VolumetricFlowUnit
        n.Rows(71).Cells(m).Value = Design1Steps.S_SideVolFlowLabel.Text & " " & units.VolumetricFlowUnit
        n.Rows(72).Cells(m).Value = Design1Steps.TubeSideVelocityLabel.Text & " " & units.VelocityUnit
        n.Rows(73).Cells(m).Value = Design1Steps.S_SideVelocityLabel.Text & " " & units.VelocityUnit
        ' Tube-side coefficient: the entered value is used when its radio button is selected, and
        ' the calculated label otherwise.
        If Design1Steps.T_EnterRadioButton.Checked Then
            n.Rows(74).Cells(m).Value = Design1Steps.T_EnterHiTextBox.Text & " " & units.HeatTransferCoefficientUnit
        Else
            n.Rows(74).Cells(m).Value = Design1Steps.HeatTransferCoeff_hi_Label.Text & " " & units.HeatTransferCoefficientUnit
        End If
        ' Shell-side coefficient follows the same rule, using its own radio button, entry box and
        ' calculated label.
        If Design1Steps.S_EnterHoRadioButton.Checked Then
            n.Rows(75).Cells(m).Value = Design1Steps.S_EnterHoTextBox.Text & " " & units.HeatTransferCoefficientUnit
        Else
            n.Rows(75).Cells(m).Value = Design1Steps.S_CalculateHoLabel.Text & " " & units.HeatTransferCoefficientUnit
        End If
        ' Row 76 matches the unlabeled gap row in the layout.
        n.Rows(76).Cells(m).Value = ""
        ' Row 77 is the tube material text box. The separate shell and tube mechanical materials
        ' come later, in rows 94 and 108.
        n.Rows(77).Cells(m).Value = Design1Steps.MaterialConstructionTextbox.Text
        n.Rows(78).Cells(m).Value = Design1Steps.UoCalcLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        n.Rows(79).Cells(m).Value = Design1Steps.UassText.Text & " " & units.OverallHeatTransferCoeeficientUnit
        n.Rows(80).Cells(m).Value = Design1Steps.CleanUoCalcLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        n.Rows(81).Cells(m).Value = Design1Steps.RequiredUreqLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        ' Effectiveness, NTU, capacity ratio, scale resistance, over-design and over-surface are
        ' copied as plain label text with no unit.
        n.Rows(82).Cells(m).Value = Design1Steps.EffectivenessLabel.Text
        n.Rows(83).Cells(m).Value = Design1Steps.NumberifTransferUnitsLabel.Text
        n.Rows(84).Cells(m).Value = Design1Steps.ThermalCapacityRatioLabel.Text
        n.Rows(85).Cells(m).Value = Design1Steps.RdLabel.Text
        n.Rows(86).Cells(m).Value = Design1Steps.OverDesignLabel.Text
        n.Rows(87).Cells(m).Value = Design1Steps.OverSurfaceLabel.Text


        ' Each pressure-drop row pairs a value label with its own unit label from the form, so the
        ' units follow whatever the form is showing.
        n.Rows(88).Cells(m).Value = Design1Steps.T_TotalPRessureDropLabel.Text & " " & Design1Steps.T_TotalPRessureDropUnitLabel.Text
        n.Rows(89).Cells(m).Value = Design1Steps.T_MaxPressureDropLabel.Text & " " & Design1Steps.T_MaxPressureDropUnitLabel.Text
        n.Rows(90).Cells(m).Value = Design1Steps.S_TotalPressureDropLabel.Text & " " & Design1Steps.S_TotalPressureDropLabelUnitLabel.Text
        n.Rows(91).Cells(m).Value = Design1Steps.S_MaxPressureDropLabel.Text & " " & Design1Steps.S_MaxPressureDropUnitLabel.Text

        n.Rows(92).Cells(m).Value = ""
        ' Sub-heading rows get their heading text written into the case column as a literal.
        n.Rows(93).Cells(m).Value = "Shell side"
        n.Rows(94).Cells(m).Value = Design1Steps.S_MaterialConstructionCombo.Text
        ' Permissible stress gets its unit from units.StressUnit. Corrosion allowance and
        ' pressures use unit labels on the form.
        n.Rows(95).Cells(m).Value = Design1Steps.S_PermissibleStressTextbox.Text & " " & units.StressUnit
        n.Rows(96).Cells(m).Value = Design1Steps.S_CorrosionAllowanceTextbox.Text & " " & Design1Steps.S_CorrosionAllowanceUnitLabel.Text
        n.Rows(97).Cells(m).Value = Design1Steps.S_WorkingPressureTextbox.Text & " " & Design1Steps.S_WorkingPressureUnitLabel.Text
        n.Rows(98).Cells(m).Value = Design1Steps.S_DesignPressureLabel.Text & " " & Design1Steps.S_DesignPressureUnitLabel.Text
        n.Rows(99).Cells(m).Value = Design1Steps.S_WorkingTemperatureTextbox.Text & " " & Design1Steps.S_WorkingTemperatureUnitLabel.Text
        n.Rows(100).Cells(m).Value = Design1Steps.S_DesignTempLabel.Text & " " & Design1Steps.S_DesignTempUnitLabel.Text
        ' Row 101 head sub-heading.
        n.Rows(101).Cells(m).Value = "Head"
        n.Rows(102).Cells(m).Value = Design1Steps.S_HeadThicknessLabel.Text & " " & Design1Steps.S_HeadThicknessUnitLabel.Text
        n.Rows(103).Cells(m).Value = Design1Steps.S_CrownRadiousTextbox.Text & " " & Design1Steps.S_CrownRadiousUnitLabel.Text
        n.Rows(104).Cells(m).Value = Design1Steps.S_KnuckleRadiusTextbox.Text & " " & Design1Steps.S_KnuckleRadiusUnitLabel.Text
        n.Rows(105).Cells(m).Value = Design1Steps.S_InletOutletTextbox.Text & " " & Design1Steps.S_InletOutletUnitLabel.Text
        n.Rows(106).Cells(m).Value = Design1Steps.S_NozzleThicknessLabel.Text & " " & Design1Steps.S_NozzleThicknessUnitLabel.Text

        ' Row 107 tube-side sub-heading.
        n.Rows(107).Cells(m).Value = "Tube side"
        n.Rows(108).Cells(m).Value = Design1Steps.T_MaterialConstructionTextbox.Text
        n.Rows(109).Cells(m).Value = Design1Steps.T_PErmissibleStressTextbox.Text & " " & units.StressUnit
        n.Rows(110).Cells(m).Value = Design1Steps.T_CorrosionAllowanceTextbox.Text & " " & Design1Steps.T_CorrosionAllowanceUnitLabel.Text
        n.Rows(111).Cells(m).Value = Design1Steps.T_WorkingPressureTextbox.Text & " " & Design1Steps.T_WorkingPressureUnitLabel.Text
        n.Rows(112).Cells(m).Value = Design1Steps.T_DesignPressureLabel.Text & " " & Design1Steps.T_DesignPressureUnitLabel.Text
        n.Rows(113).Cells(m).Value = Design1Steps.T_WorkingTempTextbox.Text & " " & Design1Steps.T_WorkingTempUnitLabel.Text
        n.Rows(114).Cells(m).Value = Design1Steps.T_DesignTempLabel.Text & " " & Design1Steps.T_DesignTempUnitLabel.Text
        n.Rows(115).Cells(m).Value = Design1Steps.T_MeanDiameterGasketTextbox.Text & " " & Design1Steps.T_MeanDiameterGasketUnitLabel.Text
        ' Row 116 channel sub-heading. The channel rows that follow use Channel-prefixed controls,
        ' except channel thickness and the nozzle thickness in row 122.
        n.Rows(116).Cells(m).Value = "Channel & Channel Cover"
        n.Rows(117).Cells(m).Value = Design1Steps.T_ChannelThicknessLabel.Text & " " & Design1Steps.T_ChannelThicknessUnitLabel.Text
        n.Rows(118).Cells(m).Value = Design1Steps.ChannelMaterialConstructionTextBox.Text
        n.Rows(119).Cells(m).Value = Design1Steps.ChannelCorrosionAllawanceTextbox.Text & " " & Design1Steps.ChannelCorrosionAllawanceUnitLAbel.Text
        n.Rows(120).Cells(m).Value = Design1Steps.ChannelPermissibleStressText.Text & " " & units.StressUnit
        n.Rows(121).Cells(m).Value = Design1Steps.ChannelNozzlesInletTextbox.Text & " " & Design1Steps.ChannelNozzlesInletUnitLabel.Text
        n.Rows(122).Cells(m).Value = Design1Steps.T_NozzleThicknessLabel.Text & " " & Design1Steps.T_NozzleThicknessUnitLabel.Text
        ' Row 123 is the last written row and matches the last label added by
        ' creategridcasevaribles_design.
        n.Rows(123).Cells(m).Value = Design1Steps.T_SheetThicknessLabel.Text & " " & Design1Steps.T_SheetThicknessUnitLabel.Text


        ' The column name goes into the case list on CasesForm. Because the number in "CaseN"
        ' equals the column index, a selection there can be turned back into the caseno argument
        ' of RefreshCaseinGrid_design. Nothing here checks whether the name is already in the
        ' list.
        CasesForm.ComboBox2.Items.Add(cname)
        ' The function always returns Nothing; its effects are the new column and the new combo
        ' item.
        Return Nothing
    End Function

    ''' <summary>
    ''' Appends a case column to a grid laid out by creategridcasevaribles_rate, filling rows 0 to
    ''' 66 from the rate form. The column index and name are derived exactly as in the design
    ''' version. This means the numeric suffix of the name equals the column index, and the same
    ''' name is added to CasesForm.ComboBox2 at the end.
    ''' </summary>
    Public Function AddCasetoGrid_rate(ByVal dg As DataGridView, ByVal CaseName As String)
        Dim caseno As Integer

        ' The column count before the add is the new index. For example, if the label column and
        ' two cases exist, caseno is 3 and the name is "Case3".
        caseno = dg.ColumnCount
        Dim cname As String
        cname = "Case" & caseno
        dg.Columns.Add(cname, "Case " & caseno & " - " & CaseName)
        ' The layout has fixed shell-side rows (1 to 11) and tube-side rows (13 to 23). This radio
        ' button decides which fluid goes where: when it is selected the hot fluid fills the shell
        ' rows and the cold fluid fills the tube rows; otherwise the two are swapped.
        If rate.HShellSideRadiobutton.Checked Then

            dg.Rows(0).Cells(caseno).Value = ""
            dg.Rows(1).Cells(caseno).Value = rate.HotFluidNameTextbox.Text        'hotfluid name
            ' The inlet temperature is a typed value, while the outlet temperature is a calculated
            ' label. Both use the same hot temperature unit text.
            dg.Rows(2).Cells(caseno).Value = rate.T1_hot.Text & " " & rate.HTemp_unit_shell.Text    ' Hot Temp at inlet
            dg.Rows(3).Cells(caseno).Value = rate.HotOutsideOutletTempLabel.Text & " " & rate.HTemp_unit_shell.Text    ' Hot Temp at outlet
            dg.Rows(4).Cells(caseno).Value = rate.flow_hot.Text & " " & rate.Hflow_unit_shell.Text     ' Hot flow rate
            dg.Rows(5).Cells(caseno).Value = ""
            dg.Rows(6).Cells(caseno).Value = rate.HSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit        ' specific heat capacity
            dg.Rows(7).Cells(caseno).Value = rate.HThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit    ' thermal conductivity
            dg.Rows(8).Cells(caseno).Value = rate.HViscocityTextbox.Text & " " & units.ViscocityUnit                        ' viscocity
            dg.Rows(9).Cells(caseno).Value = rate.HViscWallTextBox.Text & " " & units.ViscocityUnit                           ' viscocity at wall
            ' Joining Nothing into a string adds an empty string. The cell therefore ends with a
            ' trailing space after the Prandtl value.
            dg.Rows(10).Cells(caseno).Value = rate.HPrandtlNumbTextbox.Text & " " & Nothing                                        'prandtl
            dg.Rows(11).Cells(caseno).Value = rate.HFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit               'fouling factor
            dg.Rows(12).Cells(caseno).Value = ""

            ' The cold fluid name also ends with a trailing space from the " " & Nothing join. In
            ' the Else branch, the shell-side name on row 1 gets no such space.
            dg.Rows(13).Cells(caseno).Value = rate.ColdNameTextbox.Text & " " & Nothing       'Cold fluid name
            dg.Rows(14).Cells(caseno).Value = rate.T1_cold.Text & " " & rate.CTemp_unit_shell.Text    ' Cold Temp at inlet
            dg.Rows(15).Cells(caseno).Value = rate.ColdsideOutletTemLabel.Text & " " & rate.CTemp_unit_shell.Text    ' Cold Temp at outlet
            dg.Rows(16).Cells(caseno).Value = rate.flow_cold.Text & " " & rate.Cflow_unit_shell.Text     ' Cold flow rate
            dg.Rows(17).Cells(caseno).Value = ""
            dg.Rows(18).Cells(caseno).Value = rate.CSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit        ' specific heat capacity
            dg.Rows(19).Cells(caseno).Value = rate.CThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit    ' thermal conductivity
            dg.Rows(20).Cells(caseno).Value = rate.CViscocityTextbox.Text & " " & units.ViscocityUnit                        ' viscocity
            dg.Rows(21).Cells(caseno).Value = rate.CViscWallTextBox.Text & " " & units.ViscocityUnit                           ' viscocity at wall
            dg.Rows(22).Cells(caseno).Value = rate.CPrandtlNumbTextbox.Text & " " & Nothing                                       'prandtl No
            dg.Rows(23).Cells(caseno).Value = rate.CFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit               'fouling factor

        Else
            ' Hot-on-tube case. The cold fluid's data goes into the shell-side rows, and its row 1
            ' name has no trailing space.
            dg.Rows(0).Cells(caseno).Value = ""
            dg.Rows(1).Cells(caseno).Value = rate.ColdNameTextbox.Text
            dg.Rows(2).Cells(caseno).Value = rate.T1_cold.Text & " " & rate.CTemp_unit_shell.Text    ' Temp at inlet
            dg.Rows(3).Cells(caseno).Value = rate.ColdsideOutletTemLabel.Text & " " & rate.CTemp_unit_shell.Text    ' Temp at outlet
            dg.Rows(4).Cells(caseno).Value = rate.flow_cold.Text & " " & rate.Cflow_unit_shell.Text     ' flow rate
            dg.Rows(5).Cells(caseno).Value = ""
            dg.Rows(6).Cells(caseno).Value = rate.CSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit        ' specific heat capacity
            dg.Rows(7).Cells(caseno).Value = rate.CThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit    ' thermal conductivity
            dg.Rows(8).Cells(caseno).Value = rate.CViscocityTextbox.Text & " " & units.ViscocityUnit                        ' viscocity
            dg.Rows(9).Cells(caseno).Value = rate.CViscWallTextBox.Text & " " & units.ViscocityUnit                           ' viscocity at wall
            dg.Rows(10).Cells(caseno).Value = rate.CPrandtlNumbTextbox.Text & " " & Nothing                                       'prandtl No
            dg.Rows(11).Cells(caseno).Value = rate.CFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit               'fouling factor
            dg.Rows(12).Cells(caseno).Value = ""

            ' The hot fluid now fills the tube-side rows 13 to 23 with the same controls and units
            ' used in the other branch.
            dg.Rows(13).Cells(caseno).Value = rate.HotFluidNameTextbox.Text & " " & Nothing       'fluid name
            dg.Rows(14).Cells(caseno).Value = rate.T1_hot.Text & " " & rate.HTemp_unit_shell.Text    ' Temp at inlet
            dg.Rows(15).Cells(caseno).Value = rate.HotOutsideOutletTempLabel.Text & " " & rate.HTemp_unit_shell.Text    ' Temp at outlet
            dg.Rows(16).Cells(caseno).Value = rate.flow_hot.Text & " " & rate.Hflow_unit_shell.Text     ' flow rate
            dg.Rows(17).Cells(caseno).Value = ""
            dg.Rows(18).Cells(caseno).Value = rate.HSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit        ' specific heat capacity
            dg.Rows(19).Cells(caseno).Value = rate.HThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit    ' thermal conductivity
            dg.Rows(20).Cells(caseno).Value = rate.HViscocityTextbox.Text & " " & units.ViscocityUnit                        ' viscocity
            dg.Rows(21).Cells(caseno).Value = rate.HViscWallTextBox.Text & " " & units.ViscocityUnit                           ' viscocity at wall
            dg.Rows(22).Cells(caseno).Value = rate.HPrandtlNumbTextbox.Text & " " & Nothing                                        'prandtl
            ' The fouling factor in this branch has no trailing comment, but it maps to row 23
            ' just as in the first branch.
            dg.Rows(23).Cells(caseno).Value = rate.HFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit

        End If

        ' From row 24 on, both branches share one layout: geometry, baffles, thermal results and
        ' pressure drops are written the same way whichever fluid is on the shell side.
        dg.Rows(24).Cells(caseno).Value = ""
        dg.Rows(25).Cells(caseno).Value = rate.ExchangerTypeCombobox.Text
        dg.Rows(26).Cells(caseno).Value = rate.NumberofShellPassesTextbox.Text
        dg.Rows(27).Cells(caseno).Value = rate.NumberofTubePassesTextbox.Text
        dg.Rows(28).Cells(caseno).Value = rate.T_ODTextbox.Text & " " & units.OutsideDiameterunit
        dg.Rows(29).Cells(caseno).Value = rate.T_DITextbox.Text & " " & units.InsideDiameterUnit
        dg.Rows(30).Cells(caseno).Value = rate.T_BWGTextbox.Text
        dg.Rows(31).Cells(caseno).Value = rate.T_LTextbox.Text & " " & units.TubeLengthUnit
        dg.Rows(32).Cells(caseno).Value = rate.T_TubeThicknessTextbox.Text & " " & units.TubeThicknessUnit
        dg.Rows(33).Cells(caseno).Value = rate.T_PtTextbox.Text & " " & units.PitchUnit
        ' Unlike the design form, tube arrangement here is read from a text box. The tube count on
        ' row 37 is always the text box value, with no adjust check box.
        dg.Rows(34).Cells(caseno).Value = rate.T_TubeArrangementTextbox.Text
        ' Clearance on row 35 is a calculated label shown in the pitch unit.
        dg.Rows(35).Cells(caseno).Value = rate.CLLabel.Text & " " & units.PitchUnit
        dg.Rows(36).Cells(caseno).Value = rate.S_DSTextbox.Text & " " & units.ShellDiameterUnit
        dg.Rows(37).Cells(caseno).Value = rate.T_NoofTubesTextbox.Text & " Tubes"
        dg.Rows(38).Cells(caseno).Value = rate.T_NoofTubeperPassLabel.Text & " Tubes"
        dg.Rows(39).Cells(caseno).Value = rate.T_CrosssectionalAreaLabel.Text & " " & units.AreaUnit
        dg.Rows(40).Cells(caseno).Value = rate.T_AreaperPassLabel.Text & " " & units.AreaUnit
        dg.Rows(41).Cells(caseno).Value = rate.S_AreacrossflowLabel.Text & " " & units.AreaUnit

        dg.Rows(42).Cells(caseno).Value = ""
        ' Only baffle cut and baffle count are recorded in rate mode. Row 45 that follows is the
        ' thermal banner.
        dg.Rows(43).Cells(caseno).Value = rate.BaffleCutTextbox.Text
        dg.Rows(44).Cells(caseno).Value = rate.NumberofBafflesTextbox.Text
        dg.Rows(45).Cells(caseno).Value = ""
        ' The LMTD unit comes from a label on the rate form. The other thermal rows use units
        ' members.
        dg.Rows(46).Cells(caseno).Value = rate.LMTDLabel.Text & " " & rate.LMTDUnitLabel.Text
        ' The heat transfer area comes from the rate form's calculated area label.
        dg.Rows(47).Cells(caseno).Value = rate.R_HTALabel.Text & " " & units.AreaUnit 'heat transfer area
        ' In rate mode the duty is read from a text box and always goes to row 48. There is no
        ' amended-duty row.
        dg.Rows(48).Cells(caseno).Value = rate.DutyTextbox.Text & " " & units.DutyUnit
        dg.Rows(49).Cells(caseno).Value = rate.T_VolumetricFlowLabel.Text & " " & units.VolumetricFlowUnit
        dg.Rows(50).Cells(caseno).Value = rate.S_VolumetricFlowLabel.Text & " " & units.VolumetricFlowUnit
        dg.Rows(51).Cells(caseno).Value = rate.T_VelocityLabel.Text & " " & units.VelocityUnit
        dg.Rows(52).Cells(caseno).Value = rate.S_VelocityLabel.Text & " " & units.VelocityUnit
        ' The entered coefficient is used when its radio button is checked, and the calculated
        ' label otherwise. The shell-side coefficient below follows the same pattern.
        If rate.T_EnterRadioButton.Checked = True Then
            dg.Rows(53).Cells(caseno).Value = rate.T_EnterHiTextBox.Text & " " & units.HeatTransferCoefficientUnit
        Else
            dg.Rows(53).Cells(caseno).Value = rate.HeatTransferCoeff_hi_Label.Text & " " & units.HeatTransferCoefficientUnit
        End If
        If rate.S_EnterHoRadioButton.Checked = True Then
            dg.Rows(54).Cells(caseno).Value = rate.S_EnterHoTextBox.Text & " " & units.HeatTransferCoefficientUnit
        Else
            dg.Rows(54).Cells(caseno).Value = rate.S_CalculateHoLabel.Text & " " & units.HeatTransferCoefficientUnit
        End If
        dg.Rows(55).Cells(caseno).Value = ""
        ' Row 56 is the material text. Rows 57 and 58 are the design and clean overall
        ' coefficients in the overall-coefficient unit.
        dg.Rows(56).Cells(caseno).Value = rate.TubeMaterialTextbox.Text
        dg.Rows(57).Cells(caseno).Value = rate.R_OverallHTCDEsignLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        dg.Rows(58).Cells(caseno).Value = rate.R_OverallHTCDCleanLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        dg.Rows(59).Cells(caseno).Value = rate.EffectivenessLabel.Text
        dg.Rows(60).Cells(caseno).Value = rate.RNofTransferUnitsLabel.Text
        dg.Rows(61).Cells(caseno).Value = rate.ThermalCapacityRatioLabel.Text
        ' Unlike the design grid, scale resistance here is given the fouling factor unit.
        dg.Rows(62).Cells(caseno).Value = rate.RdLabel.Text & " " & units.FoulingFactorUnit

        ' All four pressure-drop rows share units.PressureUnit1 rather than per-row unit labels.
        dg.Rows(63).Cells(caseno).Value = rate.T_PressureDropLabel.Text & " " & units.PressureUnit1
        dg.Rows(64).Cells(caseno).Value = rate.T_MaxPDLabel.Text & " " & units.PressureUnit1
        dg.Rows(65).Cells(caseno).Value = rate.S_PressureDropLabel.Text & " " & units.PressureUnit1
        dg.Rows(66).Cells(caseno).Value = rate.S_MaxPDLabel.Text & " " & units.PressureUnit1

        ' Registers the column name so the case can be picked later on CasesForm. The list and the
        ' grid columns grow together only through the add methods.
        CasesForm.ComboBox2.Items.Add(cname)
        ' The function always returns Nothing.
        Return Nothing
    End Function


    ''' <summary>
    ''' Resets the grid to the rate-mode layout of 67 rows. AddCasetoGrid_rate and
    ''' RefreshCaseinGrid_rate address these rows by index, so the label order here and the row
    ''' numbers there must change together. Any existing case columns are removed along with the
    ''' rows.
    ''' </summary>
    Public Function creategridcasevaribles_rate(ByVal n As DataGridView)
        n.Rows.Clear()
        n.Columns.Clear()
        n.Columns.Add("Col1", "Description")
        ' Row 0. The shell-side block runs through row 11, with its property banner at row 5.
        n.Rows.Add("== SHELL SIDE DATA ==")
        n.Rows.Add("Fluid Name:  ")
        n.Rows.Add("Temperature From:  ")
        n.Rows.Add("Temperature To:  ")
        n.Rows.Add("Flow rate:  ")
        n.Rows.Add("== Physical Properties ==")
        n.Rows.Add("Specific Heat Capacity:  ")
        n.Rows.Add("Thermal Conductivity:  ")
        n.Rows.Add("Viscosity:  ")
        n.Rows.Add("Viscosity at wall:  ")
        n.Rows.Add("Prandtl Number:  ")
        n.Rows.Add("Fouling Factor:  ")
        ' Row 12 starts the tube-side block (rows 13 to 23). It has the same shape as the shell
        ' block, so tube rows are exactly the shell rows plus 12.
        n.Rows.Add("== TUBE SIDE DATA ==")
        n.Rows.Add("Fluid Name:  ")
        n.Rows.Add("Temperature From:  ")
        n.Rows.Add("Temperature To:  ")
        n.Rows.Add("Flow rate:  ")
        n.Rows.Add("== Physical Properties ==")
        n.Rows.Add("Specific Heat Capacity:  ")
        n.Rows.Add("Thermal Conductivity:  ")
        n.Rows.Add("Viscosity:  ")
        n.Rows.Add("Viscosity at wall:  ")
        n.Rows.Add("Prandtl Number:  ")
        n.Rows.Add("Fouling Factor:  ")
        ' Row 24 starts the geometry block, rows 25 to 41. Unlike the design layout, it has no
        ' tube hole, shell thickness or bundle rows.
        n.Rows.Add("== EXCHANGER DATA ==")
        n.Rows.Add("Exchanger Type:  ")
        n.Rows.Add("Number of Shell passes:  ")
        n.Rows.Add("Number of Tube passes:  ")
        n.Rows.Add("Tube External Diameter:  ")
        n.Rows.Add("Tube Internal Diameter:  ")
        n.Rows.Add("BWG:  ")
        n.Rows.Add("Tube Length:  ")
        n.Rows.Add("Tube Thickness:  ")
        n.Rows.Add("Tube Pitch:  ")
        n.Rows.Add("Tube Arrangement:  ")
        n.Rows.Add("Tube to Tube Clearance:  ")
        n.Rows.Add("Shell Diameter:  ")
        n.Rows.Add("Number of Tubes:  ")
        n.Rows.Add("Number of Tubes per Pass:  ")
        n.Rows.Add("Tube Cross Sectional Area:  ")
        n.Rows.Add("Area per pass:  ")
        n.Rows.Add("Area for Cross Flow:  ")
        ' Row 42 is the baffle banner, followed by rows 43 and 44.
        n.Rows.Add("== BAFFLES ==")
        n.Rows.Add("Baffle Cut:  ")
        n.Rows.Add("Number of Baffles:  ")
        ' Row 45 starts the thermal block, which runs to the last row, 66.
        n.Rows.Add("== THERMAL CALCULATIONS ==")
        n.Rows.Add("LMTD: ")
        n.Rows.Add("Heat Transfer Area: ")
        n.Rows.Add("Duty: ")
        n.Rows.Add("Tube side Volumetric flow: ")
        n.Rows.Add("Shell side Volumetric flow: ")
        n.Rows.Add("Tube side Velocity: ")
        n.Rows.Add("Shell side Velocity: ")
        n.Rows.Add("Tube side Heat Transfer Coefficient: ")
        n.Rows.Add("Shell side Heat Transfer Coefficient: ")
        ' Row 55 is an unlabeled gap that receives an empty string in each case column.
        n.Rows.Add("")
        n.Rows.Add("Material of Construction: ")
        n.Rows.Add("Design Overall Coefficient: ")
        n.Rows.Add("Clean Overall Coefficient: ")
        n.Rows.Add("Effectiveness: ")
        n.Rows.Add("Number of Transfer Units: ")
        n.Rows.Add("Thermal Capacity Ratio: ")
        n.Rows.Add("Scale Resistance: ")
        ' Rows 63 to 66 hold the pressure drops. Row 66 is the highest index the rate methods
        ' write.
        n.Rows.Add("Tube side pressure drop: ")
        n.Rows.Add("Tube side pressure drop (Maximum): ")
        n.Rows.Add("Shell side pressure drop ")
        n.Rows.Add("Shell side pressure drop (Maximum)")
        ' The function always returns Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Rewrites column caseno of a design-layout grid from the current Design1Steps text, using the
    ''' same row map as AddCasetoGrid_design. It adds no column and no combo item. caseno must be an
    ''' existing case column index (1 or more) and the grid must have 124 rows; index 0 would
    ''' overwrite the labels.
    ''' </summary>
    Public Function RefreshCaseinGrid_design(ByVal n As DataGridView, ByVal caseno As Integer)

        ' Banner rows are reset to empty strings, so any text typed into them in the grid is
        ' cleared on refresh.
        n.Rows(0).Cells(caseno).Value = ""

        n.Rows(1).Cells(caseno).Value = Design1Steps.S_FluidNameText.Text                                'shell fluid name
        n.Rows(2).Cells(caseno).Value = Design1Steps.S_PhaseCombo.Text                                   'shell state
        n.Rows(3).Cells(caseno).Value = Design1Steps.S_T1Text.Text & " " & Design1Steps.S_TempUnitCombo.Text   ' shell temperature from
        n.Rows(4).Cells(caseno).Value = Design1Steps.S_T2Text.Text & " " & Design1Steps.S_TempUnitCombo.Text ' shell temperature to
        ' The average temperature is a computed label. It shows whatever Design1Steps last
        ' calculated, shown with the shell temperature unit.
        n.Rows(5).Cells(caseno).Value = Design1Steps.S_AverageTempLabel.Text & " " & Design1Steps.S_TempUnitCombo.Text '  avg. temp
        n.Rows(6).Cells(caseno).Value = Design1Steps.S_FlowRateText.Text & " " & Design1Steps.S_FlowRateUnitCombo.Text 'flowrate

        n.Rows(7).Cells(caseno).Value = ""

        n.Rows(8).Cells(caseno).Value = Design1Steps.S_CpText.Text & " " & units.SpecificHeatCapacityUnit
        n.Rows(9).Cells(caseno).Value = Design1Steps.S_KText.Text & " " & units.ThermalConductivityUnit ' thermal conductivity
        n.Rows(10).Cells(caseno).Value = Design1Steps.S_ViscText.Text & " " & units.ViscocityUnit        ' viscocity
        n.Rows(11).Cells(caseno).Value = Design1Steps.S_ViscWTextBox.Text & " " & units.ViscocityUnit    ' viscocity at wall
        n.Rows(12).Cells(caseno).Value = Design1Steps.S_PrText.Text             'prandtl no
        n.Rows(13).Cells(caseno).Value = Design1Steps.S_FoulingText.Text & " " & units.FoulingFactorUnit 'fouling factor
        ' Specific enthalpy is the last shell property row, 14. Row 15 that follows is the tube
        ' banner.
        n.Rows(14).Cells(caseno).Value = Design1Steps.S_HText.Text & " " & units.SpecificEnthalpyUnit ' specific enthalpy

        n.Rows(15).Cells(caseno).Value = ""

        n.Rows(16).Cells(caseno).Value = Design1Steps.T_FluidNameText.Text                                'tube fluid name
        n.Rows(17).Cells(caseno).Value = Design1Steps.T_PhaseCombo.Text                                   'tube state
        n.Rows(18).Cells(caseno).Value = Design1Steps.T_T1Text.Text & " " & Design1Steps.T_TempUnitCombo.Text   ' tube temperature from
        n.Rows(19).Cells(caseno).Value = Design1Steps.T_T2Text.Text & " " & Design1Steps.T_TempUnitCombo.Text ' tube temperature to
        n.Rows(20).Cells(caseno).Value = Design1Steps.T_AverageTempLabel.Text & " " & Design1Steps.T_TempUnitCombo.Text '  avg. temp
        ' The tube wall temperature row exists only on the tube side and uses label-supplied
        ' units.
        n.Rows(21).Cells(caseno).Value = Design1Steps.TwLabel.Text & " " & Design1Steps.TwUnitLabel.Text
        n.Rows(22).Cells(caseno).Value = Design1Steps.T_FlowRateText.Text & " " & Design1Steps.T_FlowRateUnitCombo.Text 'flowrate

        n.Rows(23).Cells(caseno).Value = ""

        n.Rows(24).Cells(caseno).Value = Design1Steps.T_CpText.Text & " " & units.SpecificHeatCapacityUnit  'specific heat capacity
        n.Rows(25).Cells(caseno).Value = Design1Steps.T_KText.Text & " " & units.ThermalConductivityUnit    ' thermal conductivity
        n.Rows(26).Cells(caseno).Value = Design1Steps.T_ViscText.Text & " " & units.ViscocityUnit           ' viscocity
        n.Rows(27).Cells(caseno).Value = Design1Steps.T_ViscWTextBox.Text & " " & units.ViscocityUnit       ' viscocity at wall
        n.Rows(28).Cells(caseno).Value = Design1Steps.T_PrText.Text                                         'prandtl No
        n.Rows(29).Cells(caseno).Value = Design1Steps.T_FoulingText.Text & " " & units.FoulingFactorUnit    'fouling factor
        n.Rows(30).Cells(caseno).Value = Design1Steps.T_HText.Text & " " & units.SpecificEnthalpyUnit       'specific enthalpy

        n.Rows(31).Cells(caseno).Value = ""
        n.Rows(32).Cells(caseno).Value = Design1Steps.ExchangerTypeCombo.Text
        n.Rows(33).Cells(caseno).Value = Design1Steps.ShellPassesText.Text
        n.Rows(34).Cells(caseno).Value = Design1Steps.TubePassesText.Text
        n.Rows(35).Cells(caseno).Value = Design1Steps.ODText.Text & " " & units.OutsideDiameterunit
        n.Rows(36).Cells(caseno).Value = Design1Steps.IDText.Text & " " & units.InsideDiameterUnit
        ' Tube hole diameter takes its unit from a form label, unlike the outside and inside
        ' diameters above, which use units.
        n.Rows(37).Cells(caseno).Value = Design1Steps.TubeHoleDiameterLabel.Text & " " & Design1Steps.TubeHoleDiameterUnitLabel.Text
        n.Rows(38).Cells(caseno).Value = Design1Steps.BWGText.Text
        n.Rows(39).Cells(caseno).Value = Design1Steps.LText.Text & " " & units.TubeLengthUnit
        n.Rows(40).Cells(caseno).Value = Design1Steps.TubeThicknessText.Text & " " & units.TubeThicknessUnit
        n.Rows(41).Cells(caseno).Value = Design1Steps.PtText.Text & " " & units.PitchUnit
        n.Rows(42).Cells(caseno).Value = Design1Steps.TubeArrangementCombo.Text
        n.Rows(43).Cells(caseno).Value = Design1Steps.CLLabel.Text & " " & units.PitchUnit


        ' Shell diameter is always read from the text box. The thickness and bundle rows that
        ' follow depend on check boxes.
        n.Rows(44).Cells(caseno).Value = Design1Steps.DsText.Text & " " & units.ShellDiameterUnit

        ' The adjusted thickness replaces the computed one only while the check box is ticked.
        ' Clearing it makes the refresh show the computed value again.
        If Design1Steps.AdjustShellThicknessCheckBox.Checked Then
            n.Rows(45).Cells(caseno).Value = Design1Steps.AdjustedShellThicknessText.Text & " " & Design1Steps.AdjustedShellThicknessUnitLabel.Text
        Else
            n.Rows(45).Cells(caseno).Value = Design1Steps.ShellThicknessLabel.Text & " " & Design1Steps.ShellThicknessUnitLabel.Text
        End If
        n.Rows(46).Cells(caseno).Value = Design1Steps.ODsLabel.Text & " " & Design1Steps.ODsUnitLabel.Text
        ' When the estimate box is clear, row 47 is set to an empty string. A bundle diameter
        ' shown by an earlier add or refresh is therefore wiped.
        If Design1Steps.EstimateDsCheck.Checked Then
            n.Rows(47).Cells(caseno).Value = Design1Steps.DbCalcLabel.Text & " " & units.ShellDiameterUnit
        Else
            n.Rows(47).Cells(caseno).Value = ""
        End If
        ' Any non-empty adjust clearance text takes priority. An empty text box compares equal to
        ' Nothing, so the base clearance is used instead.
        If Design1Steps.AdjustClearanceText.Text <> Nothing Then
            n.Rows(48).Cells(caseno).Value = Design1Steps.AdjustClearanceText.Text & " " & units.ShellDiameterUnit
        Else
            n.Rows(48).Cells(caseno).Value = Design1Steps.ClearanceText.Text & " " & units.ShellDiameterUnit
        End If
        ' Picks the typed or computed tube count exactly as the add method does.
        If Design1Steps.AdjustNumberofTubeCheckbox.Checked Then
            n.Rows(49).Cells(caseno).Value = Design1Steps.NumberofTubesTextbox.Text & " Tubes"
        Else
            n.Rows(49).Cells(caseno).Value = Design1Steps.NumberofTubesLabel.Text & " Tubes"
        End If
        n.Rows(50).Cells(caseno).Value = Design1Steps.NumberofTubeperPassLabel.Text & " Tubes"
        n.Rows(51).Cells(caseno).Value = Design1Steps.TubeCrossSectAreaLabel.Text & " " & units.AreaUnit
        n.Rows(52).Cells(caseno).Value = Design1Steps.AreaperPassLabel.Text & " " & units.AreaUnit
        n.Rows(53).Cells(caseno).Value = Design1Steps.AreaforCrossFlowLabel.Text & " " & units.AreaUnit

        n.Rows(54).Cells(caseno).Value = ""
        n.Rows(55).Cells(caseno).Value = Design1Steps.BaffleCutaCombobox.Text
        n.Rows(56).Cells(caseno).Value = Design1Steps.TypeCombobox.Text
        n.Rows(57).Cells(caseno).Value = Design1Steps.NumberofBafflesLabel.Text
        ' The baffle spacing choice follows the change check box, as in AddCasetoGrid_design.
        If Design1Steps.ChecktoChangeCheckbox.Checked Then
            n.Rows(58).Cells(caseno).Value = Design1Steps.BaffleSpacingTextbox.Text & " " & units.BaffleSpacingUnit
        Else
            n.Rows(58).Cells(caseno).Value = Design1Steps.CalcBaffleSpacingLabel.Text & " " & units.BaffleSpacingUnit
        End If
        n.Rows(59).Cells(caseno).Value = Design1Steps.BaffleDiameterLabel.Text & " " & units.ShellDiameterUnit
        n.Rows(60).Cells(caseno).Value = Design1Steps.MinThicknessLabel.Text & " " & Design1Steps.MinThicknessUnitLabel.Text

        n.Rows(61).Cells(caseno).Value = ""
        ' Tie rod rows are written without unit text.
        n.Rows(62).Cells(caseno).Value = Design1Steps.MinNoTieRodsLabel.Text
        n.Rows(63).Cells(caseno).Value = Design1Steps.TieRodDiameterLabel.Text

        n.Rows(64).Cells(caseno).Value = ""

        n.Rows(65).Cells(caseno).Value = Design1Steps.LMTDLabel.Text & " " & Design1Steps.LMTUntiLabel.Text
        n.Rows(66).Cells(caseno).Value = Design1Steps.TrueTempDifferenceLabel.Text & " " & Design1Steps.TrueTempDifferenceUnitLabel.Text
        n.Rows(67).Cells(caseno).Value = Design1Steps.HeatTransferAreaLabel.Text & " " & units.AreaUnit
        ' Only one of rows 68 and 69 is written on each refresh. The row not chosen keeps whatever
        ' the column held before. For example, after a case is added with amend clear and then
        ' refreshed with amend ticked, row 68 still holds the earlier duty and row 69 the amended
        ' one.
        If Not Design1Steps.AmendQCheck.Checked Then
            n.Rows(68).Cells(caseno).Value = Design1Steps.QLabel.Text & " " & units.DutyUnit
        End If
        If Design1Steps.AmendQCheck.Checked Then
            n.Rows(69).Cells(caseno).Value = Design1Steps.QAmendedLabel.Text & " " & units.DutyUnit
        End If
        n.Rows(70).Cells(caseno).Value = Design1Steps.TubeSideVolFlowLabel.Text & " " & units.VolumetricFlowUnit
        n.Rows(71).Cells(caseno).Value = Design1Steps.S_SideVolFlowLabel.Text & " " & units.VolumetricFlowUnit
        n.Rows(72).Cells(caseno).Value = Design1Steps.TubeSideVelocityLabel.Text & " " & units.VelocityUnit
        n.Rows(73).Cells(caseno).Value = Design1Steps.S_SideVelocityLabel.Text & " " & units.VelocityUnit
        ' Chooses between the entered and calculated tube-side coefficient by the radio button's
        ' current state.
        If Design1Steps.T_EnterRadioButton.Checked Then
            n.Rows(74).Cells(caseno).Value = Design1Steps.T_EnterHiTextBox.Text & " " & units.HeatTransferCoefficientUnit
        Else
            n.Rows(74).Cells(caseno).Value = Design1Steps.HeatTransferCoeff_hi_Label.Text & " " & units.HeatTransferCoefficientUnit
        End If
        ' Chooses between the entered and calculated shell-side coefficient in the same way.
        If Design1Steps.S_EnterHoRadioButton.Checked Then
            n.Rows(75).Cells(caseno).Value = Design1Steps.S_EnterHoTextBox.Text & " " & units.HeatTransferCoefficientUnit
        Else
            n.Rows(75).Cells(caseno).Value = Design1Steps.S_CalculateHoLabel.Text & " " & units.HeatTransferCoefficientUnit
        End If
        n.Rows(76).Cells(caseno).Value = ""
        n.Rows(77).Cells(caseno).Value = Design1Steps.MaterialConstructionTextbox.Text
        ' The four overall-coefficient rows, 78 to 81, share
        ' units.OverallHeatTransferCoeeficientUnit.
        n.Rows(78).Cells(caseno).Value = Design1Steps.UoCalcLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        n.Rows(79).Cells(caseno).Value = Design1Steps.UassText.Text & " " & units.OverallHeatTransferCoeeficientUnit
        n.Rows(80).Cells(caseno).Value = Design1Steps.CleanUoCalcLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        n.Rows(81).Cells(caseno).Value = Design1Steps.RequiredUreqLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        n.Rows(82).Cells(caseno).Value = Design1Steps.EffectivenessLabel.Text
        n.Rows(83).Cells(caseno).Value = Design1Steps.NumberifTransferUnitsLabel.Text
        n.Rows(84).Cells(caseno).Value = Design1Steps.ThermalCapacityRatioLabel.Text
        ' Scale resistance, over-design and over-surface are written as bare label text in the
        ' design layout.
        n.Rows(85).Cells(caseno).Value = Design1Steps.RdLabel.Text
        n.Rows(86).Cells(caseno).Value = Design1Steps.OverDesignLabel.Text
        n.Rows(87).Cells(caseno).Value = Design1Steps.OverSurfaceLabel.Text

        ' Pressure drops use per-row unit labels from Design1Steps.
        n.Rows(88).Cells(caseno).Value = Design1Steps.T_TotalPRessureDropLabel.Text & " " & Design1Steps.T_TotalPRessureDropUnitLabel.Text
        n.Rows(89).Cells(caseno).Value = Design1Steps.T_MaxPressureDropLabel.Text & " " & Design1Steps.T_MaxPressureDropUnitLabel.Text
        n.Rows(90).Cells(caseno).Value = Design1Steps.S_TotalPressureDropLabel.Text & " " & Design1Steps.S_TotalPressureDropLabelUnitLabel.Text
        n.Rows(91).Cells(caseno).Value = Design1Steps.S_MaxPressureDropLabel.Text & " " & Design1Steps.S_MaxPressureDropUnitLabel.Text

        n.Rows(92).Cells(caseno).Value = ""
        ' Writes the shell-side sub-heading literal into row 93 again, keeping the column aligned
        ' with the layout labels.
        n.Rows(93).Cells(caseno).Value = "Shell side"
        n.Rows(94).Cells(caseno).Value = Design1Steps.S_MaterialConstructionCombo.Text
        n.Rows(95).Cells(caseno).Value = Design1Steps.S_PermissibleStressTextbox.Text & " " & units.StressUnit
        n.Rows(96).Cells(caseno).Value = Design1Steps.S_CorrosionAllowanceTextbox.Text & " " & Design1Steps.S_CorrosionAllowanceUnitLabel.Text
        n.Rows(97).Cells(caseno).Value = Design1Steps.S_WorkingPressureTextbox.Text & " " & Design1Steps.S_WorkingPressureUnitLabel.Text
        n.Rows(98).Cells(caseno).Value = Design1Steps.S_DesignPressureLabel.Text & " " & Design1Steps.S_DesignPressureUnitLabel.Text
        n.Rows(99).Cells(caseno).Value = Design1Steps.S_WorkingTemperatureTextbox.Text & " " & Design1Steps.S_WorkingTemperatureUnitLabel.Text
        n.Rows(100).Cells(caseno).Value = Design1Steps.S_DesignTempLabel.Text & " " & Design1Steps.S_DesignTempUnitLabel.Text
        n.Rows(101).Cells(caseno).Value = "Head"
        ' The head values use their own unit labels. Thickness is a computed label, while crown
        ' and knuckle radii are typed values.
        n.Rows(102).Cells(caseno).Value = Design1Steps.S_HeadThicknessLabel.Text & " " & Design1Steps.S_HeadThicknessUnitLabel.Text
        n.Rows(103).Cells(caseno).Value = Design1Steps.S_CrownRadiousTextbox.Text & " " & Design1Steps.S_CrownRadiousUnitLabel.Text
        n.Rows(104).Cells(caseno).Value = Design1Steps.S_KnuckleRadiusTextbox.Text & " " & Design1Steps.S_KnuckleRadiusUnitLabel.Text
        n.Rows(105).Cells(caseno).Value = Design1Steps.S_InletOutletTextbox.Text & " " & Design1Steps.S_InletOutletUnitLabel.Text
        n.Rows(106).Cells(caseno).Value = Design1Steps.S_NozzleThicknessLabel.Text & " " & Design1Steps.S_NozzleThicknessUnitLabel.Text

        n.Rows(107).Cells(caseno).Value = "Tube side"
        ' Tube-side mechanical rows 108 to 115 mirror the shell-side ones, plus the gasket mean
        ' diameter on row 115.
        n.Rows(108).Cells(caseno).Value = Design1Steps.T_MaterialConstructionTextbox.Text
        n.Rows(109).Cells(caseno).Value = Design1Steps.T_PErmissibleStressTextbox.Text & " " & units.StressUnit
        n.Rows(110).Cells(caseno).Value = Design1Steps.T_CorrosionAllowanceTextbox.Text & " " & Design1Steps.T_CorrosionAllowanceUnitLabel.Text
        n.Rows(111).Cells(caseno).Value = Design1Steps.T_WorkingPressureTextbox.Text & " " & Design1Steps.T_WorkingPressureUnitLabel.Text
        n.Rows(112).Cells(caseno).Value = Design1Steps.T_DesignPressureLabel.Text & " " & Design1Steps.T_DesignPressureUnitLabel.Text
        n.Rows(113).Cells(caseno).Value = Design1Steps.T_WorkingTempTextbox.Text & " " & Design1Steps.T_WorkingTempUnitLabel.Text
        n.Rows(114).Cells(caseno).Value = Design1Steps.T_DesignTempLabel.Text & " " & Design1Steps.T_DesignTempUnitLabel.Text
        n.Rows(115).Cells(caseno).Value = Design1Steps.T_MeanDiameterGasketTextbox.Text & " " & Design1Steps.T_MeanDiameterGasketUnitLabel.Text
        n.Rows(116).Cells(caseno).Value = "Channel & Channel Cover"
        ' Channel rows 117 to 122 are written in the layout order: thickness, material, corrosion
        ' allowance, permissible stress, nozzle diameter, then nozzle thickness.
        n.Rows(117).Cells(caseno).Value = Design1Steps.T_ChannelThicknessLabel.Text & " " & Design1Steps.T_ChannelThicknessUnitLabel.Text
        n.Rows(118).Cells(caseno).Value = Design1Steps.ChannelMaterialConstructionTextBox.Text
        n.Rows(119).Cells(caseno).Value = Design1Steps.ChannelCorrosionAllawanceTextbox.Text & " " & Design1Steps.ChannelCorrosionAllawanceUnitLAbel.Text
        n.Rows(120).Cells(caseno).Value = Design1Steps.ChannelPermissibleStressText.Text & " " & units.StressUnit
        n.Rows(121).Cells(caseno).Value = Design1Steps.ChannelNozzlesInletTextbox.Text & " " & Design1Steps.ChannelNozzlesInletUnitLabel.Text
        n.Rows(122).Cells(caseno).Value = Design1Steps.T_NozzleThicknessLabel.Text & " " & Design1Steps.T_NozzleThicknessUnitLabel.Text
        ' The tube sheet thickness on row 123 closes the column.
        n.Rows(123).Cells(caseno).Value = Design1Steps.T_SheetThicknessLabel.Text & " " & Design1Steps.T_SheetThicknessUnitLabel.Text

        ' The function always returns Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Rewrites column caseno of a rate-layout grid using the same row map as AddCasetoGrid_rate.
    ''' No column or combo item is added. caseno must index an existing case column and the grid
    ''' must have at least 67 rows.
    ''' </summary>
    Public Function RefreshCaseinGrid_rate(ByVal dg As DataGridView, ByVal caseno As Integer)
        ' Reads the radio button at refresh time. If the user has switched which fluid is on the
        ' shell side since the case was added, the hot and cold data trade places in rows 1 to 23
        ' of this column.
        If rate.HShellSideRadiobutton.Checked Then

            dg.Rows(0).Cells(caseno).Value = ""
            dg.Rows(1).Cells(caseno).Value = rate.HotFluidNameTextbox.Text        'hotfluid name
            dg.Rows(2).Cells(caseno).Value = rate.T1_hot.Text & " " & rate.HTemp_unit_shell.Text    ' Hot Temp at inlet
            dg.Rows(3).Cells(caseno).Value = rate.HotOutsideOutletTempLabel.Text & " " & rate.HTemp_unit_shell.Text    ' Hot Temp at outlet
            dg.Rows(4).Cells(caseno).Value = rate.flow_hot.Text & " " & rate.Hflow_unit_shell.Text     ' Hot flow rate
            dg.Rows(5).Cells(caseno).Value = ""
            dg.Rows(6).Cells(caseno).Value = rate.HSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit        ' specific heat capacity
            dg.Rows(7).Cells(caseno).Value = rate.HThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit    ' thermal conductivity
            dg.Rows(8).Cells(caseno).Value = rate.HViscocityTextbox.Text & " " & units.ViscocityUnit                        ' viscocity
            dg.Rows(9).Cells(caseno).Value = rate.HViscWallTextBox.Text & " " & units.ViscocityUnit                           ' viscocity at wall
            ' The " " & Nothing join leaves a trailing space after the Prandtl value, matching
            ' what the add method wrote.
            dg.Rows(10).Cells(caseno).Value = rate.HPrandtlNumbTextbox.Text & " " & Nothing                                        'prandtl
            dg.Rows(11).Cells(caseno).Value = rate.HFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit               'fouling factor
            dg.Rows(12).Cells(caseno).Value = ""

            ' The cold fluid name is written on the tube-side row with the same trailing space as
            ' in the add method.
            dg.Rows(13).Cells(caseno).Value = rate.ColdNameTextbox.Text & " " & Nothing       'Cold fluid name
            dg.Rows(14).Cells(caseno).Value = rate.T1_cold.Text & " " & rate.CTemp_unit_shell.Text    ' Cold Temp at inlet
            dg.Rows(15).Cells(caseno).Value = rate.ColdsideOutletTemLabel.Text & " " & rate.CTemp_unit_shell.Text    ' Cold Temp at outlet
            dg.Rows(16).Cells(caseno).Value = rate.flow_cold.Text & " " & rate.Cflow_unit_shell.Text     ' Cold flow rate
            dg.Rows(17).Cells(caseno).Value = ""
            dg.Rows(18).Cells(caseno).Value = rate.CSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit        ' specific heat capacity
            dg.Rows(19).Cells(caseno).Value = rate.CThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit    ' thermal conductivity
            dg.Rows(20).Cells(caseno).Value = rate.CViscocityTextbox.Text & " " & units.ViscocityUnit                        ' viscocity
            dg.Rows(21).Cells(caseno).Value = rate.CViscWallTextBox.Text & " " & units.ViscocityUnit                           ' viscocity at wall
            dg.Rows(22).Cells(caseno).Value = rate.CPrandtlNumbTextbox.Text & " " & Nothing                                       'prandtl No
            dg.Rows(23).Cells(caseno).Value = rate.CFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit               'fouling factor

        Else
            ' Cold-on-shell branch. The cold fluid fills rows 1 to 11 and the hot fluid fills rows
            ' 13 to 23.
            dg.Rows(0).Cells(caseno).Value = ""
            dg.Rows(1).Cells(caseno).Value = rate.ColdNameTextbox.Text
            dg.Rows(2).Cells(caseno).Value = rate.T1_cold.Text & " " & rate.CTemp_unit_shell.Text    ' Temp at inlet
            dg.Rows(3).Cells(caseno).Value = rate.ColdsideOutletTemLabel.Text & " " & rate.CTemp_unit_shell.Text    ' Temp at outlet
            dg.Rows(4).Cells(caseno).Value = rate.flow_cold.Text & " " & rate.Cflow_unit_shell.Text     ' flow rate
            dg.Rows(5).Cells(caseno).Value = ""
            dg.Rows(6).Cells(caseno).Value = rate.CSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit        ' specific heat capacity
            dg.Rows(7).Cells(caseno).Value = rate.CThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit    ' thermal conductivity
            dg.Rows(8).Cells(caseno).Value = rate.CViscocityTextbox.Text & " " & units.ViscocityUnit                        ' viscocity
            dg.Rows(9).Cells(caseno).Value = rate.CViscWallTextBox.Text & " " & units.ViscocityUnit                           ' viscocity at wall
            dg.Rows(10).Cells(caseno).Value = rate.CPrandtlNumbTextbox.Text & " " & Nothing                                       'prandtl No
            dg.Rows(11).Cells(caseno).Value = rate.CFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit               'fouling factor
            dg.Rows(12).Cells(caseno).Value = ""

            ' The hot fluid is written into the tube-side block from here to row 23.
            dg.Rows(13).Cells(caseno).Value = rate.HotFluidNameTextbox.Text & " " & Nothing       'fluid name
            dg.Rows(14).Cells(caseno).Value = rate.T1_hot.Text & " " & rate.HTemp_unit_shell.Text    ' Temp at inlet
            dg.Rows(15).Cells(caseno).Value = rate.HotOutsideOutletTempLabel.Text & " " & rate.HTemp_unit_shell.Text    ' Temp at outlet
            dg.Rows(16).Cells(caseno).Value = rate.flow_hot.Text & " " & rate.Hflow_unit_shell.Text     ' flow rate
            dg.Rows(17).Cells(caseno).Value = ""
            dg.Rows(18).Cells(caseno).Value = rate.HSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit        ' specific heat capacity
            dg.Rows(19).Cells(caseno).Value = rate.HThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit    ' thermal conductivity
            dg.Rows(20).Cells(caseno).Value = rate.HViscocityTextbox.Text & " " & units.ViscocityUnit                        ' viscocity
            dg.Rows(21).Cells(caseno).Value = rate.HViscWallTextBox.Text & " " & units.ViscocityUnit                           ' viscocity at wall
            dg.Rows(22).Cells(caseno).Value = rate.HPrandtlNumbTextbox.Text & " " & Nothing                                        'prandtl
            dg.Rows(23).Cells(caseno).Value = rate.HFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit

        End If

        ' The shared part from row 24 to row 66 does not depend on the shell-side choice.
        dg.Rows(24).Cells(caseno).Value = ""
        dg.Rows(25).Cells(caseno).Value = rate.ExchangerTypeCombobox.Text
        dg.Rows(26).Cells(caseno).Value = rate.NumberofShellPassesTextbox.Text
        dg.Rows(27).Cells(caseno).Value = rate.NumberofTubePassesTextbox.Text
        dg.Rows(28).Cells(caseno).Value = rate.T_ODTextbox.Text & " " & units.OutsideDiameterunit
        dg.Rows(29).Cells(caseno).Value = rate.T_DITextbox.Text & " " & units.InsideDiameterUnit
        dg.Rows(30).Cells(caseno).Value = rate.T_BWGTextbox.Text
        dg.Rows(31).Cells(caseno).Value = rate.T_LTextbox.Text & " " & units.TubeLengthUnit
        dg.Rows(32).Cells(caseno).Value = rate.T_TubeThicknessTextbox.Text & " " & units.TubeThicknessUnit
        dg.Rows(33).Cells(caseno).Value = rate.T_PtTextbox.Text & " " & units.PitchUnit
        dg.Rows(34).Cells(caseno).Value = rate.T_TubeArrangementTextbox.Text
        dg.Rows(35).Cells(caseno).Value = rate.CLLabel.Text & " " & units.PitchUnit
        dg.Rows(36).Cells(caseno).Value = rate.S_DSTextbox.Text & " " & units.ShellDiameterUnit
        ' The tube count is always the text box value. The per-pass count on the next row is a
        ' calculated label.
        dg.Rows(37).Cells(caseno).Value = rate.T_NoofTubesTextbox.Text & " Tubes"
        dg.Rows(38).Cells(caseno).Value = rate.T_NoofTubeperPassLabel.Text & " Tubes"
        dg.Rows(39).Cells(caseno).Value = rate.T_CrosssectionalAreaLabel.Text & " " & units.AreaUnit
        dg.Rows(40).Cells(caseno).Value = rate.T_AreaperPassLabel.Text & " " & units.AreaUnit
        dg.Rows(41).Cells(caseno).Value = rate.S_AreacrossflowLabel.Text & " " & units.AreaUnit

        dg.Rows(42).Cells(caseno).Value = ""
        dg.Rows(43).Cells(caseno).Value = rate.BaffleCutTextbox.Text
        ' Baffle count comes from a text box in rate mode, not from a computed label.
        dg.Rows(44).Cells(caseno).Value = rate.NumberofBafflesTextbox.Text
        dg.Rows(45).Cells(caseno).Value = ""
        dg.Rows(46).Cells(caseno).Value = rate.LMTDLabel.Text & " " & rate.LMTDUnitLabel.Text
        dg.Rows(47).Cells(caseno).Value = rate.R_HTALabel.Text & " " & units.AreaUnit 'heat transfer area
        ' Duty is always read from the text box and written to row 48.
        dg.Rows(48).Cells(caseno).Value = rate.DutyTextbox.Text & " " & units.DutyUnit
        dg.Rows(49).Cells(caseno).Value = rate.T_VolumetricFlowLabel.Text & " " & units.VolumetricFlowUnit
        dg.Rows(50).Cells(caseno).Value = rate.S_VolumetricFlowLabel.Text & " " & units.VolumetricFlowUnit
        dg.Rows(51).Cells(caseno).Value = rate.T_VelocityLabel.Text & " " & units.VelocityUnit
        dg.Rows(52).Cells(caseno).Value = rate.S_VelocityLabel.Text & " " & units.VelocityUnit
        ' The coefficient source is chosen by the radio buttons as they stand now, not as they
        ' were when the case was added.
        If rate.T_EnterRadioButton.Checked = True Then
            dg.Rows(53).Cells(caseno).Value = rate.T_EnterHiTextBox.Text & " " & units.HeatTransferCoefficientUnit
        Else
            dg.Rows(53).Cells(caseno).Value = rate.HeatTransferCoeff_hi_Label.Text & " " & units.HeatTransferCoefficientUnit
        End If
        If rate.S_EnterHoRadioButton.Checked = True Then
            dg.Rows(54).Cells(caseno).Value = rate.S_EnterHoTextBox.Text & " " & units.HeatTransferCoefficientUnit
        Else
            dg.Rows(54).Cells(caseno).Value = rate.S_CalculateHoLabel.Text & " " & units.HeatTransferCoefficientUnit
        End If

        dg.Rows(55).Cells(caseno).Value = ""
        dg.Rows(56).Cells(caseno).Value = rate.TubeMaterialTextbox.Text
        ' Design and clean overall coefficients go in rows 57 and 58. Rate mode has no assumed or
        ' required coefficient rows.
        dg.Rows(57).Cells(caseno).Value = rate.R_OverallHTCDEsignLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        dg.Rows(58).Cells(caseno).Value = rate.R_OverallHTCDCleanLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
        dg.Rows(59).Cells(caseno).Value = rate.EffectivenessLabel.Text
        dg.Rows(60).Cells(caseno).Value = rate.RNofTransferUnitsLabel.Text
        dg.Rows(61).Cells(caseno).Value = rate.ThermalCapacityRatioLabel.Text
        ' Scale resistance carries the fouling factor unit here.
        dg.Rows(62).Cells(caseno).Value = rate.RdLabel.Text & " " & units.FoulingFactorUnit

        ' All pressure drops share units.PressureUnit1.
        dg.Rows(63).Cells(caseno).Value = rate.T_PressureDropLabel.Text & " " & units.PressureUnit1
        dg.Rows(64).Cells(caseno).Value = rate.T_MaxPDLabel.Text & " " & units.PressureUnit1
        dg.Rows(65).Cells(caseno).Value = rate.S_PressureDropLabel.Text & " " & units.PressureUnit1
        dg.Rows(66).Cells(caseno).Value = rate.S_MaxPDLabel.Text & " " & units.PressureUnit1

        ' The function always returns Nothing.
        Return Nothing
    End Function

End Module
