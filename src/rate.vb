' Collects hot- and cold-stream inputs for a heat exchanger rating as an MDI child form and runs a
' three-step calculation. On load it fills the unit labels from shared unit settings, shows the
' tube-layout picture that matches the arrangement text, and loads two correlation grids from a
' CSV file beside the executable. Each Calculate button passes the selected example name and a
' step number from 1 to 3 to RedirectToAns. The buttons use Xp.Value (62, 75, then 100) to record
' finished steps, so a later step refuses to run until the earlier one has raised Xp past its
' threshold. Checkbox handlers switch fields between entered and computed values, and the four
' side radio buttons keep the hot and cold fluids on opposite sides.
Partial Public Class rate
    Inherits System.Windows.Forms.Form

    Private Sub rate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, any failure here is skipped and the next line runs. A missing
        ' column or a CSV row with too many fields therefore won't stop the form opening, but it
        ' can leave the grids only partly filled or styled.
        On Error Resume Next


        Me.MdiParent = SoftwareMainForm

        ' If neither unit-system flag is set, SI is chosen so that one system is marked before the
        ' labels are filled.
        If Not SIUnit And Not USUnit Then
            SIUnit = True
        End If
        Call SetUnits()

        '''''''''' show SQ or Tr. PICTURES
        ''''''''''''''
        If T_TubeArrangementTextbox.Text = "Square" Then
            ' The comparisons are exact and case-sensitive, so "square", a trailing space or an
            ' empty arrangement falls to the Else branch and hides both pictures.
            SqPictureBox.Visible = True
            TriangularPictureBox.Visible = False
        ElseIf T_TubeArrangementTextbox.Text = "Triangular" Then
            SqPictureBox.Visible = False
            TriangularPictureBox.Visible = True
        Else
            SqPictureBox.Visible = False
            TriangularPictureBox.Visible = False
        End If

        ' Clears the shared IsLoadingAfile flag once this form has loaded. The If only skips the
        ' write when the flag is already False.
        If IsLoadingAfile = True Then
            IsLoadingAfile = False
        End If

        ''''reading nu data on load...


        If System.IO.File.Exists(Application.StartupPath & "\nudata.csv") Then
            'load file
            Me.TCorr2DataGridView.Rows.Clear()
            ' Both grids are emptied before loading (the tube grid on the line above), so
            ' reopening the form does not stack duplicate rows. Both grids then get the same rows
            ' from one file.
            Me.SCorr2DataGridView.Rows.Clear()
            Dim nudata() As String
            ' Every line of the file becomes one row in each grid, including any header line.
            ' Fields are split on commas with no quote handling, so "A,0.023,0.8,0.4,x,Text" gives
            ' six cells, while a field that contains a comma shifts the fields after it one column
            ' to the right.
            nudata = System.IO.File.ReadAllLines(Application.StartupPath & "\nudata.csv")
            For Each nudata_row As String In nudata
                Me.TCorr2DataGridView.Rows.Add(nudata_row.Split(","c))
                Me.SCorr2DataGridView.Rows.Add(nudata_row.Split(","c))
            Next
        End If

        ' Each grid becomes a read-only, single-row pick list. Column 0 sizes to its content,
        ' column 5 takes the remaining width and columns 1 to 4 stay hidden, so this code assumes
        ' at least six columns.
        Me.TCorr2DataGridView.AllowUserToAddRows = False
        Me.TCorr2DataGridView.AllowUserToDeleteRows = False
        Me.TCorr2DataGridView.AllowUserToOrderColumns = False
        Me.TCorr2DataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
        Me.TCorr2DataGridView.ReadOnly = True
        Me.TCorr2DataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.TCorr2DataGridView.MultiSelect = False
        Me.TCorr2DataGridView.RowHeadersVisible = False
        Me.TCorr2DataGridView.EnableHeadersVisualStyles = False
        Me.TCorr2DataGridView.ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
        Me.TCorr2DataGridView.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
        Me.TCorr2DataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Purple
        Me.TCorr2DataGridView.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TCorr2DataGridView.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Me.TCorr2DataGridView.Columns(1).Visible = False
        Me.TCorr2DataGridView.Columns(2).Visible = False
        Me.TCorr2DataGridView.Columns(3).Visible = False
        Me.TCorr2DataGridView.Columns(4).Visible = False

        ' Preselects the first row when data was loaded. If the file is missing or empty, nothing
        ' is selected.
        If Me.TCorr2DataGridView.RowCount > 0 Then Me.TCorr2DataGridView.Rows(0).Selected = True

        ' These are the same settings as the tube-side grid above, so keep the two blocks in step
        ' when changing either.
        Me.SCorr2DataGridView.AllowUserToAddRows = False
        Me.SCorr2DataGridView.AllowUserToDeleteRows = False
        Me.SCorr2DataGridView.AllowUserToOrderColumns = False
        Me.SCorr2DataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
        Me.SCorr2DataGridView.ReadOnly = True
        Me.SCorr2DataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.SCorr2DataGridView.MultiSelect = False
        Me.SCorr2DataGridView.RowHeadersVisible = False
        Me.SCorr2DataGridView.EnableHeadersVisualStyles = False
        Me.SCorr2DataGridView.ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
        Me.SCorr2DataGridView.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
        Me.SCorr2DataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Purple
        Me.SCorr2DataGridView.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.SCorr2DataGridView.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Me.SCorr2DataGridView.Columns(1).Visible = False
        Me.SCorr2DataGridView.Columns(2).Visible = False
        Me.SCorr2DataGridView.Columns(3).Visible = False
        Me.SCorr2DataGridView.Columns(4).Visible = False

        If Me.SCorr2DataGridView.RowCount > 0 Then Me.SCorr2DataGridView.Rows(0).Selected = True

    End Sub
    ''' <summary>
    ''' Copies the current shared unit strings into every unit label on the form, so the labels
    ''' change only when this runs again. It returns Nothing, because StartupFormLabelVariable is
    ''' never assigned, and the caller ignores the result.
    ''' </summary>
    Private Function SetUnits()
        On Error Resume Next

        Dim StartupFormLabelVariable As Object = Nothing

        ' Measurement_Units runs before any unit string is read, so the labels below take the
        ' values the shared strings hold after it.
        Call Measurement_Units()

        ' Temperature is the only quantity with two unit choices. Unit 1 is used when its flag is
        ' set, unit 2 only when flag 1 is clear and flag 2 is set, and unit 1 again when neither
        ' flag is set.
        If TemperatureUnit1Selected Then
            HTemp_unit_shell.Text = TemperatureUnit1
            CTemp_unit_shell.Text = TemperatureUnit1
            ColdsideOutletTemUnitLabel.Text = TemperatureUnit1
            HotOutsideOutletTempUnitLabel.Text = TemperatureUnit1
            LMTDUnitLabel.Text = TemperatureUnit1

        ElseIf TemperatureUnit2Selected Then
            HTemp_unit_shell.Text = TemperatureUnit2
            CTemp_unit_shell.Text = TemperatureUnit2
            ColdsideOutletTemUnitLabel.Text = TemperatureUnit2
            HotOutsideOutletTempUnitLabel.Text = TemperatureUnit2
            LMTDUnitLabel.Text = TemperatureUnit2
        Else
            HTemp_unit_shell.Text = TemperatureUnit1
            CTemp_unit_shell.Text = TemperatureUnit1
            ColdsideOutletTemUnitLabel.Text = TemperatureUnit1
            HotOutsideOutletTempUnitLabel.Text = TemperatureUnit1
            LMTDUnitLabel.Text = TemperatureUnit1
        End If


        ' Every other quantity takes one shared unit string, whichever unit system is selected.
        HMaxPressureDropLabel.Text = PressureUnit1
        CMaxPressureDropLabel.Text = PressureUnit1
        T_PressureUnitLabel.Text = PressureUnit1
        S_PressureUnitLabel.Text = PressureUnit1


        Hflow_unit_shell.Text = MassFlowRateUnit
        Cflow_unit_shell.Text = MassFlowRateUnit

        HSpecifHCapacityUnitLabel.Text = SpecificHeatCapacityUnit
        HThermalConductivityUnitLabel.Text = ThermalConductivityUnit
        HViscocityUnitLabel.Text = ViscocityUnit
        HDensityUnitLabel.Text = DensityUnit
        HFoulingFactorUnitLabel.Text = FoulingFactorUnit

        CSpecifHCapacityUnitLabel.Text = SpecificHeatCapacityUnit
        CThermalConductivityUnitLabel.Text = ThermalConductivityUnit
        CViscocityUnitLabel.Text = ViscocityUnit
        CDensityUnitLabel.Text = DensityUnit
        CFoulingFactorUnitLabel.Text = FoulingFactorUnit

        HeatTransferAreaUnitLabel.Text = AreaUnit
        DutyUnitLabel.Text = DutyUnit

        ThermalConductivityUnitLabel.Text = ThermalConductivityUnit

        T_ODUnitLabel.Text = OutsideDiameterunit
        T_PtUnitLabel.Text = PitchUnit
        T_LUnitLabel.Text = TubeLengthUnit
        T_DIUnitLabel.Text = OutsideDiameterunit
        T_TubeThicknessUnitLAbel.Text = TubeThicknessUnit


        S_DsUnitLabel.Text = InsideDiameterUnit
        BaffleSpacingUnitLabel.Text = BaffleSpacingUnit

        T_CrosssectionalAreaUnitLabel.Text = AreaUnit
        T_AreaperPassUnitLabel.Text = AreaUnit

        HeatTransferCoeff_hi_UnitLabel.Text = HeatTransferCoefficientUnit
        T_VolumetricFlowUnitLabel.Text = VolumetricFlowUnit
        S_VolumetricFlowUnitLabel.Text = VolumetricFlowUnit
        S_VelocityUnitLabel.Text = VelocityUnit
        T_VelocityUnitLabel.Text = VelocityUnit

        S_AreacrossflowUnitLabel.Text = AreaUnit
        S_BaffleSpacingUnitLabel.Text = BaffleSpacingUnit
        S_DeUnitLabel.Text = InsideDiameterUnit
        S_CalculateHoUnitLabel.Text = HeatTransferCoefficientUnit


        R_DutyUnitLabel.Text = DutyUnit
        R_HTAUnitLabel.Text = AreaUnit
        R_OverallHTCDEsignUnitLabel.Text = HeatTransferCoefficientUnit
        R_OverallHTCDCleanUnitLabel.Text = HeatTransferCoefficientUnit


        S_EnterHoUnitLabel.Text = HeatTransferCoefficientUnit
        T_EnterHiUnitLabel.Text = HeatTransferCoefficientUnit

        RdUnitLabel.Text = FoulingFactorUnit
        CLUnitLabel.Text = PitchUnit

        Return StartupFormLabelVariable

    End Function


    ''' <summary>
    ''' The four side handlers keep the hot and cold fluids on opposite sides. Each one acts only
    ''' when its own button becomes checked. For example, checking HShell sets CTube, whose handler
    ''' re-sets HShell (no change, so no event) and clears HTube and CShell. Unchecking fires the
    ''' handlers but does nothing, so the cascade stops after one round.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HShellSideRadiobutton.CheckedChanged
        On Error Resume Next
        If HShellSideRadiobutton.Checked = True Then
            CTubeSideRadiobutton.Checked = True
            HTubesideRadiobutton.Checked = False
            CShellsideRadiobutton.Checked = False
        End If
    End Sub

    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HTubesideRadiobutton.CheckedChanged
        On Error Resume Next
        If HTubesideRadiobutton.Checked = True Then
            CShellsideRadiobutton.Checked = True
            CTubeSideRadiobutton.Checked = False
            HShellSideRadiobutton.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike the two hot-side handlers, the cold-side handlers have no On Error Resume Next.
    ''' </summary>
    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CShellsideRadiobutton.CheckedChanged
        If CShellsideRadiobutton.Checked = True Then
            HTubesideRadiobutton.Checked = True
            CTubeSideRadiobutton.Checked = False
            HShellSideRadiobutton.Checked = False
        End If
    End Sub

    Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CTubeSideRadiobutton.CheckedChanged
        If CTubeSideRadiobutton.Checked = True Then
            HShellSideRadiobutton.Checked = True
            HTubesideRadiobutton.Checked = False
            CShellsideRadiobutton.Checked = False
        End If
    End Sub

    Private Sub Check10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HChecktoCalculateCheckbox.CheckedChanged
        On Error Resume Next
        ' Prandtl number = cp × μ / k, read from the text boxes and rounded to three decimals. For
        ' example, cp 4.18, μ 0.001 and k 0.6 give 0.006967, shown as 0.007. The text is converted
        ' implicitly. A failed conversion is skipped, which leaves that variable at 0.
        Dim HSpecHeatCapacity10 As Double, HViscocity31 As Decimal, HK10, HPR As Double
        HSpecHeatCapacity10 = HSpecifHCapacityTextbox.Text
        HViscocity31 = HViscocityTextbox.Text
        HK10 = HThermalConductivityTextbox.Text
        ' The value is computed only at the moment the box is checked, so later edits to cp, μ or
        ' k show only after toggling again. Unchecking re-enables the box and resets it to 0,
        ' which discards anything the user had typed.
        If HChecktoCalculateCheckbox.Checked = True Then
            HPR = FormatNumber(HSpecHeatCapacity10 * CDec(HViscocity31) / HK10, 3)
            HPrandtlNumbTextbox.Text = HPR
            HPrandtlNumbTextbox.Enabled = False
        Else
            HPrandtlNumbTextbox.Enabled = True
            HPR = 0
            HPrandtlNumbTextbox.Text = HPR
        End If
    End Sub

    Private Sub Check11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CChecktoCalculateCheckbox.CheckedChanged
        On Error Resume Next
        ' This is the same Prandtl calculation as the hot-side handler, using the cold-side
        ' inputs.
        Dim CSpecificHeat11 As Double, CViscocity32 As Decimal, CK11, CPR As Double
        CSpecificHeat11 = CSpecifHCapacityTextbox.Text
        CViscocity32 = CViscocityTextbox.Text
        CK11 = CThermalConductivityTextbox.Text

        If CChecktoCalculateCheckbox.Checked = True Then
            CPR = FormatNumber(CSpecificHeat11 * CDec(CViscocity32) / CK11, 3)
            CPrandtlNumbTextbox.Text = CPR
            CPrandtlNumbTextbox.Enabled = False
        Else
            CPrandtlNumbTextbox.Enabled = True
            CPR = 0
            CPrandtlNumbTextbox.Text = CPR
        End If
    End Sub
    ''' <summary>
    ''' Checking sets the area to "0" and locks the box. Unchecking only unlocks it, so the user
    ''' still sees "0" until they type a value. The duty handler below works the same way.
    ''' </summary>
    Private Sub Check1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HTAChecktoCalculateCheckbox.CheckedChanged
        If HTAChecktoCalculateCheckbox.Checked = True Then
            HeatTransferAreaTextbox.Text = "0"
            HeatTransferAreaTextbox.Enabled = False
        End If
        If HTAChecktoCalculateCheckbox.Checked = False Then
            HeatTransferAreaTextbox.Enabled = True
        End If
    End Sub
    Private Sub Check4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DutyChecktoCalculateCheckbox.CheckedChanged
        If DutyChecktoCalculateCheckbox.Checked = True Then
            DutyTextbox.Text = "0"
            DutyTextbox.Enabled = False
        End If
        If DutyChecktoCalculateCheckbox.Checked = False Then
            DutyTextbox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Opens the pipesize form with the option that matches the current OD unit label: "mm" checks
    ''' Option2 and "in" checks Option1. Any other label text opens nothing.
    ''' </summary>
    Private Sub Label184_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        On Error Resume Next
        If T_ODUnitLabel.Text = "mm" Then
            pipesize.Option2.Checked = True
            pipesize.Visible = True
            pipesize.Show()
        End If
        If T_ODUnitLabel.Text = "in" Then
            pipesize.Option1.Checked = True
            pipesize.Visible = True
            pipesize.Show()
        End If
    End Sub
    ''' <summary>
    ''' Resetting Xp to 0 first means a rerun of step 1 always ends at 62. That still passes the
    ''' step-2 threshold of 60 but blocks step 3 (threshold 70) until step 2 runs again and sets 75.
    ''' Because errors in RedirectToAns are skipped, Xp reaches 62 even if that call fails.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calculate2Button.Click
        On Error Resume Next
        Xp.Value = 0
        Call RedirectToAns(StartupForm.ExamplesComboBox.Text, 1)
        Xp.Value = 62

    End Sub
    Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calculate3Button.Click
        On Error Resume Next
        ' The message names Steps 3, 6 and 7 as the user sees them, but the check only compares Xp
        ' with 60, which only step 1's value of 62 or later clears.
        If Xp.Value < 60 Then
            MsgBox("Please click on 'Calculate' button on Step 3 before moving on to Step 6", vbOKOnly + vbCritical, "Error")
            Exit Sub
        End If
        Call RedirectToAns(StartupForm.ExamplesComboBox.Text, 2)
        Xp.Value = 75

    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calculate4Button.Click
        On Error Resume Next
        If Xp.Value < 70 Then
            MsgBox("Please click on 'Calculate' button on Step 6 before moving on to Step 7", vbOKOnly + vbCritical, "Error")
            Exit Sub
        Else
            Call RedirectToAns(StartupForm.ExamplesComboBox.Text, 3)
            Xp.Value = 100
            '''''''''add insert button if cases are active in options'''''''''''

            If CasesOn Then
                AddCaseButtonForm.BringToFront()
                AddCaseButtonForm.MSGLabel.Visible = False
                AddCaseButtonForm.Label1.Enabled = True
                AddCaseButtonForm.CaseNameTextBox.Enabled = True
                AddCaseButtonForm.AddCaseButton.Enabled = True
            End If

        End If
    End Sub
    Private Sub HignoreVWCheckBox_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HignoreVWCheckBox.CheckedChanged

        ' Ignoring wall viscosity disables the box and empties it. Unchecking re-enables the box
        ' but does not restore the earlier value.
        If HignoreVWCheckBox.Checked Then
            HViscWallTextBox.Enabled = False
            HViscWallTextBox.Clear()
        Else
            HViscWallTextBox.Enabled = True
        End If

    End Sub
    Private Sub CIgnoreVWCheckBox_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CIgnoreVWCheckBox.CheckedChanged

        If CIgnoreVWCheckBox.Checked Then
            CViscWallTextBox.Enabled = False
            CViscWallTextBox.Clear()
        Else
            CViscWallTextBox.Enabled = True
        End If
    End Sub
End Class
