' Shows the measurement units the rest of the program works in and lets the user switch between SI
' and U.S. units. The choice lives in shared flags (SIUnit, USUnit and the two
' temperature-selection flags), which this form both reads and writes. On load the flags are first
' taken from Settings.dat and then Measurement_Units runs, and only after that are the shared unit
' strings copied into the combo boxes and labels. Both radio-button handlers repeat that sequence,
' and the temperature combo handler closes an open design, rating or cases form so it can pick up
' the new temperature unit.
Imports System.IO
Public Class unit

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Reads the saved unit system, falls back to SI, and fills every unit display; any exception
    ''' is reported in a message box, leaving the displays filled only up to the failing step.
    ''' </summary>
    Private Sub unit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.MdiParent = SoftwareMainForm
            Dim objReader As StreamReader
            If (File.Exists(Application.StartupPath & "\Settings.dat")) Then
                objReader = File.OpenText(Application.StartupPath & "\Settings.dat")
                ' Each line is compared whole and case-sensitively, and later matches overwrite
                ' earlier ones, so a file holding "SI Units" and then "English (U.S.) Units" ends
                ' with USUnit = True.
                Do While objReader.Peek() <> -1
                    Dim settingLine As String = objReader.ReadLine
                    If settingLine = "SI Units" Then
                        SIUnit = True
                        USUnit = False
                    End If
                    If settingLine = "English (U.S.) Units" Then
                        SIUnit = False
                        USUnit = True
                    End If
                Loop
                objReader.Close()
            End If
            ' Covers a missing file, a file with no matching line, or flags never set, so one
            ' system is always active before the labels are filled.
            If SIUnit = False And USUnit = False Then
                SIUnit = True
            End If
            ' Cleared first because both branches add items, and without this each reload would
            ' add duplicate temperature entries.
            TempUnitCombo.Items.Clear()
            ' Runs after the flags are settled and before the unit strings are read below, so the
            ' labels show whatever values it leaves in those shared variables.
            Measurement_Units()
            ' SI offers two temperature units and U.S. only the first, and both start with the
            ' first unit selected so the two selection flags stay exclusive.
            If SIUnit = True Then
                TempUnitCombo.Text = TemperatureUnit1
                TemperatureUnit1Selected = True
                TemperatureUnit2Selected = False
                TempUnitCombo.Items.Add(TemperatureUnit1)
                TempUnitCombo.Items.Add(TemperatureUnit2)
                ' If the button was not already checked, this raises CheckedChanged, so
                ' Option1_CheckedChanged repeats the refresh done here.
                SIRadiobutton.Checked = True
            Else
                TempUnitCombo.Text = TemperatureUnit1
                TempUnitCombo.Items.Add(TemperatureUnit1)
                TemperatureUnit1Selected = True
                TemperatureUnit2Selected = False
                USRadiobutton.Checked = True
            End If
            PressureUnitCombo.Text = PressureUnit1
            MassFlowRateUnitText.Text = MassFlowRateUnit
            VolumetricFlowRateUnitText.Text = VolumetricFlowUnit
            VelocityUnitText.Text = VelocityUnit
            ThermalCondUnitText.Text = ThermalConductivityUnit
            SpecificHeatCapUnitText.Text = SpecificHeatCapacityUnit
            SpecificEnthUnitText.Text = SpecificEnthalpyUnit
            DensityUnitText.Text = DensityUnit
            ViscocityUnitText.Text = ViscocityUnit
            HeatTransfCoeffUnitText.Text = HeatTransferCoefficientUnit
            OutsideDiameterUnitText.Text = OutsideDiameterunit
            PitchUnitText.Text = PitchUnit
            TubeLengthUnitText.Text = TubeLengthUnit
            InsideDiamUnitText.Text = InsideDiameterUnit
            TubeThickUnitText.Text = TubeThicknessUnit
            ShellDiamUnitText.Text = ShellDiameterUnit
            BaffleSpacingUnitText.Text = BaffleSpacingUnit
            AreaUnitText.Text = AreaUnit
            DutyUnitText.Text = DutyUnit
            FoulingFactorUnitText.Text = FoulingFactorUnit
            OHeatTransCoeefUnitText.Text = OverallHeatTransferCoeeficientUnit
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, vbCritical + vbOKOnly, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Switches to SI and rebuilds every unit display in the same order as the load handler; with
    ''' On Error Resume Next a failing statement is skipped and the rest still run.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIRadiobutton.CheckedChanged
        On Error Resume Next
        SIUnit = True
        USUnit = False
        TempUnitCombo.Items.Clear()
        Measurement_Units()
        If SIUnit = True Then
            TempUnitCombo.Text = TemperatureUnit1
            TempUnitCombo.Items.Add(TemperatureUnit1)
            TempUnitCombo.Items.Add(TemperatureUnit2)
            PressureUnitCombo.Text = PressureUnit1
        Else
            TempUnitCombo.Text = TemperatureUnit1
            TempUnitCombo.Items.Add(TemperatureUnit1)
        End If
        PressureUnitCombo.Text = PressureUnit1
        MassFlowRateUnitText.Text = MassFlowRateUnit
        VolumetricFlowRateUnitText.Text = VolumetricFlowUnit
        VelocityUnitText.Text = VelocityUnit
        ThermalCondUnitText.Text = ThermalConductivityUnit
        SpecificHeatCapUnitText.Text = SpecificHeatCapacityUnit
        SpecificEnthUnitText.Text = SpecificEnthalpyUnit
        DensityUnitText.Text = DensityUnit
        ViscocityUnitText.Text = ViscocityUnit
        HeatTransfCoeffUnitText.Text = HeatTransferCoefficientUnit
        OutsideDiameterUnitText.Text = OutsideDiameterunit
        PitchUnitText.Text = PitchUnit
        TubeLengthUnitText.Text = TubeLengthUnit
        InsideDiamUnitText.Text = InsideDiameterUnit
        TubeThickUnitText.Text = TubeThicknessUnit
        ShellDiamUnitText.Text = ShellDiameterUnit
        BaffleSpacingUnitText.Text = BaffleSpacingUnit
        AreaUnitText.Text = AreaUnit
        DutyUnitText.Text = DutyUnit
        FoulingFactorUnitText.Text = FoulingFactorUnit
        OHeatTransCoeefUnitText.Text = OverallHeatTransferCoeeficientUnit
        ' The startup form's options are mirrored only while that form is visible, so a hidden
        ' startup form keeps its old selection.
        If StartupForm.Visible And SIUnit Then
            StartupForm.USOption.Checked = False
            StartupForm.SIOption.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Switches to U.S. units and rebuilds the displays; the temperature list gets one entry
    ''' whichever branch runs, so only the first unit can be chosen here.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USRadiobutton.CheckedChanged
        On Error Resume Next
        SIUnit = False
        USUnit = True
        TempUnitCombo.Items.Clear()
        Measurement_Units()
        If USUnit = True Then
            TempUnitCombo.Text = TemperatureUnit1
            TempUnitCombo.Items.Add(TemperatureUnit1)
        Else
            TempUnitCombo.Text = TemperatureUnit1
            TempUnitCombo.Items.Add(TemperatureUnit1)
        End If
        PressureUnitCombo.Text = PressureUnit1
        MassFlowRateUnitText.Text = MassFlowRateUnit
        VolumetricFlowRateUnitText.Text = VolumetricFlowUnit
        VelocityUnitText.Text = VelocityUnit
        ThermalCondUnitText.Text = ThermalConductivityUnit
        SpecificHeatCapUnitText.Text = SpecificHeatCapacityUnit
        SpecificEnthUnitText.Text = SpecificEnthalpyUnit
        DensityUnitText.Text = DensityUnit
        ViscocityUnitText.Text = ViscocityUnit
        HeatTransfCoeffUnitText.Text = HeatTransferCoefficientUnit
        OutsideDiameterUnitText.Text = OutsideDiameterunit
        PitchUnitText.Text = PitchUnit
        TubeLengthUnitText.Text = TubeLengthUnit
        InsideDiamUnitText.Text = InsideDiameterUnit
        TubeThickUnitText.Text = TubeThicknessUnit
        ShellDiamUnitText.Text = ShellDiameterUnit
        BaffleSpacingUnitText.Text = BaffleSpacingUnit
        AreaUnitText.Text = AreaUnit
        DutyUnitText.Text = DutyUnit
        FoulingFactorUnitText.Text = FoulingFactorUnit
        OHeatTransCoeefUnitText.Text = OverallHeatTransferCoeeficientUnit
        ' Only touched while the startup form is visible, clearing SI before setting U.S. so the
        ' pair ends in the new state.
        If StartupForm.Visible And USUnit Then
            StartupForm.SIOption.Checked = False
            StartupForm.USOption.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Records which temperature unit is chosen, after closing at most one open form that depends
    ''' on it. The forms are checked in a fixed order: design, then rating, then (in SI only) cases.
    ''' Only the first visible one is asked about and closed.
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempUnitCombo.SelectedIndexChanged
        On Error Resume Next
        If SIRadiobutton.Checked Then
            If Design1Steps.Visible = True Then
                ' On No, nothing below runs, so the selection flags keep their earlier values and
                ' the open form stays as it is.
                If MsgBox("This action will close the design form to refresh settings, Do you want to proceed?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Changing units") = MsgBoxResult.Yes Then
                    ' Any text other than TemperatureUnit1 counts as the second unit; for example,
                    ' picking the second SI entry sets TemperatureUnit2Selected = True and clears
                    ' the first flag.
                    If TempUnitCombo.Text = TemperatureUnit1 Then
                        TemperatureUnit1Selected = True
                        TemperatureUnit2Selected = False
                    Else
                        TemperatureUnit1Selected = False
                        TemperatureUnit2Selected = True
                    End If
                    ' The flags are set before the form closes, so when it is opened again it can
                    ' read the new choice.
                    Design1Steps.Close()

                End If
            Else
                If rate.Visible = True Then
                    If MsgBox("This action will close the rating form to refresh settings, Do you want to proceed?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Changing units") = MsgBoxResult.Yes Then
                        If TempUnitCombo.Text = TemperatureUnit1 Then
                            TemperatureUnit1Selected = True
                            TemperatureUnit2Selected = False
                        Else
                            TemperatureUnit1Selected = False
                            TemperatureUnit2Selected = True
                        End If
                        rate.Close()
                    End If
                Else
                    If CasesForm.Visible = True Then
                        If MsgBox("This action will close the design cases form to refresh settings, Do you want to proceed?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Changing units") = MsgBoxResult.Yes Then
                            If TempUnitCombo.Text = TemperatureUnit1 Then
                                TemperatureUnit1Selected = True
                                TemperatureUnit2Selected = False
                            Else
                                TemperatureUnit1Selected = False
                                TemperatureUnit2Selected = True
                            End If

                            CasesForm.Close()
                        End If
                    Else
                        ' With no dependent form open, the choice is recorded without asking.
                        If TempUnitCombo.Text = TemperatureUnit1 Then
                            TemperatureUnit1Selected = True
                            TemperatureUnit2Selected = False
                        Else
                            TemperatureUnit1Selected = False
                            TemperatureUnit2Selected = True
                        End If
                    End If


                End If
            End If
        Else
            ' U.S. path: the cases form is not checked here, so only the design and rating forms
            ' are asked about.
            If Design1Steps.Visible = True Then
                If MsgBox("This action will close the design form to refresh settings, Do you want to proceed?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Changing units") = MsgBoxResult.Yes Then
                    If TempUnitCombo.Text = TemperatureUnit1 Then
                        TemperatureUnit1Selected = True
                        TemperatureUnit2Selected = False
                    Else
                        TemperatureUnit1Selected = False
                        TemperatureUnit2Selected = True
                    End If
                    Design1Steps.Close()

                End If
            Else
                If rate.Visible = True Then
                    If MsgBox("This action will close the rating form to refresh settings, Do you want to proceed?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Changing units") = MsgBoxResult.Yes Then
                        If TempUnitCombo.Text = TemperatureUnit1 Then
                            TemperatureUnit1Selected = True
                            TemperatureUnit2Selected = False
                        Else
                            TemperatureUnit1Selected = False
                            TemperatureUnit2Selected = True
                        End If
                        rate.Close()
                    End If
                Else
                    ' Reached when neither form is visible, so the selection is stored with no
                    ' prompt.
                    If TempUnitCombo.Text = TemperatureUnit1 Then
                        TemperatureUnit1Selected = True
                        TemperatureUnit2Selected = False
                    Else
                        TemperatureUnit1Selected = False
                        TemperatureUnit2Selected = True
                    End If

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the flag for whichever radio button is checked and then closes the form. It only sets
    ''' flags to True and never clears the other one.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        On Error Resume Next
        If USRadiobutton.Checked Then
            USUnit = True
        End If
        If SIRadiobutton.Checked Then
            SIUnit = True
        End If
        Me.Close()
    End Sub

End Class
