''' <summary>
''' A settings window shown as a child of SoftwareMainForm, with defaults for design pressure,
''' temperature, velocities, pressure drops and units. Load starts the unit choice at SI Units, and
''' the restore button resets every field after a Yes/No confirmation. The other handlers show
''' notices, open or raise MaxVelocitiesForm, or close the form. Each handler starts with On Error
''' Resume Next, so a failing statement is skipped without any message.
''' </summary>
Public Class SettingsForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = SoftwareMainForm
        On Error Resume Next

        ' The restore handler sets this same unit value.
        Me.DefaultUnitComboBox.Text = "SI Units"


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' Only shows a notice and changes no setting.
        MsgBox("This feature is disabled in this Demo version", MsgBoxStyle.Information, "Demo version limitation")

    End Sub

    Private Sub QuestionM1Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionM1Label.Click
        On Error Resume Next
        ' vbNewLine puts each fluid's pressure-drop range on its own line of the tip.
        Dim message As String = "Liquids between 50 – 70  kPa (7 - 10 PSI) Maximum/Shell" + vbNewLine + "Viscous liquids 35 kPa (5 PSI)" + vbNewLine + "Gases between 5 – 20 kPa (0.7 - 2.8 PSI)"


        MsgBox(message, MsgBoxStyle.Information, "Tip!")

    End Sub

    Private Sub QuestionM4Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionM4Label.Click
        On Error Resume Next
        ' A visible window is brought to the front rather than shown again, so repeated clicks
        ' keep a single window.
        If MaxVelocitiesForm.Visible = True Then
            MaxVelocitiesForm.BringToFront()
        Else
            MaxVelocitiesForm.Visible = True
        End If

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()

    End Sub

    Private Sub RestoreButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreButton.Click
        On Error Resume Next
        ' Fields change only on Yes; No leaves every entry as it was.
        If MsgBox("Are you sure you want to restore default setting?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Restore settings") = MsgBoxResult.Yes Then
            ' Numbers assigned to Text are converted implicitly to strings, so 0.2 becomes its
            ' text form.
            Me.SettingDesignPressureTextbox.Text = 10
            Me.SettingDesignTempTextbox.Text = 5
            Me.BaffleSpacingFactorTextBox.Text = 0.2
            Me.DutyamendTextBox.Text = 10
            Me.dutyamendCheckBox.Checked = False
            Me.DefaultUnitComboBox.Text = "SI Units"
            ' Velocity and maximum pressure drop defaults come as SI and US pairs, for example 3
            ' and 10 for the T_ velocity fields.
            Me.T_SIVelSettingTextBox.Text = 3
            Me.T_USVelSettingTextBox.Text = 10
            Me.S_SIVelSettingTextBox.Text = 1
            Me.S_USVelSettingTextBox.Text = 3.3
            Me.T_SIMaxPDTextBox.Text = 70000
            Me.T_USMaxPDTextBox.Text = 10
            Me.S_SIMaxPDTextBox.Text = 70000
            Me.S_USMaxPDTextBox.Text = 10
            Me.UwithinTextBox.Text = 30
            Me.OverdesignTextBox.Text = 15
        End If

    End Sub

End Class
