''' <summary>
''' Looks up a tube count on one MDI child form by walking the user through a fixed chain of
''' choices: unit system, rear head type, tube orientation, OD and pitch, tube passes and shell
''' inside diameter. Choosing a unit blanks and disables every later choice; a head type then opens
''' orientation and passes, an orientation opens OD and pitch, and a pass count opens the shell
''' diameter. The choices live in shared flags (USUnits_Count, SIUnits_Count, CountUsingSquarePitch,
''' CountUsingTriangularPitch) and combo box text, which CountButton_Click reads to pick one of
''' eight table routines. The same routines serve both unit systems; for SI input,
''' ConverShellDiameterFromSItoUS runs on the shell box first. The label then shows whatever
''' Nt_Count holds.
''' </summary>
Public Class tubecounts

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Runs each time the form loads. It settles the unit choice from the shared USUnit and SIUnit
    ''' flags and fills the shell diameter list for that unit, so the form opens matching the unit
    ''' held in those flags.
    ''' </summary>
    Private Sub tubecounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On Error Resume Next skips any failing statement and goes on with the next one, so a
        ' failed reparenting does not stop the unit setup below.
        On Error Resume Next
        ' Sub New has already set the parent; in VB the bare SoftwareMainForm is the default
        ' instance, My.Forms.SoftwareMainForm, so this normally assigns the same form again.
        Me.MdiParent = My.Forms.SoftwareMainForm
        On Error Resume Next
        ' With neither USUnit nor SIUnit set, US is the default.
        If USUnit = False And SIUnit = False Then
            SIRadioButton.Checked = False
            USRadioButton.Checked = True
            USUnit = True
            SIUnit = False
        End If
        ' Checking the matching unit button runs its handler, which sets USUnits_Count or
        ' SIUnits_Count for the lists and tables; the shell list is then rebuilt below.
        SIRadioButton.Checked = SIUnit
        USRadioButton.Checked = USUnit
        ' Cleared first so the box holds only one unit's diameters, whatever a radio handler may
        ' already have put there.
        ShellIDComboBox.Items.Clear()
        ' US list: thirty shell inside diameters in inches, ascending from 8 to 120.
        If USUnit = True Then
            ShellIDComboBox.Items.Add(8)
            ShellIDComboBox.Items.Add(10)
            ShellIDComboBox.Items.Add(12)
            ShellIDComboBox.Items.Add(13.25)
            ShellIDComboBox.Items.Add(15.25)
            ShellIDComboBox.Items.Add(17.25)
            ShellIDComboBox.Items.Add(19.25)
            ShellIDComboBox.Items.Add(21.25)
            ShellIDComboBox.Items.Add(23.25)
            ShellIDComboBox.Items.Add(25)
            ShellIDComboBox.Items.Add(27)
            ShellIDComboBox.Items.Add(29)
            ShellIDComboBox.Items.Add(31)
            ShellIDComboBox.Items.Add(33)
            ShellIDComboBox.Items.Add(35)
            ShellIDComboBox.Items.Add(37)
            ShellIDComboBox.Items.Add(39)
            ShellIDComboBox.Items.Add(42)
            ShellIDComboBox.Items.Add(45)
            ShellIDComboBox.Items.Add(48)
            ShellIDComboBox.Items.Add(54)
            ShellIDComboBox.Items.Add(60)
            ShellIDComboBox.Items.Add(66)
            ShellIDComboBox.Items.Add(72)
            ShellIDComboBox.Items.Add(78)
            ShellIDComboBox.Items.Add(84)
            ShellIDComboBox.Items.Add(90)
            ShellIDComboBox.Items.Add(96)
            ShellIDComboBox.Items.Add(108)
            ShellIDComboBox.Items.Add(120)
        End If
        ' The SI list mirrors the US list in millimetres: each entry is the inch value times 25.4,
        ' e.g. 13.25 x 25.4 = 336.55 and 120 x 25.4 = 3048. Keep both lists in step, since an SI
        ' pick is passed to ConverShellDiameterFromSItoUS before the same tables are used.
        If SIUnit = True Then
            ShellIDComboBox.Items.Add(203.2)
            ShellIDComboBox.Items.Add(254)
            ShellIDComboBox.Items.Add(304.8)
            ShellIDComboBox.Items.Add(336.55)
            ShellIDComboBox.Items.Add(387.35)
            ShellIDComboBox.Items.Add(438.15)
            ShellIDComboBox.Items.Add(488.95)
            ShellIDComboBox.Items.Add(539.75)
            ShellIDComboBox.Items.Add(590.55)
            ShellIDComboBox.Items.Add(635)
            ShellIDComboBox.Items.Add(685.8)
            ShellIDComboBox.Items.Add(736.6)
            ShellIDComboBox.Items.Add(787.4)
            ShellIDComboBox.Items.Add(838.2)
            ShellIDComboBox.Items.Add(889)
            ShellIDComboBox.Items.Add(939.8)
            ShellIDComboBox.Items.Add(990.6)
            ShellIDComboBox.Items.Add(1066.8)
            ShellIDComboBox.Items.Add(1143)
            ShellIDComboBox.Items.Add(1219.2)
            ShellIDComboBox.Items.Add(1371.6)
            ShellIDComboBox.Items.Add(1524)
            ShellIDComboBox.Items.Add(1676.4)
            ShellIDComboBox.Items.Add(1828.8)
            ShellIDComboBox.Items.Add(1981.2)
            ShellIDComboBox.Items.Add(2133.6)
            ShellIDComboBox.Items.Add(2286)
            ShellIDComboBox.Items.Add(2438.4)
            ShellIDComboBox.Items.Add(2743.2)
            ShellIDComboBox.Items.Add(3048)
        End If
    End Sub

    ''' <summary>
    ''' Sets exactly one of the five TEMA_*_Count flags from the head letter and rebuilds the tube
    ''' pass list. Text other than S, P, U, L or M leaves the flags, the pass list and the enabled
    ''' states as they were.
    ''' </summary>
    Private Sub TEMARearHeadTypeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEMARearHeadTypeComboBox.SelectedIndexChanged
        On Error Resume Next
        If TEMARearHeadTypeComboBox.Text = "S" Then
            TEMA_S_Count = True
            TEMA_P_Count = False
            TEMA_U_Count = False
            TEMA_L_Count = False
            TEMA_M_Count = False
            ' Cleared before NumberOfPassesToUse is given the box, so passes listed for the
            ' previous head type are gone.
            TubePassesComboBox.Items.Clear()
            NumberOfPassesToUse(TubePassesComboBox)
            ' Orientation and passes are opened only here, after a head type is picked; both unit
            ' handlers disable them again.
            TubeOrientationComboBox.Enabled = True
            TubePassesComboBox.Enabled = True
        End If
        If TEMARearHeadTypeComboBox.Text = "P" Then
            TEMA_S_Count = False
            TEMA_P_Count = True
            TEMA_U_Count = False
            TEMA_L_Count = False
            TEMA_M_Count = False
            TubePassesComboBox.Items.Clear()
            NumberOfPassesToUse(TubePassesComboBox)
            TubeOrientationComboBox.Enabled = True
            TubePassesComboBox.Enabled = True
        End If
        If TEMARearHeadTypeComboBox.Text = "U" Then
            TEMA_S_Count = False
            TEMA_P_Count = False
            TEMA_U_Count = True
            TEMA_L_Count = False
            TEMA_M_Count = False
            TubePassesComboBox.Items.Clear()
            NumberOfPassesToUse(TubePassesComboBox)
            TubeOrientationComboBox.Enabled = True
            TubePassesComboBox.Enabled = True
        End If
        If TEMARearHeadTypeComboBox.Text = "L" Then
            TEMA_S_Count = False
            TEMA_P_Count = False
            TEMA_U_Count = False
            TEMA_L_Count = True
            TEMA_M_Count = False
            TubePassesComboBox.Items.Clear()
            NumberOfPassesToUse(TubePassesComboBox)
            TubeOrientationComboBox.Enabled = True
            TubePassesComboBox.Enabled = True
        End If
        If TEMARearHeadTypeComboBox.Text = "M" Then
            TEMA_S_Count = False
            TEMA_P_Count = False
            TEMA_U_Count = False
            TEMA_L_Count = False
            TEMA_M_Count = True
            TubePassesComboBox.Items.Clear()
            NumberOfPassesToUse(TubePassesComboBox)
            TubeOrientationComboBox.Enabled = True
            TubePassesComboBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the pitch flags from the orientation text and hands ODPitchComboBox to TubeOD_Pt after
    ''' clearing it. Any other text clears both flags and disables the OD/pitch box, which leaves
    ''' CountButton_Click with no table to pick.
    ''' </summary>
    Private Sub TubeOrientationComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubeOrientationComboBox.SelectedIndexChanged
        On Error Resume Next
        If TubeOrientationComboBox.Text = "Square Pitch" Then
            ODPitchComboBox.Items.Clear()
            ' The old OD/pitch text is blanked too, so a pair chosen under the other orientation
            ' cannot reach the count.
            ODPitchComboBox.Text = ""
            CountUsingSquarePitch = True
            CountUsingTriangularPitch = False
            ODPitchComboBox.Enabled = True
            TubeOD_Pt(ODPitchComboBox)
        Else
            If TubeOrientationComboBox.Text = "Triangular Pitch" Then
                ODPitchComboBox.Items.Clear()
                ODPitchComboBox.Text = ""
                CountUsingSquarePitch = False
                CountUsingTriangularPitch = True
                ODPitchComboBox.Enabled = True
                TubeOD_Pt(ODPitchComboBox)
            Else
                ODPitchComboBox.Items.Clear()
                ODPitchComboBox.Text = ""
                CountUsingSquarePitch = False
                CountUsingTriangularPitch = False
                ODPitchComboBox.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same branching as the SelectedIndexChanged handler, but the OD/pitch text is not blanked. It
    ''' also runs when the text is typed or set from code, as the unit handlers do when they blank
    ''' it; that takes the last branch and disables the OD/pitch box.
    ''' </summary>
    Private Sub TubeOrientationComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubeOrientationComboBox.TextChanged
        On Error Resume Next
        If TubeOrientationComboBox.Text = "Square Pitch" Then
            ODPitchComboBox.Items.Clear()
            CountUsingSquarePitch = True
            CountUsingTriangularPitch = False
            ODPitchComboBox.Enabled = True
            TubeOD_Pt(ODPitchComboBox)
        Else
            If TubeOrientationComboBox.Text = "Triangular Pitch" Then
                ODPitchComboBox.Items.Clear()
                CountUsingSquarePitch = False
                CountUsingTriangularPitch = True
                ODPitchComboBox.Enabled = True
                TubeOD_Pt(ODPitchComboBox)
            Else
                ODPitchComboBox.Items.Clear()
                CountUsingSquarePitch = False
                CountUsingTriangularPitch = False
                ODPitchComboBox.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches to US units. It sets the unit flags that CountButton_Click reads, blanks and
    ''' disables every later choice, resets the count label and loads the inch diameters as strings.
    ''' </summary>
    Private Sub USRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USRadioButton.CheckedChanged
        On Error Resume Next
        USUnits_Count = True
        SIUnits_Count = False
        ShellIDComboBox.Items.Clear()
        TEMARearHeadTypeComboBox.Text = ""
        TubeOrientationComboBox.Text = ""
        TubeOrientationComboBox.Enabled = False
        ODPitchComboBox.Text = ""
        ODPitchComboBox.Enabled = False
        TubePassesComboBox.Text = ""
        TubePassesComboBox.Enabled = False
        ShellIDComboBox.Text = ""
        ' The shell diameter stays disabled until a tube pass count is picked.
        ShellIDComboBox.Enabled = False
        ' Reset so a count from the other unit system is not left on screen.
        NumberoftubesLabel.Text = "0"
        diameterunitLabel.Text = "in"
        If USUnits_Count = True Then
            ShellIDComboBox.Items.Add("8")
            ShellIDComboBox.Items.Add("10")
            ShellIDComboBox.Items.Add("12")
            ShellIDComboBox.Items.Add("13.25")
            ShellIDComboBox.Items.Add("15.25")
            ShellIDComboBox.Items.Add("17.25")
            ShellIDComboBox.Items.Add("19.25")
            ShellIDComboBox.Items.Add("21.25")
            ShellIDComboBox.Items.Add("23.25")
            ShellIDComboBox.Items.Add("25")
            ShellIDComboBox.Items.Add("27")
            ShellIDComboBox.Items.Add("29")
            ShellIDComboBox.Items.Add("31")
            ShellIDComboBox.Items.Add("33")
            ShellIDComboBox.Items.Add("35")
            ShellIDComboBox.Items.Add("37")
            ShellIDComboBox.Items.Add("39")
            ShellIDComboBox.Items.Add("42")
            ShellIDComboBox.Items.Add("45")
            ShellIDComboBox.Items.Add("48")
            ShellIDComboBox.Items.Add("54")
            ShellIDComboBox.Items.Add("60")
            ShellIDComboBox.Items.Add("66")
            ShellIDComboBox.Items.Add("72")
            ShellIDComboBox.Items.Add("78")
            ShellIDComboBox.Items.Add("84")
            ShellIDComboBox.Items.Add("90")
            ShellIDComboBox.Items.Add("96")
            ShellIDComboBox.Items.Add("108")
            ShellIDComboBox.Items.Add("120")
        End If
    End Sub

    ''' <summary>
    ''' SI counterpart of the US handler: the same resets, with millimetre diameters and a mm unit
    ''' label.
    ''' </summary>
    Private Sub SIRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIRadioButton.CheckedChanged
        On Error Resume Next
        USUnits_Count = False
        SIUnits_Count = True
        TEMARearHeadTypeComboBox.Text = ""
        TubeOrientationComboBox.Text = ""
        TubeOrientationComboBox.Enabled = False
        ODPitchComboBox.Text = ""
        ODPitchComboBox.Enabled = False
        TubePassesComboBox.Text = ""
        TubePassesComboBox.Enabled = False
        ShellIDComboBox.Text = ""
        ShellIDComboBox.Enabled = False
        NumberoftubesLabel.Text = "0"
        ShellIDComboBox.Items.Clear()
        diameterunitLabel.Text = "mm"
        If SIUnits_Count = True Then
            ShellIDComboBox.Items.Add("203.2")
            ShellIDComboBox.Items.Add("254")
            ShellIDComboBox.Items.Add("304.8")
            ShellIDComboBox.Items.Add("336.55")
            ShellIDComboBox.Items.Add("387.35")
            ShellIDComboBox.Items.Add("438.15")
            ShellIDComboBox.Items.Add("488.95")
            ShellIDComboBox.Items.Add("539.75")
            ShellIDComboBox.Items.Add("590.55")
            ShellIDComboBox.Items.Add("635")
            ShellIDComboBox.Items.Add("685.8")
            ShellIDComboBox.Items.Add("736.6")
            ShellIDComboBox.Items.Add("787.4")
            ShellIDComboBox.Items.Add("838.2")
            ShellIDComboBox.Items.Add("889")
            ShellIDComboBox.Items.Add("939.8")
            ShellIDComboBox.Items.Add("990.6")
            ShellIDComboBox.Items.Add("1066.8")
            ShellIDComboBox.Items.Add("1143")
            ShellIDComboBox.Items.Add("1219.2")
            ShellIDComboBox.Items.Add("1371.6")
            ShellIDComboBox.Items.Add("1524")
            ShellIDComboBox.Items.Add("1676.4")
            ShellIDComboBox.Items.Add("1828.8")
            ShellIDComboBox.Items.Add("1981.2")
            ShellIDComboBox.Items.Add("2133.6")
            ShellIDComboBox.Items.Add("2286")
            ShellIDComboBox.Items.Add("2438.4")
            ShellIDComboBox.Items.Add("2743.2")
            ShellIDComboBox.Items.Add("3048")
        End If
    End Sub

    ''' <summary>
    ''' Choosing passes is the step that opens the shell diameter; the pass count itself is not
    ''' stored here.
    ''' </summary>
    Private Sub TubePassesComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubePassesComboBox.SelectedIndexChanged
        On Error Resume Next
        ShellIDComboBox.Enabled = True
    End Sub
    ''' <summary>
    ''' Picks one of eight table routines from the unit flag, pitch flag, head letter and exact
    ''' OD/pitch text, then shows Nt_Count. Nt_Count is zeroed first, so a count from an earlier
    ''' click is not shown again when no table runs.
    ''' </summary>
    Private Sub CountButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountButton.Click
        On Error Resume Next
        NumberoftubesLabel.Text = "-"
        Nt_Count = 0
        If USUnits_Count = True Then
            If CountUsingSquarePitch = True Then
                ' Square pitch is accepted only with P, S or U heads; L and M go to the N/A
                ' branch.
                If TEMARearHeadTypeComboBox.Text = "P" Or TEMARearHeadTypeComboBox.Text = "S" Or TEMARearHeadTypeComboBox.Text = "U" Then
                    ' Each test needs an exact match with the box's item text, spacing included.
                    ' The same text can lead to a different table under triangular pitch: 3/4 inch
                    ' OD on a 1 inch pitch gives TableC3_NT here and TableC4_NT below.
                    If ODPitchComboBox.Text = "OD =5/8 inch and Pt= 13/16 inch" Then
                        TableC1_NT()
                    End If
                    If ODPitchComboBox.Text = "OD =3/4 inch and Pt= 1 inch" Then
                        TableC3_NT()
                    End If
                    If ODPitchComboBox.Text = "OD = 1 inch and Pt= 1.25 inch" Then
                        TableC5_NT()
                    End If
                    If ODPitchComboBox.Text = "OD =1.25 inch and Pt= 25/16 inch" Then
                        TableC7_NT()
                    End If
                Else
                    ' Nt_Count stays 0, so the last block of this method replaces this N/A with
                    ' Demo.
                    NumberoftubesLabel.Text = "N/A"
                    Nt_Count = 0
                End If
            End If
            ' Triangular pitch accepts all five head letters.
            If CountUsingTriangularPitch = True Then
                If TEMARearHeadTypeComboBox.Text = "L" Or TEMARearHeadTypeComboBox.Text = "M" Or TEMARearHeadTypeComboBox.Text = "P" Or TEMARearHeadTypeComboBox.Text = "S" Or TEMARearHeadTypeComboBox.Text = "U" Then
                    ' The 15/16 inch pitch is tested only under triangular pitch, where it selects
                    ' TableC2_NT.
                    If ODPitchComboBox.Text = "OD =3/4 inch and Pt= 15/16 inch" Then
                        TableC2_NT()
                    End If
                    If ODPitchComboBox.Text = "OD =3/4 inch and Pt= 1 inch" Then
                        TableC4_NT()
                    End If
                    If ODPitchComboBox.Text = "OD = 1 inch and Pt= 1.25 inch" Then
                        TableC6_NT()
                    End If
                    If ODPitchComboBox.Text = "OD =1.25 inch and Pt= 25/16 inch" Then
                        TableC8_NT()
                    End If
                Else
                    NumberoftubesLabel.Text = "N/A"
                    Nt_Count = 0
                End If
            End If
        End If
        ' The SI branches make the same table choices, but each match first passes ShellIDComboBox
        ' to ConverShellDiameterFromSItoUS. The strings give the inch sizes in mm, rounded: 3/4
        ' inch = 19.05 mm, 15/16 inch = 23.8125, shown as 23.81, and 25/16 inch = 39.6875, shown
        ' as 39.69.
        If SIUnits_Count = True Then
            If CountUsingSquarePitch = True Then
                If TEMARearHeadTypeComboBox.Text = "P" Or TEMARearHeadTypeComboBox.Text = "S" Or TEMARearHeadTypeComboBox.Text = "U" Then
                    If ODPitchComboBox.Text = "OD =15.88 mm and Pt= 20.64 mm" Then
                        ' The conversion runs only once a string has matched, so unmatched
                        ' OD/pitch text leaves the shell box as it was.
                        ConverShellDiameterFromSItoUS(ShellIDComboBox)
                        TableC1_NT()
                    End If
                    If ODPitchComboBox.Text = "OD = 19.05 mm and Pt= 25.4 mm" Then
                        ConverShellDiameterFromSItoUS(ShellIDComboBox)
                        TableC3_NT()
                    End If
                    If ODPitchComboBox.Text = "OD = 25.4 mm and Pt= 31.75 mm" Then
                        ConverShellDiameterFromSItoUS(ShellIDComboBox)
                        TableC5_NT()
                    End If
                    If ODPitchComboBox.Text = "OD =31.75 mm and Pt= 39.69 mm" Then
                        ConverShellDiameterFromSItoUS(ShellIDComboBox)
                        TableC7_NT()
                    End If
                Else
                    NumberoftubesLabel.Text = "N/A"
                    Nt_Count = 0
                End If
            End If
            If CountUsingTriangularPitch = True Then
                If TEMARearHeadTypeComboBox.Text = "L" Or TEMARearHeadTypeComboBox.Text = "M" Or TEMARearHeadTypeComboBox.Text = "P" Or TEMARearHeadTypeComboBox.Text = "S" Or TEMARearHeadTypeComboBox.Text = "U" Then
                    If ODPitchComboBox.Text = "OD =19.05 mm and Pt= 23.81 mm" Then
                        ConverShellDiameterFromSItoUS(ShellIDComboBox)
                        TableC2_NT()
                    End If
                    If ODPitchComboBox.Text = "OD =19.05 mm and Pt= 25.4 mm" Then
                        ConverShellDiameterFromSItoUS(ShellIDComboBox)
                        TableC4_NT()
                    End If
                    If ODPitchComboBox.Text = "OD = 25.4 mm and Pt= 31.75 mm" Then
                        ConverShellDiameterFromSItoUS(ShellIDComboBox)
                        TableC6_NT()
                    End If
                    If ODPitchComboBox.Text = "OD =31.75 mm and Pt= 39.69 mm" Then
                        ConverShellDiameterFromSItoUS(ShellIDComboBox)
                        TableC8_NT()
                    End If
                Else
                    NumberoftubesLabel.Text = "N/A"
                    Nt_Count = 0
                End If
            End If
        End If
        ' A zero here, whether no table ran, an N/A branch was taken or no orientation was chosen,
        ' is shown as Demo.
        If Nt_Count = 0 Then
            NumberoftubesLabel.Text = "Demo"
        Else
            If Nt_Count <> Nothing Then
                NumberoftubesLabel.Text = CStr(Nt_Count)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes this child form; On Error Resume Next skips any error raised while closing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
