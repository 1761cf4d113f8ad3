' Partial form class whose handlers react to choices on the heat-transfer correlation pages.
' Picking an entry in TubeCorrelationsListBox or ShellSideCorrelationListBox first decides which
' fluid's viscosity boxes apply from the side radio buttons, then matches the exact item text,
' writes a description, parses the Reynolds and Prandtl labels and fills the matching Nu box with
' FormatNumber. Any item that matches no formula unlocks that Nu box for manual entry. The
' remaining handlers share the SIUnit and USUnit flags to load unit-specific helper forms, switch
' between entering and calculating a film coefficient, and move between the four tab pages.
Partial Public Class rate
    Inherits Form

    ''' <summary>
    ''' Runs on every tube-list selection. Any CDbl failure on blank or non-numeric text, such as ""
    ''' or "abc", jumps to the Catch, and every control change already made stays in place.
    ''' </summary>
    Private Sub TubeCorrelationsListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TubeCorrelationsListBox.SelectedIndexChanged
        Dim NuT As Double = 0
        Dim NDataT As Double = 0
        Dim NDataP As Double = 0
        Dim NDataD As Double = 0
        Dim NDataL As Double = 0
        Dim NDataViscwall As Double = 0
        Dim NDataVisc As Double = 0
        ' Starts True, but each side branch below overwrites it before it is read; with neither
        ' side radio checked the sub exits before reaching it.
        Dim isVWRemoved As Boolean = True

        Try
            'Clear any selection:
            If TCorr2DataGridView.RowCount > 0 Then TCorr2DataGridView.ClearSelection()

            ' With HShellSideRadiobutton checked, the tube fluid is read from the C-prefixed
            ' boxes; in the tube-side case it is read from the H-prefixed boxes. The shell handler
            ' uses the mirror mapping, so the two handlers must be changed together.
            If HShellSideRadiobutton.Checked = True Then
                NDataVisc = CDbl(CViscocityTextbox.Text)
                ' Wall viscosity is parsed only when the ignore box is unchecked, so a blank
                ' wall-viscosity box raises no error while it is being ignored.
                If CIgnoreVWCheckBox.Checked = False Then
                    NDataViscwall = CDbl(CViscWallTextBox.Text)
                    isVWRemoved = False
                Else
                    isVWRemoved = True
                End If

            ElseIf HTubesideRadiobutton.Checked Then
                NDataVisc = CDbl(HViscocityTextbox.Text)
                If HignoreVWCheckBox.Checked = False Then
                    NDataViscwall = CDbl(HViscWallTextBox.Text)
                    isVWRemoved = False
                Else
                    isVWRemoved = True
                End If
            Else
                ' Neither side radio is checked: only this message is shown, and the sub returns
                ' before any label or Nu box is touched.
                MsgBox("Undefined Shell/Tube sides - Please define!", vbCritical, "Error")
                Exit Sub
            End If

            ' Matching is exact and case-sensitive against the list item text. A change of even
            ' one space in an item leaves it unmatched, and it drops through to the manual-entry
            ' Else.
            If TubeCorrelationsListBox.Text = "Nu = 0.027 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14" Then
                T_CorrelationDescLabel.Text = "Sieder and Tate" + vbNewLine &
                    "Application: for Re > 10^4 , 0.7 < Pr < 16700 , Smooth long tubes , [L/Di] greater than or equal to 10" + vbNewLine &
                    "Used for viscous Liquids"

                ' All four inputs must parse, even where the result does not use them; for
                ' example, T_LTextbox holding "abc" sends this choice to the Catch before the
                ' description is followed by a Nu value.
                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)
                NDataL = CDbl(T_LTextbox.Text)
                NDataD = CDbl(T_DITextbox.Text)

                If isVWRemoved <> True Then
                    NuT = 0
                Else
                    NuT = 0
                End If

                ' FormatNumber with 3 gives three decimals and locale grouping; for example,
                ' 1234.5678 becomes "1,234.568" under a US culture.
                T_NuTextBox.Text = FormatNumber(NuT, 3)
                ' Disabled so that a calculated value cannot be typed over; only the final Else
                ' branch enables the box again.
                T_NuTextBox.Enabled = False
                ' Each tube branch sets the Jh row's visibility itself, so a choice never keeps
                ' the state left by the previous selection.
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.023 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14" Then
                T_CorrelationDescLabel.Text = "Sieder and Tate" + vbNewLine &
                    "Used for non-viscous liquids"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)
                NDataL = CDbl(T_LTextbox.Text)
                NDataD = CDbl(T_DITextbox.Text)

                If isVWRemoved <> True Then
                    NuT = 0
                Else
                    NuT = 0
                End If

                T_NuTextBox.Text = FormatNumber(NuT, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.021 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14" Then
                T_CorrelationDescLabel.Text = "Sieder and Tate" + vbNewLine &
                    "Used for gases"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)
                NDataL = CDbl(T_LTextbox.Text)
                NDataD = CDbl(T_DITextbox.Text)

                If isVWRemoved <> True Then
                    NuT = 0
                Else
                    NuT = 0
                End If

                T_NuTextBox.Text = FormatNumber(NuT, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = 1.86 * ([Re * Pr * (Di/L)]^0.33) * [u/u wall]^0.14" Then
                T_CorrelationDescLabel.Text = "Sieder and Tate" + vbNewLine &
                    "Application:  for  Laminar flow, smooth tube, Re * Pr * [Di/L] > 10" + vbNewLine &
                    "Used for gases, organic liquids, aqueous solutions"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)
                NDataL = CDbl(T_LTextbox.Text)
                NDataD = CDbl(T_DITextbox.Text)

                If isVWRemoved <> True Then
                    NuT = 0
                Else
                    NuT = 0
                End If

                T_NuTextBox.Text = FormatNumber(NuT, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14" Then
                T_CorrelationDescLabel.Text = "Sieder and Tate" + vbNewLine &
                    "Where Jh is the heat transfer factor - Can be obtained from literature sources"
                ' The only tube branch that shows the Jh row; it parses Re and Pr but never reads
                ' the length or diameter boxes.
                JhLabel.Visible = True
                T_JhTextBox.Visible = True
                T_NuTextBox.Enabled = False

                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)
                Dim NDataJh As Double
                Dim JhRef As Object
                Dim Jh As Object = Nothing
                JhRef = 0
                NDataJh = 0

                If isVWRemoved <> True Then
                    Jh = 0
                    NuT = 0
                Else
                    Jh = NDataJh * ((NDataP) ^ (0.67))
                    NuT = 0
                End If

                T_NuTextBox.Text = FormatNumber(NuT, 3)
                ' The named format "Scientific" writes two decimals and an exponent; for example,
                ' 0.00345 becomes "3.45E-03".
                T_JhTextBox.Text = Format(Jh, "Scientific")
            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.036 * [Re^0.8] * [Pr^0.33] * [Di/L]^0.055" Then
                T_CorrelationDescLabel.Text = "Nusselt" + vbNewLine &
                    "Application:  for  Turbulent flow, Short smooth tube, 10 < [L/Di] < 400"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)
                NDataL = CDbl(T_LTextbox.Text)
                NDataD = CDbl(T_DITextbox.Text)

                NuT = 0
                T_NuTextBox.Text = FormatNumber(NuT, 3)
            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.0225 * [Re^0.8] * [Pr^0.3]" Then
                T_CorrelationDescLabel.Text = "Dittus and Boelter" + vbNewLine &
                    "Application:  for  Re > 10^4 , 0.7 < Pr < 160 , Smooth long tubes, [L/Di] greater than or equal to 10" + vbNewLine &
                    "Used for liquids being cooled"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)

                NuT = 0
                T_NuTextBox.Text = FormatNumber(NuT, 3)
            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.0225 * [Re^0.8] * [Pr^0.4]" Then
                T_CorrelationDescLabel.Text = "Dittus and Boelter" + vbNewLine &
                    "Used for liquids being heated"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)

                NuT = 0
                T_NuTextBox.Text = FormatNumber(NuT, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = f/2 * (Re - 1000) * Pr / 1 + 12.7 * [(f/2)^0.5] * [(Pr^0.67) - 1]" Then
                T_CorrelationDescLabel.Text = "Gnielinski" + vbNewLine &
                    "Valid for 2300 <  Re < 5 x 10^6  and  0.5 < Pr <  2000"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)
                Dim NDataf As Double = 0
                NuT = 0

                T_NuTextBox.Text = FormatNumber(NuT, 3)


            ElseIf TubeCorrelationsListBox.Text = "Nu = [(f/2) * Re * Pr] / [1.07 + 12.7 * (f/2)^0.5 * (Pr ^0.67 - 1)]" Then
                T_CorrelationDescLabel.Text = "Petukhov-Kirillov" + vbNewLine &
                    "Valid for 10^4 <  Re < 5 x 10^6  and  0.5 < Pr <  2000"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False


                NDataT = CDbl(T_ReynoldNoLabel.Text)
                NDataP = CDbl(T_PrandtlNoLabel.Text)
                Dim NDataf As Double = 0
                NuT = 0

                T_NuTextBox.Text = FormatNumber(NuT, 3)

            Else
                T_CorrelationDescLabel.Text = "Enter your Own calculated Nusselt number"
                T_NuTextBox.Enabled = True
                T_NuTextBox.Clear()
                JhLabel.Visible = False
                T_JhTextBox.Visible = False
            End If

        Catch ex As Exception
            ' Every parse or conversion error in the handler ends here, after whatever label and
            ' visibility changes had already run.
            MsgBox("An Error has occurred: " + ex.Message, vbCritical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Shell-side counterpart of the tube handler. It picks the fluid with the reversed side
    ''' mapping and also parses density, which the Taborek entry reuses.
    ''' </summary>
    Private Sub ShellSideCorrelationListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ShellSideCorrelationListBox.SelectedIndexChanged
        Dim NuS As Double = 0
        Dim NDataT As Double = 0
        Dim NDataP As Double = 0
        Dim NDataD As Double = 0
        Dim NDataL As Double = 0
        Dim NDataViscwall As Double = 0
        Dim NDataVisc As Double = 0
        ' Defaults to False; each side branch overwrites it, and the undefined-side branch exits
        ' before it is read.
        Dim isVWIgnored As Boolean = False
        Dim NDataDen As Double = 0

        Try
            'Clear any selection:
            If SCorr2DataGridView.RowCount > 0 Then SCorr2DataGridView.ClearSelection()

            ' With HShellSideRadiobutton checked, the shell fluid is read from the H-prefixed
            ' boxes; in the tube-side case it is read from the C-prefixed boxes.
            If HShellSideRadiobutton.Checked = True Then
                NDataVisc = CDbl(HViscocityTextbox.Text)
                ' Density is parsed before any list item is matched, so a non-numeric density box
                ' sends every shell selection to the Catch.
                NDataDen = CDbl(HDensityTextbox.Text)
                If HignoreVWCheckBox.Checked = False Then
                    NDataViscwall = CDbl(HViscWallTextBox.Text)
                    isVWIgnored = False
                Else
                    isVWIgnored = True
                End If

            ElseIf HTubesideRadiobutton.Checked Then
                NDataVisc = CDbl(CViscocityTextbox.Text)
                NDataDen = CDbl(CDensityTextbox.Text)
                If CIgnoreVWCheckBox.Checked = False Then
                    NDataViscwall = CDbl(CViscWallTextBox.Text)
                    isVWIgnored = False
                Else
                    isVWIgnored = True
                End If

            Else
                MsgBox("Undefined Shell/Tube sides - Please define!", vbCritical, "Error")
                Exit Sub
            End If

            ' Shell items are matched by exact text in the same way, so editing an item string
            ' moves it into the manual-entry Else.
            If ShellSideCorrelationListBox.Text = "Nu = 0.641 * [Re^0.46] * [Pr^0.33] * [u/u wall]^0.14" Then
                S_correlationdesctextLabel.Text = "Application: 10 < Re < 200"

                NDataT = CDbl(S_ReynoldnumberLabel.Text)
                NDataP = CDbl(S_PrandtlNumberLabel.Text)

                If isVWIgnored <> True Then
                    NuS = 0
                Else
                    NuS = 0
                End If

                S_NuTextBox.Text = FormatNumber(NuS, 3)
                ' These branches change the Jh row and disable the Nu box only after Nu is
                ' written, so a parse failure above leaves the previous selection's visibility and
                ' enabled state.
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.491 * [Re^0.51] * [Pr^0.33] * [u/u wall]^0.14" Then
                S_correlationdesctextLabel.Text = "Application: 200 < Re < 5000"

                NDataT = CDbl(S_ReynoldnumberLabel.Text)
                NDataP = CDbl(S_PrandtlNumberLabel.Text)

                If isVWIgnored <> True Then
                    NuS = 0
                Else
                    NuS = 0
                End If

                S_NuTextBox.Text = FormatNumber(NuS, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.351 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14" Then
                S_correlationdesctextLabel.Text = "Kern" + vbNewLine &
                    "Application: 5000 < Re < 10^6"

                NDataT = CDbl(S_ReynoldnumberLabel.Text)
                NDataP = CDbl(S_PrandtlNumberLabel.Text)

                If isVWIgnored <> True Then
                    NuS = 0
                Else
                    NuS = 0
                End If

                S_NuTextBox.Text = FormatNumber(NuS, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.36 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14" Then
                S_correlationdesctextLabel.Text = "McAdams" + vbNewLine &
                    "Application: 2000 < Re < 10^6"

                NDataT = CDbl(S_ReynoldnumberLabel.Text)
                NDataP = CDbl(S_PrandtlNumberLabel.Text)

                If isVWIgnored <> True Then
                    NuS = 0
                Else
                    NuS = 0
                End If

                S_NuTextBox.Text = FormatNumber(NuS, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.2 * [Re^0.6] * [Pr^0.4]" Then
                ' The Taborek entry gathers its inputs differently: diameter from the tube
                ' outside-diameter box, density from the side chosen above, and S_VelocityLabel.
                ' All three must parse before anything is written.
                S_correlationdesctextLabel.Text = "Taborek" + vbNewLine &
                    "Application: Turbulent Flow"

                Dim NDataRe As Double
                NDataD = CDbl(T_ODTextbox.Text)
                Dim NDataRho As Double = NDataDen
                Dim NDataDr As Double = CDbl(S_VelocityLabel.Text)

                ' The unit branch is chosen by SIUnit alone; USUnit is not consulted here.
                If SIUnit = True Then
                    NDataRe = 0
                Else
                    NDataRe = 0
                End If
                NDataT = NDataRe
                NDataP = CDbl(S_PrandtlNumberLabel.Text)
                NuS = 0
                S_NuTextBox.Text = FormatNumber(NuS, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False
            ElseIf ShellSideCorrelationListBox.Text = "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14" Then
                S_correlationdesctextLabel.Text = "Jh chart is limited to Segmental baffles only"

                ' The Jh entry takes its factor from Shell_Jh rather than from the form's text
                ' boxes.
                Dim JhValue As Object = Nothing
                S_JhLabel.Visible = True
                S_JhTextBox.Visible = True
                NDataT = CDbl(S_ReynoldnumberLabel.Text)
                NDataP = CDbl(S_PrandtlNumberLabel.Text)

                ' Shell_Jh_isDefined gates use of Shell_Jh. When it is unset, both boxes get
                ' CStr(0), so Nu reads "0" rather than the three-decimal "0.000".
                If Shell_Jh_isDefined Then
                    JhValue = Shell_Jh
                    S_JhTextBox.Text = CStr(JhValue)
                    If isVWIgnored <> True Then
                        NuS = 0
                    Else
                        NuS = 0
                    End If
                    S_NuTextBox.Text = FormatNumber(NuS, 3)
                Else
                    S_NuTextBox.Text = CStr(0)
                    S_JhTextBox.Text = CStr(0)
                End If
                S_NuTextBox.Enabled = False
                ' Raises this form above other open windows, such as helper forms shown by the
                ' label handlers below.
                Me.BringToFront()
            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.131 * [Re^0.69]" Then
                S_correlationdesctextLabel.Text = "Reiher" + vbNewLine &
                    "Application: for 5 or more tube rows, Triangular pitch, Gases only"

                NDataT = CDbl(S_ReynoldnumberLabel.Text)
                NuS = 0
                S_NuTextBox.Text = FormatNumber(NuS, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False
            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.131 * [Re^0.654]" Then
                S_correlationdesctextLabel.Text = "Application: for 5 or more tube rows, Square pitch, Gases only"

                NDataT = CDbl(S_ReynoldnumberLabel.Text)
                NuS = 0
                S_NuTextBox.Text = FormatNumber(NuS, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            Else
                ' Any unmatched shell item clears and enables the Nu box for manual entry and
                ' hides the Jh row.
                S_NuTextBox.Clear()
                S_NuTextBox.Enabled = True
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_correlationdesctextLabel.Text = "Enter Your own Nusselt Number"
            End If

        Catch ex As Exception
            ' Collects every conversion failure from the branches above into one message box.
            MsgBox("An Error has occurred: " + ex.Message, vbCritical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' On Error Resume Next makes any failure in showing the tip a silent no-op; Q2Label_Click
    ''' shows the identical text.
    ''' </summary>
    Private Sub Q1Label_Click(sender As Object, e As EventArgs) Handles Q1Label.Click
        On Error Resume Next
        Dim msg As String = "Liquids between 50 – 70  kPa (7 - 10 PSI) Maximum/Shell" + vbNewLine &
            "Viscous liquids 35 kPa (5 PSI)" + vbNewLine &
            "Gases between 5 – 20 kPa (0.7 - 2.8 PSI)"
        MsgBox(msg, vbInformation, "Tip!")

    End Sub

    Private Sub Q2Label_Click(sender As Object, e As EventArgs) Handles Q2Label.Click
        On Error Resume Next
        Dim msg As String = "Liquids between 50 – 70  kPa (7 - 10 PSI) Maximum/Shell" + vbNewLine &
            "Viscous liquids 35 kPa (5 PSI)" + vbNewLine &
            "Gases between 5 – 20 kPa (0.7 - 2.8 PSI)"
        MsgBox(msg, vbInformation, "Tip!")


    End Sub

    ''' <summary>
    ''' The empty Catch discards any exception raised while showing BWGForm, so in that case the
    ''' click does nothing visible.
    ''' </summary>
    Private Sub BWGLabel_Click(sender As Object, e As EventArgs) Handles BWGLabel.Click
        Try
            BWGForm.Visible = True
            BWGForm.BringToFront()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles SPSLabel.Click despite its name. The flags are tested independently: SIUnit checks
    ''' Option2 and USUnit checks Option1. If both are True, Option1 is set last; if neither is,
    ''' pipesize is not shown.
    ''' </summary>
    Private Sub Label184_Click_1(sender As Object, e As EventArgs) Handles SPSLabel.Click
        On Error Resume Next
        If SIUnit = True Then
            pipesize.Option2.Checked = True
            pipesize.Visible = True
            pipesize.Show()
        End If

        If USUnit = True Then
            pipesize.Option1.Checked = True
            pipesize.Visible = True
            pipesize.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows hForm, then passes its grid to HtTransferData with "SI" or "US". If both flags are
    ''' True, the grid is loaded twice, ending with "US"; if neither is, the grid is not loaded.
    ''' S_hDBLabel_Click repeats this sequence.
    ''' </summary>
    Private Sub T_HDatabaseLabel_Click(sender As Object, e As EventArgs) Handles T_HDatabaseLabel.Click
        hForm.Visible = True
        hForm.BringToFront()
        If SIUnit = True Then HtTransferData(hForm.DataGridView1, "SI")
        If USUnit = True Then HtTransferData(hForm.DataGridView1, "US")
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked. The Checked test makes this run only
    ''' on selection, and T_CalculateRadioButton_CheckedChanged sets the opposite enabled states.
    ''' </summary>
    Private Sub T_EnterRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles T_EnterRadioButton.CheckedChanged
        If T_EnterRadioButton.Checked = True Then
            T_EnterHiLabel.Enabled = True
            T_EnterHiTextBox.Enabled = True
            T_EnterHiUnitLabel.Enabled = True
            T_CalcualteHiLabel.Enabled = False
            HeatTransferCoeff_hi_Label.Enabled = False
            HeatTransferCoeff_hi_UnitLabel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the enter handler: the calculated-hi labels are enabled and the manual hi entry is
    ''' greyed.
    ''' </summary>
    Private Sub T_CalculateRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles T_CalculateRadioButton.CheckedChanged
        If T_CalculateRadioButton.Checked = True Then
            T_EnterHiLabel.Enabled = False
            T_EnterHiTextBox.Enabled = False
            T_EnterHiUnitLabel.Enabled = False
            T_CalcualteHiLabel.Enabled = True
            HeatTransferCoeff_hi_Label.Enabled = True
            HeatTransferCoeff_hi_UnitLabel.Enabled = True
        End If
    End Sub

    Private Sub S_hDBLabel_Click(sender As Object, e As EventArgs) Handles S_hDBLabel.Click
        hForm.Visible = True
        hForm.BringToFront()
        If SIUnit = True Then HtTransferData(hForm.DataGridView1, "SI")
        If USUnit = True Then HtTransferData(hForm.DataGridView1, "US")
    End Sub

    ''' <summary>
    ''' Shell-side version of the same enter/calculate pair; it acts only when the button becomes
    ''' checked.
    ''' </summary>
    Private Sub S_EnterHoRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles S_EnterHoRadioButton.CheckedChanged
        If S_EnterHoRadioButton.Checked = True Then
            S_EnterHoLabel.Enabled = True
            S_EnterHoTextBox.Enabled = True
            S_EnterHoUnitLabel.Enabled = True
            S_CalcHoLabel.Enabled = False
            S_CalculateHoLabel.Enabled = False
            S_CalculateHoUnitLabel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Of the two shell handlers, only this one touches Calculate4Button, and it sets it enabled.
    ''' </summary>
    Private Sub S_CalculateHoRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles S_CalculateHoRadioButton.CheckedChanged
        If S_CalculateHoRadioButton.Checked = True Then
            S_EnterHoLabel.Enabled = False
            S_EnterHoTextBox.Enabled = False
            S_EnterHoUnitLabel.Enabled = False
            S_CalcHoLabel.Enabled = True
            S_CalculateHoLabel.Enabled = True
            S_CalculateHoUnitLabel.Enabled = True
            Calculate4Button.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Tab navigation: N1 goes to TP2, N2 to TP3, B1 back to TP1 and Button2 to TP4. On Error
    ''' Resume Next ignores a failed switch.
    ''' </summary>
    Private Sub N1Button_Click(sender As Object, e As EventArgs) Handles N1Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP2
    End Sub

    Private Sub N2Button_Click(sender As Object, e As EventArgs) Handles N2Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP3
    End Sub

    Private Sub B1Button_Click(sender As Object, e As EventArgs) Handles B1Button.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP1
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP4
    End Sub
End Class
