' Two list-selection handlers pick a Nusselt-number correlation for the tube side and for the
' shell side of a heat exchanger design step. Each handler compares the selected list text with
' fixed formula strings. It then parses the inputs that formula needs from text boxes and labels
' on the form, describes the correlation, shows or hides the Jh controls and writes a Nusselt
' value to a locked text box. Reynolds, Prandtl, velocity and property fields must already hold
' numbers before a selection is made. Any parse failure is caught and reported in a message box.
' The form-level flags SIUnit, USUnit and Shell_Jh_isDefined steer some branches.
Partial Public Class Design1Steps
    Inherits System.Windows.Forms.Form

#Region "     Sieder and Tate for Viscous Liquid"

    ''' <summary>
    ''' Runs on every tube-side selection change. Each branch matches the list text exactly, so a
    ''' formula string edited in the list items must be edited here too, or the selection falls
    ''' through to the manual-entry Else branch.
    ''' </summary>
    Private Sub TubeCorrelationsListBox_SelectedIndexChanged(sender As Object, _
    e As EventArgs) Handles TubeCorrelationsListBox.SelectedIndexChanged
        ' T_Nu starts at zero, so any branch whose unit checks all fail still writes a defined
        ' number.
        Dim T_Nu, T_Re, T_Pr, T_Length, T_D, T_Viscosity, T_ViscosityW As Double

        T_Nu = 0.0
        Try
            ' Clears any highlighted row in the tube correlation grid on each new choice. The
            ' row-count check skips the call when the grid is empty.
            If TCorr2DataGridView.RowCount > 0 Then
                TCorr2DataGridView.ClearSelection()
            End If

            ' The description label is set before any input is parsed. If a later CDbl fails, the
            ' new description stays on screen while the Nu box keeps its previous text.
            If TubeCorrelationsListBox.Text = "Nu = 0.027 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14" Then  'Sieder and Tate
                T_CorrelationDescLabel.Text = "Sieder and Tate" & vbCrLf & "Application: for Re > 10^4 , 0.7 < Pr < 16700 , Smooth long tubes , [L/Di] greater than or equal to 10" & vbCrLf & "Used for viscous Liquids"
                ' CDbl raises an InvalidCastException on blank or non-numeric text, such as an
                ' empty viscosity box. Control then jumps to the Catch block and nothing below it
                ' in this branch runs.
                T_Viscosity = CDbl(T_ViscText.Text)
                '***!!!! tube side velocity must be calculated first
                T_Re = CDbl(T_ReynoldsNumberLabel.Text)
                T_Pr = CDbl(T_PrNumberLabel.Text)
                T_Length = CDbl(LText.Text)
                T_D = CDbl(IDText.Text)

                ' Wall viscosity is parsed only while the ignore box is unchecked. With the box
                ' checked, T_ViscWTextBox may be blank without raising an error.
                If T_IgnoreViscWCheckBox.Checked = False Then
                    T_ViscosityW = CDbl(T_ViscWTextBox.Text)
                    T_Nu = 0.0
                Else
                    T_Nu = 0.0

                End If
                ' FormatNumber rounds to three decimals and uses the current culture's grouping,
                ' so 1234.5678 appears as "1,234.568" under US settings.
                T_NuTextBox.Text = FormatNumber(T_Nu, 3)
                ' Disabling the box keeps a computed value from being typed over. Only the
                ' manual-entry branch enables it again.
                T_NuTextBox.Enabled = False
                ' The Jh label and box belong only to the Jh-factor correlation. Every other
                ' branch hides them so a stale Jh value is not shown.
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.023 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14" Then  'Sieder and Tate for non-viscous liquids
                T_CorrelationDescLabel.Text = "Sieder and Tate" & vbCrLf & "Used for non-viscous liquids"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False
                T_Viscosity = CDbl(T_ViscText.Text)
                '***!!!! tube side velocity must be calculated first
                T_Re = CDbl(T_ReynoldsNumberLabel.Text)
                T_Pr = CDbl(T_PrNumberLabel.Text)
                T_Length = CDbl(LText.Text)
                T_D = CDbl(IDText.Text)

                If T_IgnoreViscWCheckBox.Checked = False Then
                    T_ViscosityW = CDbl(T_ViscWTextBox.Text)
                    'https://www.neutrium.net/heat-transfer/convective-heat-transfer-through-tubes/#equations
                    T_Nu = 0.0

                Else
                    '**** Guess value ******
                    T_Nu = 0.0
                End If
                T_NuTextBox.Text = FormatNumber(T_Nu, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.021 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14" Then  'Sieder and Tate for gases
                T_CorrelationDescLabel.Text = "Sieder and Tate" & vbCrLf & "Used for gases"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False
                T_Viscosity = CDbl(T_ViscText.Text)
                '***!!!! tube side velocity must be calculated first
                T_Re = CDbl(T_ReynoldsNumberLabel.Text)
                T_Pr = CDbl(T_PrNumberLabel.Text)
                T_Length = CDbl(LText.Text)
                T_D = CDbl(IDText.Text)

                If T_IgnoreViscWCheckBox.Checked = False Then
                    T_ViscosityW = CDbl(T_ViscWTextBox.Text)
                    'https://www.neutrium.net/heat-transfer/convective-heat-transfer-through-tubes/#equations
                    T_Nu = 0.0

                Else
                    '**** Guess value ******
                    T_Nu = 0.0
                End If

                T_NuTextBox.Text = FormatNumber(T_Nu, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = 1.86 * ([Re * Pr * (Di/L)]^0.33) * [u/u wall]^0.14" Then  'Sieder and Tate
                T_CorrelationDescLabel.Text = "Sieder and Tate" & vbCrLf & "Application:  for  Laminar flow, smooth tube, Re * Pr * [Di/L] > 10" & vbCrLf & "Used for gases, organic liquids, aqueous solutions"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False
                T_Viscosity = CDbl(T_ViscText.Text)
                '***!!!! tube side velocity must be calculated first
                T_Re = CDbl(T_ReynoldsNumberLabel.Text)
                T_Pr = CDbl(T_PrNumberLabel.Text)
                T_Length = CDbl(LText.Text)
                T_D = CDbl(IDText.Text)

                If T_IgnoreViscWCheckBox.Checked = False Then
                    T_ViscosityW = CDbl(T_ViscWTextBox.Text)
                    'https://www.neutrium.net/heat-transfer/convective-heat-transfer-through-tubes/#equations
                    T_Nu = 0.0

                Else
                    '**** Guess value ******
                    T_Nu = 0.0
                End If
                T_NuTextBox.Text = FormatNumber(T_Nu, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14" Then  'Sieder and Tate with JH Factor
                T_CorrelationDescLabel.Text = "Sieder and Tate" & vbCrLf & "Where Jh is the heat transfer factor - Can be obtained from literature sources"
                JhLabel.Visible = True
                T_JhTextBox.Visible = True
                T_NuTextBox.Enabled = False
                ' Viscosity is kept as raw text rather than parsed here. Unlike the other Sieder
                ' and Tate branches, a non-numeric viscosity does not raise an error in this
                ' branch.
                Dim Viscosity As Object = T_ViscText.Text
                '***!!!! tube side velocity must be calculated first
                T_Re = CDbl(T_ReynoldsNumberLabel.Text)
                T_Pr = CDbl(T_PrNumberLabel.Text)
                Dim ViscosityW As Object
                ' JH stays Nothing in this branch because no Jh value is read for the tube side.
                Dim JH As Object = Nothing
                Dim Re As Object = 0
                Dim NuT As Double = 0.0


                If T_IgnoreViscWCheckBox.Checked = False Then
                    ViscosityW = T_ViscWTextBox.Text
                    'https://www.neutrium.net/heat-transfer/convective-heat-transfer-through-tubes/#equations
                    T_Nu = 0.0

                Else
                    '**** Guess value ******
                    T_Nu = 0.0
                End If
                T_NuTextBox.Text = FormatNumber(T_Nu, 3)
                ' The named format "Scientific" writes a number such as 0.0035 as "3.50E-03".
                T_JhTextBox.Text = Format(JH, "Scientific")

            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.036 * [Re^0.8] * [Pr^0.33] * [Di/L]^0.055" Then  'Nusselt based on theory validated by experiments
                ' No input is parsed in this branch, so it completes even when the property fields
                ' are blank.
                T_CorrelationDescLabel.Text = "Nusselt" & vbCrLf & "Application:  for  Turbulent flow, Short smooth tube, 10 < [L/Di] < 400"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False
                '***!!!! tube side velocity must be calculated first

                T_Nu = 0.0
                T_NuTextBox.Text = FormatNumber(T_Nu, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.0225 * [Re^0.8] * [Pr^0.3]" Then  'Dittus and Boelter
                T_CorrelationDescLabel.Text = "Dittus and Boelter" & vbCrLf & "Application:  for  Re > 10^4 , 0.7 < Pr < 160 , Smooth long tubes, [L/Di] greater than or equal to 10" & vbCrLf & "Used for liquids being cooled"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False
                '***!!!! tube side velocity must be calculated first
                T_Re = CDbl(T_ReynoldsNumberLabel.Text)
                ' Only Reynolds and Prandtl are parsed here, so these two labels must hold
                ' numbers. The length and diameter boxes are not read.
                T_Pr = CDbl(T_PrNumberLabel.Text)

                '**** Guess value *****
                T_Nu = 0.0
                T_NuTextBox.Text = FormatNumber(T_Nu, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = 0.0225 * [Re^0.8] * [Pr^0.4]" Then  'Dittus and Boelter
                ' This branch reads no inputs, unlike the cooling form just above it.
                T_CorrelationDescLabel.Text = "Dittus and Boelter" & vbCrLf & "Used for liquids being heated"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                '*** Guess value*********
                T_Nu = 0.0
                T_NuTextBox.Text = FormatNumber(T_Nu, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = f/2 * (Re - 1000) * Pr / 1 + 12.7 * [(f/2)^0.5] * [(Pr^0.67) - 1]" Then    '2.3.8c VDI Section (p 1278) too slow to find f by iteration
                T_CorrelationDescLabel.Text = "Gnielinski" & vbCrLf & "Valid for 2300 <  Re < 5 x 10^6  and  0.5 < Pr <  2000"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                '*** Guess value*********
                T_Nu = 0.0
                T_NuTextBox.Text = FormatNumber(T_Nu, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = [4200 * (1.35 + 0.02Tav) * (vel_t^0.8)]/(Di^0.2)] * Di / k" Then     'Eagle and Ferguson eq. 4 - 4-23/Section 7.2.2.4
                T_CorrelationDescLabel.Text = "Eagle and Ferguson (1930)" & vbCrLf & "Developed for Water Only"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                ' Uses the tube-side velocity label, so velocity must be calculated and shown
                ' before this correlation is picked. Otherwise CDbl on the label text raises an
                ' error.
                Dim Vel_t As Double = CDbl(TubeSideVelocityLabel.Text)
                Dim Tav As Double = CDbl(T_AverageTempLabel.Text)
                Dim Thr_k As Double = CDbl(T_KText.Text)
                T_D = CDbl(IDText.Text)

                ' The SI and US checks are separate If blocks, not an ElseIf. If both flags were
                ' true, the US block runs second and its value wins. If neither is true, T_Nu
                ' keeps its initial zero. Under SI, only the exact combo text "'C" selects the
                ' metric form.
                If SIUnit = True Then
                    'verify temperature unit
                    If T_TempUnitCombo.Text = "'C" Then
                        'metric equation
                        T_Nu = 0.0
                    Else
                        'imperial equation
                        T_Nu = 0.0
                    End If
                End If
                If USUnit = True Then
                    'Imperial Equation 
                    T_Nu = 0.0

                End If

                '**** Guess value *******
                T_NuTextBox.Text = FormatNumber(T_Nu, 3)

            ElseIf TubeCorrelationsListBox.Text = "Nu = [(f/2) * Re * Pr] / [1.07 + 12.7 * (f/2)^0.5 * (Pr ^0.67 - 1)]" Then    '2.3.8c VDI Section (p 1278) too slow to find f by iteration, 7.2.2.5 Petukhov-Kirillov
                T_CorrelationDescLabel.Text = "Petukhov-Kirillov" & vbCrLf & "Valid for 10^4 <  Re < 5 x 10^6  and  0.5 < Pr <  2000"
                T_NuTextBox.Enabled = False
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

                T_Re = CDbl(T_ReynoldsNumberLabel.Text)
                T_Pr = CDbl(T_PrNumberLabel.Text)
                ' The friction factor is declared here but not derived from Reynolds in this
                ' branch.
                Dim T_fric As Double = 0.0 'friction factor is required
                '**** Guess value *******
                T_Nu = 0.0

                T_NuTextBox.Text = FormatNumber(T_Nu, 3)

            Else
                ' Any list text that matches none of the formulas lands here, including an empty
                ' selection. The Nu box is cleared and unlocked so the user can type a value.
                T_CorrelationDescLabel.Text = "Enter your Own calculated Nusselt number"
                T_NuTextBox.Enabled = True
                T_NuTextBox.Clear()
                JhLabel.Visible = False
                T_JhTextBox.Visible = False

            End If

        Catch ex As Exception
            ' Reports the exception message only. Controls updated before the failing line keep
            ' their new state.
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub


#End Region

#Region "Shell Side Correlation ListBox at design 1 step 2"

    ''' <summary>
    ''' Runs on every shell-side selection change and mirrors the tube handler. It uses exact text
    ''' matching, CDbl parsing of form fields and a locked, three-decimal Nu box, with the
    ''' shell-side controls and its own Jh handling.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ShellSideCorrelationListBox.SelectedIndexChanged
        '2.32c
        Dim ReynoldsNumber, Nu_upc As Double

        ' Nu_upc starts at zero so each branch writes a defined value even when no further
        ' assignment applies.
        Nu_upc = 0.0
        Try
            If SCorr2DataGridView.RowCount > 0 Then
                SCorr2DataGridView.ClearSelection()
            End If
            ' The Re ranges in these Kern-type branches are only shown in the description label.
            ' The parsed Reynolds number is not checked against them.
            If ShellSideCorrelationListBox.Text = "Nu = 0.641 * [Re^0.46] * [Pr^0.33] * [u/u wall]^0.14" Then
                S_correlationdesctextLabel.Text = "Application: 10 < Re < 200"
                '2.20c
                Dim Viscosity As Double = CDbl(S_ViscText.Text)
                ReynoldsNumber = CDbl(S_ReLabel.Text)
                Dim Prandtl As Double = CDbl(SPrLabel.Text)

                ' As on the tube side, S_ViscWTextBox is parsed only when wall viscosity is not
                ' ignored.
                If S_IgnoreViscWCheckBox.Checked = False Then
                    '2.20c
                    Dim ViscosityW As Double = CDbl(S_ViscWTextBox.Text)
                    'https://www.neutrium.net/heat-transfer/convective-heat-transfer-through-tubes/#equations
                    Nu_upc = 0.0

                Else
                    '*** Guess value ****
                    Nu_upc = 0.0
                End If
                S_NuTextBox.Text = FormatNumber(Nu_upc, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.491 * [Re^0.51] * [Pr^0.33] * [u/u wall]^0.14" Then ''* form 200 to 5000
                S_correlationdesctextLabel.Text = "Application: 200 < Re < 5000"
                '2.20c
                Dim Viscosity As Double = CDbl(S_ViscText.Text)
                ReynoldsNumber = CDbl(S_ReLabel.Text)
                Dim Prandtl As Double = CDbl(SPrLabel.Text)

                If S_IgnoreViscWCheckBox.Checked = False Then
                    Dim ViscosityW As Double = CDbl(S_ViscWTextBox.Text)
                    'https://www.neutrium.net/heat-transfer/convective-heat-transfer-through-tubes/#equations
                    Nu_upc = 0.0

                Else
                    '*** Guess Value *****
                    Nu_upc = 0.0
                End If
                S_NuTextBox.Text = FormatNumber(Nu_upc, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.351 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14" Then '* From 5000 to 10^6
                S_correlationdesctextLabel.Text = "Kern" & vbCrLf & "Application: 5000 < Re < 10^6"
                '2.20c
                Dim Viscosity As Double = CDbl(S_ViscText.Text)
                ReynoldsNumber = CDbl(S_ReLabel.Text)
                Dim Prandtl As Double = CDbl(SPrLabel.Text)

                If S_IgnoreViscWCheckBox.Checked = False Then
                    Dim ViscosityW As Double = CDbl(S_ViscWTextBox.Text)
                    'https://www.neutrium.net/heat-transfer/convective-heat-transfer-through-tubes/#equations
                    Nu_upc = 0.0
                Else
                    '****Guess Value *****
                    Nu_upc = 0.0
                End If

                S_NuTextBox.Text = FormatNumber(Nu_upc, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.36 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14" Then ''* From 2000 to 10^6 McAdams
                S_correlationdesctextLabel.Text = "McAdams" & vbCrLf & "Application: 2000 < Re < 10^6"
                '2.20c
                Dim Viscosity As Double = CDbl(S_ViscText.Text)
                ReynoldsNumber = CDbl(S_ReLabel.Text)
                Dim Prandtl As Double = CDbl(SPrLabel.Text)

                If S_IgnoreViscWCheckBox.Checked = False Then
                    Dim ViscosityW As Double = CDbl(S_ViscWTextBox.Text)
                    'https://www.neutrium.net/heat-transfer/convective-heat-transfer-through-tubes/#equations
                    Nu_upc = 0.0
                Else
                    'Guess Value ********
                    Nu_upc = 0.0
                End If

                S_NuTextBox.Text = FormatNumber(Nu_upc, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.2 * [Re^0.6] * [Pr^0.4]" Then ''* Taborek
                S_correlationdesctextLabel.Text = "Taborek" & vbCrLf & "Application: Turbulent Flow"
                ' The Taborek branch parses outer diameter, density, shell velocity and viscosity
                ' instead of reading S_ReLabel. Its Reynolds number is set inside the unit branch
                ' below, so all four fields must be numeric first.
                Dim DO_Cstar As Double = CDbl(ODText.Text)
                Dim Dens As Double = CDbl(S_DensityText.Text)
                Dim VelShell As Double = CDbl(S_SideVelocityLabel.Text)
                Dim Viscosity As Double = CDbl(S_ViscText.Text)

                ' Any state other than SIUnit being True takes the second path, so US units and an
                ' unset flag are treated alike here.
                If SIUnit = True Then
                    '2.26c
                    ReynoldsNumber = 0.0
                Else
                    ReynoldsNumber = 0.0
                End If

                Dim Prandtl As Double = CDbl(SPrLabel.Text)
                Nu_upc = 0.0
                S_NuTextBox.Text = FormatNumber(Nu_upc, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14" Then
                S_correlationdesctextLabel.Text = "Jh chart is limited to Segmental baffles only"
                Dim JH As Object = Nothing
                S_JhLabel.Visible = True
                S_JhTextBox.Visible = True
                '2.20c
                Dim Viscosity As Double = CDbl(S_ViscText.Text)
                ReynoldsNumber = CDbl(S_ReLabel.Text)
                Dim Prandtl As Double = CDbl(SPrLabel.Text)

                ' The Jh value comes from the form-level Shell_Jh, not from the text box. The text
                ' box only displays it.
                If Shell_Jh_isDefined = True Then
                    JH = Shell_Jh
                    ' Assigning the Object JH to Text relies on late-bound conversion to a string.
                    S_JhTextBox.Text = JH

                    If S_IgnoreViscWCheckBox.Checked = False Then
                        Dim ViscosityW As Double = CDbl(S_ViscWTextBox.Text)
                        'https://www.neutrium.net/heat-transfer/convective-heat-transfer-through-tubes/#equations
                        Nu_upc = 0.0
                    Else
                        Nu_upc = 0.0
                    End If
                    S_NuTextBox.Text = FormatNumber(Nu_upc, 3)

                Else
                    ' When no shell Jh is defined, both boxes show 0 instead of a formatted value.
                    ' Wall viscosity is not parsed on this path.
                    S_NuTextBox.Text = 0
                    S_JhTextBox.Text = 0
                End If


                ' Locks the Nu box on both Jh paths. The Jh controls were made visible above
                ' whether or not Jh is defined.
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.131 * [Re^0.69]" Then
                '*** This equation is for Re of more than 05 tube rows Triangular pitch Gases Only*************************
                S_correlationdesctextLabel.Text = "Reither" & vbCrLf & "Application: for 5 or more tube rows, Triangular pitch, Gases only"
                ' The Reither branches read only Reynolds, since their formulas carry no Prandtl
                ' or viscosity term.
                ReynoldsNumber = CDbl(S_ReLabel.Text)
                Nu_upc = 0.0
                S_NuTextBox.Text = FormatNumber(Nu_upc, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            ElseIf ShellSideCorrelationListBox.Text = "Nu = 0.131 * [Re^0.654]" Then  'Reither
                '*** This equation is for Re of more than 05 tube rows Square pitch Gases Only*************************
                S_correlationdesctextLabel.Text = "Application: for 5 or more tube rows, Square pitch, Gases only"
                ' Same as the triangular-pitch branch except for the pitch named in the
                ' description. The parsed input is the same Reynolds label.
                ReynoldsNumber = CDbl(S_ReLabel.Text)
                Nu_upc = 0.0
                S_NuTextBox.Text = FormatNumber(Nu_upc, 3)
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_NuTextBox.Enabled = False

            Else
                ' Unmatched shell-side text clears and unlocks the Nu box for manual entry and
                ' hides the Jh controls.
                S_NuTextBox.Clear()
                S_NuTextBox.Enabled = True
                S_JhLabel.Visible = False
                S_JhTextBox.Visible = False
                S_correlationdesctextLabel.Text = "Enter Your own Nusselt Number"
            End If

        Catch ex As Exception
            ' Shows the exception text in a critical message box. Label changes made before the
            ' failure are not undone.
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub


#End Region


End Class
