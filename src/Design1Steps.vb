' Sets up and drives an input form for a two-stream heat exchange design with a shell side and a
' tube side. On load it parents the form, picks a unit system, fills empty inputs with defaults,
' loads a comma-separated correlation table into two read-only grids and writes unit strings into
' the unit labels through SetUnits. SetUnits reads shared values such as SIUnit, USUnit and the
' unit strings, and the temperature check-box handlers write the shared EnteringQ flag. Those four
' handlers decide together whether the duty is typed in or calculated, by pairing an unknown
' shell-side temperature with an unknown tube-side one. Most handlers use On Error Resume Next, so
' a failing statement is skipped and the following ones still run.
Imports System.IO
Partial Public Class Design1Steps
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Runs once when the form is first shown. Its order matters: units are settled before defaults
    ''' are written, because the velocity and pressure defaults depend on the unit system. The grids
    ''' are filled from the file before they are styled, so the first row can be selected at the
    ''' end.
    ''' </summary>
    Private Sub Form1_hexdesign__Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        MdiParent = SoftwareMainForm


        ' With neither unit flag set, SI becomes the default so that exactly one branch below
        ' supplies defaults and SetUnits has a system to label.
        If SIUnit = False And USUnit = False Then
            SIUnit = True
        End If

        SetUnits()

        Xp.Value = 0

        ' Defaults are written only into empty boxes, so values already typed or loaded are kept.
        ' The numeric literals become text through implicit conversion.
        If SettingDesignPressureTextbox.Text = "" Then SettingDesignPressureTextbox.Text = 10.0#
        If SettingDesignTempTextbox.Text = "" Then SettingDesignTempTextbox.Text = 5.0#
        If BaffleSpacingFactorTextBox.Text = "" Then BaffleSpacingFactorTextBox.Text = 0.2

        ' The SI and US defaults differ for the same fields. If both flags were set, the SI block
        ' runs first and fills the boxes, so the US block finds nothing empty and the SI values
        ' stay.
        If SIUnit = True Then
            If T_VelSettingTextBox.Text = "" Then T_VelSettingTextBox.Text = 3.0#
            If S_VelSettingTextBox.Text = "" Then S_VelSettingTextBox.Text = 1.0#
            If S_PMaxText.Text = "" Then S_PMaxText.Text = 70000
            If T_PMaxText.Text = "" Then T_PMaxText.Text = 70000
        End If

        If USUnit = True Then
            If T_VelSettingTextBox.Text = "" Then T_VelSettingTextBox.Text = 10.0#
            If S_VelSettingTextBox.Text = "" Then S_VelSettingTextBox.Text = 3.3#
            If S_PMaxText.Text = "" Then S_PMaxText.Text = 10.0#
            If T_PMaxText.Text = "" Then T_PMaxText.Text = 10.0#
        End If

        ' Unlike the fields above, these two are overwritten on every load, whatever they held
        ' before.
        UwithinTextBox.Text = 30
        OverdesignTextBox.Text = 15

        ' Only the exact texts "Square" and "Triangular" show a picture. Any other text, including
        ' empty, hides both.
        If TubeArrangementCombo.Text = "Square" Then
            SqPictureBox.Visible = True
            TriangularPictureBox.Visible = False
        ElseIf TubeArrangementCombo.Text = "Triangular" Then
            SqPictureBox.Visible = False
            TriangularPictureBox.Visible = True
        Else
            SqPictureBox.Visible = False
            TriangularPictureBox.Visible = False
        End If

        IsLoadingAfile = False

        '============================= Build Correlation table =========================

        If File.Exists(Application.StartupPath & "\nudata.csv") Then

            ' Both grids are emptied first, so loading the form again does not append a second
            ' copy of the file's rows.
            TCorr2DataGridView.Rows.Clear()
            SCorr2DataGridView.Rows.Clear()

            ' Every line of the file becomes a row, including the first, even though the variable
            ' is called headings.
            Dim headings() As String = File.ReadAllLines(Application.StartupPath & "\nudata.csv")
            Dim countL As Integer
            For countL = 0 To headings.Length - 1
                Dim sPart As String
                sPart = headings(countL)
                ' Each line is split on every comma with no handling of quotes, so a value that
                ' contains a comma shifts the cells after it by one column. Both grids receive
                ' identical rows built from the same line.
                TCorr2DataGridView.Rows.Add(sPart.Split(","))
                SCorr2DataGridView.Rows.Add(sPart.Split(","))
            Next

        End If

        ' The styling indexes columns 0 to 5, so the grid must already define at least six
        ' columns. If it does not, the failing line is skipped under On Error Resume Next and the
        ' rest still applies.
        With TCorr2DataGridView

            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False

            .AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
            .ReadOnly = True

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

            .RowHeadersVisible = False
            .EnableHeadersVisualStyles = False

            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Purple

            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            ' Columns 1 to 4 are hidden, so only column 0 and the filling column 5 are visible to
            ' the user.
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Visible = False

            .Columns(4).Visible = False

            ' The guard avoids indexing row 0 when the file was absent or empty. In that case no
            ' row is selected.
            If .RowCount > 0 Then .Rows(0).Selected = True

        End With


        ' Same setup as the tube-side grid above, applied to the shell-side copy of the same
        ' table.
        With SCorr2DataGridView

            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False

            .AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
            .ReadOnly = True

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

            .RowHeadersVisible = False
            .EnableHeadersVisualStyles = False

            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Purple

            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Visible = False

            If .RowCount > 0 Then .Rows(0).Selected = True

        End With

    End Sub


    ''' <summary>
    ''' Declared as a Function with no type but always returns Nothing, and the caller ignores the
    ''' result. Its only effect is writing unit strings into controls.
    ''' </summary>
    Private Function SetUnits()

        SetUnits = Nothing

        ' Called before any shared unit value is read below, so the labels take whatever values
        ' exist after it runs.
        Measurement_Units()

        ' The first temperature flag wins if both are set. If neither is set, the Else branch
        ' falls back to the first unit, so the labels are never left blank by this choice.
        If TemperatureUnit1Selected = True Then

            S_TempUnitCombo.Text = TemperatureUnit1
            T_TempUnitCombo.Text = TemperatureUnit1

            S_UnknownTempLabel.Text = TemperatureUnit1
            T_UnknownTempLabel.Text = TemperatureUnit1
            LMTUntiLabel.Text = TemperatureUnit1
            TrueTempDifferenceUnitLabel.Text = TemperatureUnit1
            S_WorkingTemperatureUnitLabel.Text = TemperatureUnit1
            T_WorkingTempUnitLabel.Text = TemperatureUnit1
            TwUnitLabel.Text = TemperatureUnit1
            S_DesignTempUnitLabel.Text = TemperatureUnit1
            T_DesignTempUnitLabel.Text = TemperatureUnit1
            SettingDesignTempUnitLabel.Text = TemperatureUnit1

        ElseIf TemperatureUnit2Selected = True Then

            S_TempUnitCombo.Text = TemperatureUnit2
            T_TempUnitCombo.Text = TemperatureUnit2

            S_UnknownTempLabel.Text = TemperatureUnit2
            T_UnknownTempLabel.Text = TemperatureUnit2
            LMTUntiLabel.Text = TemperatureUnit2
            TrueTempDifferenceUnitLabel.Text = TemperatureUnit2
            S_WorkingTemperatureUnitLabel.Text = TemperatureUnit2
            T_WorkingTempUnitLabel.Text = TemperatureUnit2
            TwUnitLabel.Text = TemperatureUnit2
            S_DesignTempUnitLabel.Text = TemperatureUnit2
            T_DesignTempUnitLabel.Text = TemperatureUnit2
            SettingDesignTempUnitLabel.Text = TemperatureUnit2

        Else

            S_TempUnitCombo.Text = TemperatureUnit1
            T_TempUnitCombo.Text = TemperatureUnit1

            S_UnknownTempLabel.Text = TemperatureUnit1
            T_UnknownTempLabel.Text = TemperatureUnit1
            LMTUntiLabel.Text = TemperatureUnit1
            TrueTempDifferenceUnitLabel.Text = TemperatureUnit1
            S_WorkingTemperatureUnitLabel.Text = TemperatureUnit1
            T_WorkingTempUnitLabel.Text = TemperatureUnit1
            TwUnitLabel.Text = TemperatureUnit1
            S_DesignTempUnitLabel.Text = TemperatureUnit1
            T_DesignTempUnitLabel.Text = TemperatureUnit1
            SettingDesignTempUnitLabel.Text = TemperatureUnit1

        End If

        ' Pressure labels have no branch. They always take the first pressure unit, whichever
        ' temperature unit was chosen.
        S_PressureUnitCombo.Text = PressureUnit1
        T_PressureUnitCombo.Text = PressureUnit1

        T_TotalPRessureDropUnitLabel.Text = PressureUnit1
        T_SidePressureDropUnitLabel.Text = PressureUnit1
        S_SidePressureDropUnitLabel.Text = PressureUnit1
        T_InletNPDUnitLabel.Text = PressureUnit1
        T_OUTletNPDUnitLabel.Text = PressureUnit1
        T_MaxPressureDropUnitLabel.Text = PressureUnit1
        S_TotalPressureDropLabelUnitLabel.Text = PressureUnit1
        S_InletNPDUnitLabel.Text = PressureUnit1
        S_OUTletNPDUnitLabel.Text = PressureUnit1
        S_MaxPressureDropUnitLabel.Text = PressureUnit1

        T_DesnsTempUnitLabel.Text = DensityUnit
        S_DesnsTempUnitLabel.Text = DensityUnit

        ' Each call appends these two entries to both flow combos. Nothing in this method clears
        ' the lists first.
        S_FlowRateUnitCombo.Items.Add(VolumetricFlowUnit_h)
        T_FlowRateUnitCombo.Items.Add(VolumetricFlowUnit_h)
        S_FlowRateUnitCombo.Items.Add(MassFlowRateUnit)
        T_FlowRateUnitCombo.Items.Add(MassFlowRateUnit)

        S_CpUnitLabel.Text = SpecificHeatCapacityUnit
        S_KUnitLabel.Text = ThermalConductivityUnit
        S_ViscUnitLabel.Text = ViscocityUnit
        S_DensityUnitLabel.Text = DensityUnit
        S_FoulingFacUnitLabel.Text = FoulingFactorUnit
        SpcEnthUnitLabel.Text = SpecificEnthalpyUnit

        T_CpUnitLabel.Text = SpecificHeatCapacityUnit
        T_KUnitLabel.Text = ThermalConductivityUnit
        T_ViscUnitLabel.Text = ViscocityUnit
        T_DensityUnitLabel.Text = DensityUnit
        T_FoulingFactorUnitLabel.Text = FoulingFactorUnit
        T_SpecEnthaUnitLabel.Text = SpecificEnthalpyUnit

        QUnitLabel.Text = DutyUnit
        QAmendedUnitLabel.Text = DutyUnit
        UassUnitLabel.Text = OverallHeatTransferCoeeficientUnit

        DsUnitLabel.Text = ShellDiameterUnit
        ODUnitLabel.Text = OutsideDiameterunit
        PtUnitLabel.Text = PitchUnit
        LUnitLabel.Text = TubeLengthUnit
        IDUnitLabel.Text = InsideDiameterUnit
        TubeThicknessUnitLabel1.Text = TubeThicknessUnit

        HeatTransferAreaUnitLabel.Text = AreaUnit

        ' The label follows the combo's current text. Anything other than the mass flow unit,
        ' including an empty selection, shows the hourly volumetric unit.
        If S_FlowRateUnitCombo.Text = MassFlowRateUnit Then

            S_FlowRateUnitLabel.Text = MassFlowRateUnit


        Else

            S_FlowRateUnitLabel.Text = VolumetricFlowUnit_h

        End If

        If T_FlowRateUnitCombo.Text = MassFlowRateUnit Then

            T_FlowRateUnitLabel.Text = MassFlowRateUnit


        Else

            T_FlowRateUnitLabel.Text = VolumetricFlowUnit_h

        End If

        AreaofOneTubeUnitLabel.Text = AreaUnit
        TubeCrossSectAreaUnitLabel.Text = AreaUnit
        AreaperPassUnitLabel.Text = AreaUnit
        TubeSideVelocityUnitLabel.Text = VelocityUnit
        HeatTransferCoeff_hi_UnitLabel.Text = HeatTransferCoefficientUnit
        T_EnterHiUnitLabel.Text = HeatTransferCoefficientUnit

        BaffelSpacingTexboxtUntiLabel.Text = BaffleSpacingUnit
        BuffleCutandTypeUnitLabel.Text = BaffleSpacingUnit
        PlateShellsUnitLabel.Text = BaffleSpacingUnit

        BaffleDiameterUnitLabel.Text = OutsideDiameterunit
        AreaforCrossFlowUnitLabel.Text = AreaUnit
        DeUnitLabel.Text = OutsideDiameterunit
        S_SideVelocityUnitLabel.Text = VelocityUnit
        MassVelocityUnitLabel.Text = MassVelocityUnit
        UoCalcUnitLabel.Text = HeatTransferCoefficientUnit
        CleanUoCalcUnitLabel.Text = HeatTransferCoefficientUnit
        AssumedUoassUnitLabel.Text = HeatTransferCoefficientUnit
        S_CorrosionAllowanceUnitLabel.Text = OutsideDiameterunit
        S_CrownRadiousUnitLabel.Text = OutsideDiameterunit
        S_KnuckleRadiusUnitLabel.Text = OutsideDiameterunit
        S_InletOutletUnitLabel.Text = OutsideDiameterunit
        S_PermissibleStressUnitLabel.Text = StressUnit

        T_CorrosionAllowanceUnitLabel.Text = OutsideDiameterunit
        T_MeanDiameterGasketUnitLabel.Text = OutsideDiameterunit
        T_PermisableStressUnitLabel.Text = StressUnit
        ChannelCorrosionAllawanceUnitLAbel.Text = OutsideDiameterunit
        ChannelPermissibleStressUnitLAbel.Text = StressUnit

        ChannelNozzlesInletUnitLabel.Text = OutsideDiameterunit
        DbUnitLabel.Text = OutsideDiameterunit
        ClearanceUnitLabel.Text = OutsideDiameterunit
        AdjustClearanceUnitLabel.Text = OutsideDiameterunit
        RdUnitLabel.Text = FoulingFactorUnit
        UdInitialUnitLabel.Text = OverallHeatTransferCoeeficientUnit
        T_NozzleDiamUnitLabel.Text = OutsideDiameterunit
        T_MassFrUnitLabel.Text = MassFlowRateUnit
        S_NozzleDiamUnitLabel.Text = OutsideDiameterunit
        S_MassFrUnitLabel.Text = MassFlowRateUnit
        MaterialThermalCondUnitLabel.Text = ThermalConductivityUnit
        S_EnterHoUnitLabel.Text = HeatTransferCoefficientUnit
        S_CalculateHoUnitLabel.Text = HeatTransferCoefficientUnit
        ' These volume-flow labels use VolumetricFlowUnit, not the hourly VolumetricFlowUnit_h
        ' offered in the flow-rate combos.
        TubeSideVolFlowUnitLabel.Text = VolumetricFlowUnit
        S_SideVolFlowUnitLabel.Text = VolumetricFlowUnit
        T_VelSettingUnitLabel.Text = VelocityUnit
        S_VelSettingUnitLabel.Text = VelocityUnit
        ' Working and design pressure labels take StressUnit, not PressureUnit1, which the
        ' pressure-drop labels above use.
        S_WorkingPressureUnitLabel.Text = StressUnit
        T_WorkingPressureUnitLabel.Text = StressUnit

        MinThicknessUnitLabel.Text = TubeThicknessUnit
        MinRecommendedShellThicknessUnitLabel.Text = TubeThicknessUnit
        ShellThicknessUnitLabel.Text = TubeThicknessUnit
        AdjustedShellThicknessUnitLabel.Text = TubeThicknessUnit
        Ds_unitLabel.Text = ShellDiameterUnit
        ODsUnitLabel.Text = ShellDiameterUnit

        TubeHoleDiameterUnitLabel.Text = OutsideDiameterunit
        TieRodDiameterUnitLabel.Text = OutsideDiameterunit
        S_DesignPressureUnitLabel.Text = StressUnit
        T_DesignPressureUnitLabel.Text = StressUnit

        S_HeadThicknessUnitLabel.Text = TubeThicknessUnit
        S_NozzleThicknessUnitLabel.Text = TubeThicknessUnit

        T_SheetThicknessUnitLabel.Text = TubeThicknessUnit
        T_ChannelThicknessUnitLabel.Text = TubeThicknessUnit
        T_NozzleThicknessUnitLabel.Text = TubeThicknessUnit

        BaffletoShellClearanceUnitLabel.Text = BaffleSpacingUnit
        BaffleSpacingUnitLabel.Text = BaffleSpacingUnit
        MaxBaffleSpacingUnitLabel.Text = BaffleSpacingUnit

        S_NozThikcknessOutletUnit.Text = TubeThicknessUnit
        T_NozThikcknessOutletUnit.Text = TubeThicknessUnit

        CLUnitLabel.Text = PitchUnit
        RequiredUreqUnitLabel.Text = HeatTransferCoefficientUnit


    End Function


    Private Sub Check1_Click()
        On Error Resume Next
        If S_CalcT1Check.Checked = True Then

            S_T1Text.Enabled = False
            S_T1Text.Text = "0"
        Else
            S_T1Text.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Classifies the shell-side stream from its two temperatures. If T2 is below T1, the stream
    ''' cools and is labelled hot. For example, T1 = 80 and T2 = 40 with phase Liquid gives "Hot
    ''' Liquid". Hot and cold are set only while none of the four calculate-temperature boxes is
    ''' checked. Equal temperatures clear the label in every case. A box that does not parse leaves
    ''' its variable at 0, because the failing CDbl line is skipped.
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_PhaseCombo.SelectedIndexChanged
        On Error Resume Next
        If S_T1Text.Text <> vbNullString And S_T2Text.Text <> vbNullString Then

            Dim T1, T2 As Double

            T1 = CDbl(S_T1Text.Text)
            T2 = CDbl(S_T2Text.Text)

            If T2 < T1 And S_CalcT1Check.Checked = False And S_CalcT2Check.Checked = False And T_CalcT1Check.Checked = False And T_CalcT2Check.Checked = False Then S_typeLabel.Text = "Hot " & S_PhaseCombo.Text
            If T2 > T1 And S_CalcT1Check.Checked = False And S_CalcT2Check.Checked = False And T_CalcT1Check.Checked = False And T_CalcT2Check.Checked = False Then S_typeLabel.Text = "Cold " & S_PhaseCombo.Text
            If T2 = T1 Then S_typeLabel.Text = ""

        End If

        ' Inserting at index 0 puts the newest message at the top of the main form's log. The
        ' warning fires only when the phase is Liquid and the enthalpy option is checked.
        If S_PhaseCombo.Text = "Liquid" And S_HCheck.Checked = True Then
            SoftwareMainForm.LogListBox.Items.Insert(0, "Warning (Shell side): only use the specific enthalpy if you have Steam, if you do please change the phase to Gas")

        End If


    End Sub

    ''' <summary>
    ''' Same classification for the tube side, with two differences. It ignores the
    ''' calculate-temperature boxes, and the label reads "Hot Side" or "Cold Side" without the
    ''' phase.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_PhaseCombo.SelectedIndexChanged
        On Error Resume Next
        If T_T1Text.Text <> vbNullString And T_T2Text.Text <> vbNullString Then
            Dim T1, T2 As Double

            T1 = CDbl(T_T1Text.Text)
            T2 = CDbl(T_T2Text.Text)

            If T2 < T1 Then T_typeLabel.Text = "Hot Side"

            If T2 > T1 Then T_typeLabel.Text = "Cold Side"

            If T2 = T1 Then T_typeLabel.Text = ""
        End If

        ' The tube-side counterpart of the shell-side enthalpy warning, with the same condition
        ' and log position.
        If T_PhaseCombo.Text = "Liquid" And T_HCheck.Checked = True Then
            SoftwareMainForm.LogListBox.Items.Insert(0, "Warning (Tube side): only use the specific enthalpy if you have Steam, if you do please change the phase to Gas")
        End If

    End Sub

    ''' <summary>
    ''' Marking the shell-side T1 as unknown clears and locks its box. If a tube-side temperature is
    ''' also unknown, the duty must be typed in: EnteringQ becomes True and the Q entry box is
    ''' enabled. Otherwise the duty is calculated and EnteringQ becomes False. Only cross-side pairs
    ''' count, so checking both shell-side boxes alone still selects calculation here.
    ''' </summary>
    Private Sub Check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_CalcT1Check.CheckedChanged
        On Error Resume Next
        If S_CalcT1Check.Checked = True Then

            S_T1Text.Enabled = False
            S_T1Text.Clear()

            If T_CalcT2Check.Checked = True Then

                QLabel.Enabled = True
                EnterQTextBox.Clear()
                EnterQTextBox.Enabled = True
                AmendQCheck.Enabled = False
                EnterQLabel.Enabled = True
                EnteringQ = True
                SpecifyQRadioButton.Checked = True

            ElseIf T_CalcT1Check.Checked = True Then

                QLabel.Enabled = True
                EnterQTextBox.Clear()
                EnterQTextBox.Enabled = True
                AmendQCheck.Enabled = False
                EnterQLabel.Enabled = True
                EnteringQ = True
                SpecifyQRadioButton.Checked = True

            Else

                QLabel.Enabled = False
                EnterQTextBox.Enabled = False
                AmendQCheck.Enabled = True
                EnterQLabel.Enabled = False
                EnteringQ = False
                CalculateQRadioButton.Checked = True

            End If
        Else
            ' On unchecking, only the T1 box, the Q entry box and its label change. EnteringQ,
            ' QLabel, AmendQCheck and the radio buttons keep the values the last checked state
            ' gave them.
            S_T1Text.Enabled = True

            EnterQTextBox.Enabled = False
            EnterQLabel.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Mirror of the shell-side T1 handler for T2, with the same cross-side rule. For example, with
    ''' T_CalcT1Check already checked, checking this box sets EnteringQ to True and selects
    ''' SpecifyQRadioButton.
    ''' </summary>
    Private Sub Check2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_CalcT2Check.CheckedChanged
        On Error Resume Next
        If S_CalcT2Check.Checked = True Then
            S_T2Text.Enabled = False
            S_T2Text.Clear()

            If T_CalcT2Check.Checked = True Then

                QLabel.Enabled = True
                EnterQTextBox.Clear()
                EnterQTextBox.Enabled = True
                AmendQCheck.Enabled = False
                EnterQLabel.Enabled = True
                EnteringQ = True
                SpecifyQRadioButton.Checked = True

            ElseIf T_CalcT1Check.Checked = True Then

                QLabel.Enabled = True
                EnterQTextBox.Clear()
                EnterQTextBox.Enabled = True
                AmendQCheck.Enabled = False
                EnterQLabel.Enabled = True
                EnteringQ = True
                SpecifyQRadioButton.Checked = True

            Else

                QLabel.Enabled = False
                EnterQTextBox.Enabled = False
                AmendQCheck.Enabled = True
                EnterQLabel.Enabled = False
                EnteringQ = False
                CalculateQRadioButton.Checked = True

            End If

        Else
            S_T2Text.Enabled = True

            EnterQTextBox.Enabled = False
            EnterQLabel.Enabled = False

        End If


    End Sub

    ''' <summary>
    ''' Tube-side T1 version of the same rule. It enables typed-in duty only when one of the
    ''' shell-side calculate boxes is already checked.
    ''' </summary>
    Private Sub Check3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_CalcT1Check.CheckedChanged
        On Error Resume Next
        If T_CalcT1Check.Checked = True Then
            T_T1Text.Enabled = False
            T_T1Text.Clear()

            ' The S_CalcT2Check test comes first, but both branches do the same thing, so the
            ' order does not change the result.
            If S_CalcT2Check.Checked = True Then
                QLabel.Enabled = True
                EnterQTextBox.Clear()
                EnterQTextBox.Enabled = True
                AmendQCheck.Enabled = False
                EnterQLabel.Enabled = True
                EnteringQ = True
                SpecifyQRadioButton.Checked = True
            ElseIf S_CalcT1Check.Checked = True Then
                QLabel.Enabled = True
                EnterQTextBox.Clear()
                EnterQTextBox.Enabled = True
                AmendQCheck.Enabled = False
                EnterQLabel.Enabled = True
                EnteringQ = True
                SpecifyQRadioButton.Checked = True
            Else
                QLabel.Enabled = False
                EnterQTextBox.Enabled = False
                AmendQCheck.Enabled = True
                EnterQLabel.Enabled = False
                EnteringQ = False
                CalculateQRadioButton.Checked = True
            End If
        Else
            T_T1Text.Enabled = True

            EnterQTextBox.Enabled = False
            EnterQLabel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tube-side T2 version. Checking it after any shell-side calculate box gives a duty that must
    ''' be entered. Checking it alone leaves the duty to be calculated.
    ''' </summary>
    Private Sub Check4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_CalcT2Check.CheckedChanged
        On Error Resume Next
        If T_CalcT2Check.Checked = True Then
            T_T2Text.Enabled = False
            T_T2Text.Clear()
            If S_CalcT2Check.Checked = True Then
                QLabel.Enabled = True
                EnterQTextBox.Clear()
                EnterQTextBox.Enabled = True
                AmendQCheck.Enabled = False
                EnterQLabel.Enabled = True
                EnteringQ = True
                SpecifyQRadioButton.Checked = True
            ElseIf S_CalcT1Check.Checked = True Then
                QLabel.Enabled = True
                EnterQTextBox.Clear()
                EnterQTextBox.Enabled = True
                AmendQCheck.Enabled = False
                EnterQLabel.Enabled = True
                EnteringQ = True
                SpecifyQRadioButton.Checked = True
            Else
                QLabel.Enabled = False
                EnterQTextBox.Enabled = False
                AmendQCheck.Enabled = True
                EnterQLabel.Enabled = False
                EnteringQ = False
                CalculateQRadioButton.Checked = True
            End If
        Else
            T_T2Text.Enabled = True

            EnterQTextBox.Enabled = False
            EnterQLabel.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' A flow to be calculated has its box locked and set to "0" rather than cleared, unlike the
    ''' temperature boxes above. Unchecking re-enables the box but leaves the "0" in it.
    ''' </summary>
    Private Sub Check5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcShellsideFlowCheck.CheckedChanged
        On Error Resume Next
        If CalcShellsideFlowCheck.Checked = True Then

            S_FlowRateText.Enabled = False
            S_FlowRateText.Text = "0"


        Else

            S_FlowRateText.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Tube-side counterpart of the shell-side flow handler, with the same locking, the same "0"
    ''' and the same re-enabling.
    ''' </summary>
    Private Sub Check6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcTubeSideFlowCheck.CheckedChanged
        On Error Resume Next
        If CalcTubeSideFlowCheck.Checked = True Then
            T_FlowRateText.Enabled = False
            T_FlowRateText.Text = "0"
        Else
            T_FlowRateText.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Derives the shell-side Prandtl number as Cp times viscosity over thermal conductivity,
    ''' rounded to three decimals. For example, Cp = 4180, viscosity = 0.001 and K = 0.6 give
    ''' 6.96667, stored as 6.967. The three inputs are read before the box state is checked. An
    ''' empty or unparseable box skips its conversion and leaves the variable at 0, which the zero
    ''' checks below then report.
    ''' </summary>
    Private Sub Check11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_PrCalcCheck.CheckedChanged

        On Error Resume Next

        Dim Cp, K, Pr As Double
        Dim Visc As Decimal

        Cp = CDbl(S_CpText.Text)

        Visc = CDec(S_ViscText.Text)

        K = CDbl(S_KText.Text)

        If S_PrCalcCheck.Checked = True Then

            ' Each zero check also guards the division: K = 0 is rejected before Cp * Visc / K
            ' runs.
            If Cp = 0 Then

                MsgBox("Please enter Specific Heat capacity before estimation", MsgBoxStyle.Critical)

                ' Unchecking the box here raises this handler again. That run takes the Else
                ' branch, re-enabling S_PrText and writing 0 into it before this Exit Sub is
                ' reached.
                S_PrCalcCheck.Checked = False

                Exit Sub

            End If

            If Visc = 0 Then

                MsgBox("Please enter viscosity before estimation", MsgBoxStyle.Critical)

                S_PrCalcCheck.Checked = False

                Exit Sub

            End If

            If K = 0 Then

                MsgBox("Please enter thermal conductivity before estimation", MsgBoxStyle.Critical)

                S_PrCalcCheck.Checked = False

                Exit Sub

            End If

            ' Multiplying a Double by a Decimal gives a Double. FormatNumber rounds it to three
            ' decimals as text, and CDbl turns that text back into a number.
            Pr = CDbl(FormatNumber(Cp * Visc / K, 3))


            S_PrText.Text = Pr

            ' While the box is checked, the computed value is shown read-only so it cannot be
            ' edited by hand.
            S_PrText.Enabled = False


        Else

            ' Unchecking returns the field to manual entry and resets it to 0, so a stale
            ' calculated value does not remain.
            S_PrText.Enabled = True

            Pr = 0

            S_PrText.Text = Pr

        End If
    End Sub


End Class
