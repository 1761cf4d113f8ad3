<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.SettingDesignTempTextbox = New System.Windows.Forms.TextBox()
        Me.SettingDesignPressureTextbox = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.QuestionM4Label = New System.Windows.Forms.Label()
        Me.S_USVelSettingTextBox = New System.Windows.Forms.TextBox()
        Me.T_USVelSettingTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.S_SIVelSettingTextBox = New System.Windows.Forms.TextBox()
        Me.T_SIVelSettingTextBox = New System.Windows.Forms.TextBox()
        Me.S_VelSettingUnitLabel = New System.Windows.Forms.Label()
        Me.T_VelSettingUnitLabel = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.QuestionM1Label = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.BaffleSpacingFactorTextBox = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.S_USMaxPDTextBox = New System.Windows.Forms.TextBox()
        Me.S_SIMaxPDTextBox = New System.Windows.Forms.TextBox()
        Me.T_USMaxPDTextBox = New System.Windows.Forms.TextBox()
        Me.T_SIMaxPDTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.RestoreButton = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DefaultUnitComboBox = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DutyamendTextBox = New System.Windows.Forms.TextBox()
        Me.dutyamendCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OverdesignTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.UwithinTextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label133)
        Me.GroupBox31.Controls.Add(Me.Label135)
        Me.GroupBox31.Controls.Add(Me.Label136)
        Me.GroupBox31.Controls.Add(Me.SettingDesignTempTextbox)
        Me.GroupBox31.Controls.Add(Me.SettingDesignPressureTextbox)
        Me.GroupBox31.Controls.Add(Me.Label137)
        Me.GroupBox31.Controls.Add(Me.Label138)
        Me.GroupBox31.ForeColor = System.Drawing.Color.Black
        Me.GroupBox31.Location = New System.Drawing.Point(5, 33)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(582, 124)
        Me.GroupBox31.TabIndex = 2
        Me.GroupBox31.TabStop = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(220, 80)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(356, 26)
        Me.Label133.TabIndex = 7
        Me.Label133.Text = "Enter how many degrees you want to increase the working temperature by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Usually 5 or 10 degre" & _
    "es higher than the maximum temperature)"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(220, 31)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(310, 13)
        Me.Label135.TabIndex = 6
        Me.Label135.Text = "Enter how many % you want to increase the working pressure by"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(187, 31)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(15, 13)
        Me.Label136.TabIndex = 4
        Me.Label136.Text = "%"
        '
        'SettingDesignTempTextbox
        '
        Me.SettingDesignTempTextbox.Location = New System.Drawing.Point(145, 77)
        Me.SettingDesignTempTextbox.Name = "SettingDesignTempTextbox"
        Me.SettingDesignTempTextbox.Size = New System.Drawing.Size(36, 20)
        Me.SettingDesignTempTextbox.TabIndex = 3
        Me.SettingDesignTempTextbox.Text = "5"
        Me.SettingDesignTempTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SettingDesignPressureTextbox
        '
        Me.SettingDesignPressureTextbox.BackColor = System.Drawing.Color.White
        Me.SettingDesignPressureTextbox.Location = New System.Drawing.Point(145, 28)
        Me.SettingDesignPressureTextbox.Name = "SettingDesignPressureTextbox"
        Me.SettingDesignPressureTextbox.Size = New System.Drawing.Size(36, 20)
        Me.SettingDesignPressureTextbox.TabIndex = 2
        Me.SettingDesignPressureTextbox.Text = "10"
        Me.SettingDesignPressureTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(6, 80)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(103, 13)
        Me.Label137.TabIndex = 1
        Me.Label137.Text = "Design Temperature"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(6, 28)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(84, 13)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "Design Pressure"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(396, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "The Software load the settings below for any new project"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.QuestionM4Label)
        Me.GroupBox40.Controls.Add(Me.S_USVelSettingTextBox)
        Me.GroupBox40.Controls.Add(Me.T_USVelSettingTextBox)
        Me.GroupBox40.Controls.Add(Me.Label2)
        Me.GroupBox40.Controls.Add(Me.Label3)
        Me.GroupBox40.Controls.Add(Me.S_SIVelSettingTextBox)
        Me.GroupBox40.Controls.Add(Me.T_SIVelSettingTextBox)
        Me.GroupBox40.Controls.Add(Me.S_VelSettingUnitLabel)
        Me.GroupBox40.Controls.Add(Me.T_VelSettingUnitLabel)
        Me.GroupBox40.Controls.Add(Me.Label149)
        Me.GroupBox40.Controls.Add(Me.Label101)
        Me.GroupBox40.ForeColor = System.Drawing.Color.Black
        Me.GroupBox40.Location = New System.Drawing.Point(9, 40)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(578, 78)
        Me.GroupBox40.TabIndex = 38
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Maximum Velocities"
        '
        'QuestionM4Label
        '
        Me.QuestionM4Label.AutoSize = True
        Me.QuestionM4Label.BackColor = System.Drawing.Color.Blue
        Me.QuestionM4Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QuestionM4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuestionM4Label.ForeColor = System.Drawing.Color.White
        Me.QuestionM4Label.Location = New System.Drawing.Point(522, 16)
        Me.QuestionM4Label.Name = "QuestionM4Label"
        Me.QuestionM4Label.Size = New System.Drawing.Size(14, 13)
        Me.QuestionM4Label.TabIndex = 35
        Me.QuestionM4Label.Text = "?"
        '
        'S_USVelSettingTextBox
        '
        Me.S_USVelSettingTextBox.Location = New System.Drawing.Point(264, 49)
        Me.S_USVelSettingTextBox.Name = "S_USVelSettingTextBox"
        Me.S_USVelSettingTextBox.Size = New System.Drawing.Size(40, 20)
        Me.S_USVelSettingTextBox.TabIndex = 33
        Me.S_USVelSettingTextBox.Text = "3.3"
        Me.S_USVelSettingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_USVelSettingTextBox
        '
        Me.T_USVelSettingTextBox.Location = New System.Drawing.Point(264, 23)
        Me.T_USVelSettingTextBox.Name = "T_USVelSettingTextBox"
        Me.T_USVelSettingTextBox.Size = New System.Drawing.Size(40, 20)
        Me.T_USVelSettingTextBox.TabIndex = 32
        Me.T_USVelSettingTextBox.Text = "10"
        Me.T_USVelSettingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(311, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "ft/s"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(310, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "ft/s"
        '
        'S_SIVelSettingTextBox
        '
        Me.S_SIVelSettingTextBox.Location = New System.Drawing.Point(145, 49)
        Me.S_SIVelSettingTextBox.Name = "S_SIVelSettingTextBox"
        Me.S_SIVelSettingTextBox.Size = New System.Drawing.Size(40, 20)
        Me.S_SIVelSettingTextBox.TabIndex = 20
        Me.S_SIVelSettingTextBox.Text = "1"
        Me.S_SIVelSettingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_SIVelSettingTextBox
        '
        Me.T_SIVelSettingTextBox.Location = New System.Drawing.Point(145, 23)
        Me.T_SIVelSettingTextBox.Name = "T_SIVelSettingTextBox"
        Me.T_SIVelSettingTextBox.Size = New System.Drawing.Size(40, 20)
        Me.T_SIVelSettingTextBox.TabIndex = 19
        Me.T_SIVelSettingTextBox.Text = "3"
        Me.T_SIVelSettingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_VelSettingUnitLabel
        '
        Me.S_VelSettingUnitLabel.AutoSize = True
        Me.S_VelSettingUnitLabel.Location = New System.Drawing.Point(192, 52)
        Me.S_VelSettingUnitLabel.Name = "S_VelSettingUnitLabel"
        Me.S_VelSettingUnitLabel.Size = New System.Drawing.Size(25, 13)
        Me.S_VelSettingUnitLabel.TabIndex = 3
        Me.S_VelSettingUnitLabel.Text = "m/s"
        '
        'T_VelSettingUnitLabel
        '
        Me.T_VelSettingUnitLabel.AutoSize = True
        Me.T_VelSettingUnitLabel.Location = New System.Drawing.Point(191, 26)
        Me.T_VelSettingUnitLabel.Name = "T_VelSettingUnitLabel"
        Me.T_VelSettingUnitLabel.Size = New System.Drawing.Size(25, 13)
        Me.T_VelSettingUnitLabel.TabIndex = 2
        Me.T_VelSettingUnitLabel.Text = "m/s"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(6, 52)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(54, 13)
        Me.Label149.TabIndex = 1
        Me.Label149.Text = "Shell Side"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 26)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(56, 13)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "Tube Side"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(378, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "The Software will issue a warning when the following parameters are exceeded"
        '
        'QuestionM1Label
        '
        Me.QuestionM1Label.AutoSize = True
        Me.QuestionM1Label.BackColor = System.Drawing.Color.Blue
        Me.QuestionM1Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QuestionM1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuestionM1Label.ForeColor = System.Drawing.Color.White
        Me.QuestionM1Label.Location = New System.Drawing.Point(522, 16)
        Me.QuestionM1Label.Name = "QuestionM1Label"
        Me.QuestionM1Label.Size = New System.Drawing.Size(14, 13)
        Me.QuestionM1Label.TabIndex = 29
        Me.QuestionM1Label.Text = "?"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.BaffleSpacingFactorTextBox)
        Me.GroupBox20.Controls.Add(Me.Label44)
        Me.GroupBox20.Controls.Add(Me.Label45)
        Me.GroupBox20.ForeColor = System.Drawing.Color.Black
        Me.GroupBox20.Location = New System.Drawing.Point(6, 163)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(581, 65)
        Me.GroupBox20.TabIndex = 37
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Baffle Spacing"
        '
        'BaffleSpacingFactorTextBox
        '
        Me.BaffleSpacingFactorTextBox.Location = New System.Drawing.Point(145, 23)
        Me.BaffleSpacingFactorTextBox.Name = "BaffleSpacingFactorTextBox"
        Me.BaffleSpacingFactorTextBox.Size = New System.Drawing.Size(40, 20)
        Me.BaffleSpacingFactorTextBox.TabIndex = 18
        Me.BaffleSpacingFactorTextBox.Text = "0.2"
        Me.BaffleSpacingFactorTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(226, 26)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(137, 13)
        Me.Label44.TabIndex = 17
        Me.Label44.Text = "Range between (0.15 - 0.5)"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 30)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(107, 13)
        Me.Label45.TabIndex = 16
        Me.Label45.Text = "Baffle spacing Factor"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.S_USMaxPDTextBox)
        Me.GroupBox1.Controls.Add(Me.QuestionM1Label)
        Me.GroupBox1.Controls.Add(Me.S_SIMaxPDTextBox)
        Me.GroupBox1.Controls.Add(Me.T_USMaxPDTextBox)
        Me.GroupBox1.Controls.Add(Me.T_SIMaxPDTextBox)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 124)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(578, 69)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Maximum Pressure Drops"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(311, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "psi"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(310, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "psi"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(192, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Pa"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(191, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Pa"
        '
        'S_USMaxPDTextBox
        '
        Me.S_USMaxPDTextBox.Location = New System.Drawing.Point(264, 42)
        Me.S_USMaxPDTextBox.Name = "S_USMaxPDTextBox"
        Me.S_USMaxPDTextBox.Size = New System.Drawing.Size(40, 20)
        Me.S_USMaxPDTextBox.TabIndex = 23
        Me.S_USMaxPDTextBox.Text = "10"
        Me.S_USMaxPDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_SIMaxPDTextBox
        '
        Me.S_SIMaxPDTextBox.Location = New System.Drawing.Point(145, 41)
        Me.S_SIMaxPDTextBox.Name = "S_SIMaxPDTextBox"
        Me.S_SIMaxPDTextBox.Size = New System.Drawing.Size(40, 20)
        Me.S_SIMaxPDTextBox.TabIndex = 22
        Me.S_SIMaxPDTextBox.Text = "70000"
        Me.S_SIMaxPDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_USMaxPDTextBox
        '
        Me.T_USMaxPDTextBox.Location = New System.Drawing.Point(264, 16)
        Me.T_USMaxPDTextBox.Name = "T_USMaxPDTextBox"
        Me.T_USMaxPDTextBox.Size = New System.Drawing.Size(40, 20)
        Me.T_USMaxPDTextBox.TabIndex = 21
        Me.T_USMaxPDTextBox.Text = "10"
        Me.T_USMaxPDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_SIMaxPDTextBox
        '
        Me.T_SIMaxPDTextBox.Location = New System.Drawing.Point(145, 16)
        Me.T_SIMaxPDTextBox.Name = "T_SIMaxPDTextBox"
        Me.T_SIMaxPDTextBox.Size = New System.Drawing.Size(40, 20)
        Me.T_SIMaxPDTextBox.TabIndex = 20
        Me.T_SIMaxPDTextBox.Text = "70000"
        Me.T_SIMaxPDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Tube Side"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Shell Side"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.disk
        Me.Button1.Location = New System.Drawing.Point(101, 410)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.Button1, "Save & Close")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(559, 410)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(50, 50)
        Me.CloseButton.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.CloseButton, "Close without saving!")
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'RestoreButton
        '
        Me.RestoreButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreButton.Image = My.Resources.Resources.gear_in
        Me.RestoreButton.Location = New System.Drawing.Point(16, 410)
        Me.RestoreButton.Name = "RestoreButton"
        Me.RestoreButton.Size = New System.Drawing.Size(50, 50)
        Me.RestoreButton.TabIndex = 48
        Me.RestoreButton.Text = "Restore"
        Me.RestoreButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.RestoreButton, "Restore Defaults")
        Me.RestoreButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DefaultUnitComboBox)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 301)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(582, 56)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Default Unit of Measurements"
        '
        'DefaultUnitComboBox
        '
        Me.DefaultUnitComboBox.FormattingEnabled = True
        Me.DefaultUnitComboBox.Items.AddRange(New Object() {"SI Units", "English (U.S.) Units"})
        Me.DefaultUnitComboBox.Location = New System.Drawing.Point(180, 22)
        Me.DefaultUnitComboBox.Name = "DefaultUnitComboBox"
        Me.DefaultUnitComboBox.Size = New System.Drawing.Size(121, 21)
        Me.DefaultUnitComboBox.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(166, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Set Default Unit of Measurements"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(601, 399)
        Me.TabControl1.TabIndex = 42
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.SeaShell
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox31)
        Me.TabPage1.Controls.Add(Me.GroupBox20)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(593, 373)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Setting 1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.DutyamendTextBox)
        Me.GroupBox4.Controls.Add(Me.dutyamendCheckBox)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 234)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 53)
        Me.GroupBox4.TabIndex = 42
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Duty settings"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(213, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 13)
        Me.Label17.TabIndex = 69
        Me.Label17.Text = "%"
        '
        'DutyamendTextBox
        '
        Me.DutyamendTextBox.Location = New System.Drawing.Point(166, 24)
        Me.DutyamendTextBox.Name = "DutyamendTextBox"
        Me.DutyamendTextBox.Size = New System.Drawing.Size(41, 20)
        Me.DutyamendTextBox.TabIndex = 68
        Me.DutyamendTextBox.Tag = ""
        Me.DutyamendTextBox.Text = "10"
        Me.DutyamendTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dutyamendCheckBox
        '
        Me.dutyamendCheckBox.AutoSize = True
        Me.dutyamendCheckBox.Location = New System.Drawing.Point(17, 26)
        Me.dutyamendCheckBox.Name = "dutyamendCheckBox"
        Me.dutyamendCheckBox.Size = New System.Drawing.Size(143, 17)
        Me.dutyamendCheckBox.TabIndex = 0
        Me.dutyamendCheckBox.Text = "Amend duty for losses by"
        Me.dutyamendCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.SeaShell
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.GroupBox40)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(593, 373)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Setting 2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.OverdesignTextBox)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.UwithinTextBox)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 199)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(578, 136)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Advisory Design notes settings"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(329, 110)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "%"
        '
        'OverdesignTextBox
        '
        Me.OverdesignTextBox.Location = New System.Drawing.Point(282, 107)
        Me.OverdesignTextBox.Name = "OverdesignTextBox"
        Me.OverdesignTextBox.Size = New System.Drawing.Size(41, 20)
        Me.OverdesignTextBox.TabIndex = 67
        Me.OverdesignTextBox.Tag = ""
        Me.OverdesignTextBox.Text = "15"
        Me.OverdesignTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 110)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(262, 13)
        Me.Label13.TabIndex = 66
        Me.Label13.Text = "Calculated Over design value has a maximum value of"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(287, 87)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 13)
        Me.Label14.TabIndex = 65
        Me.Label14.Text = "% of Assumed value"
        '
        'UwithinTextBox
        '
        Me.UwithinTextBox.Location = New System.Drawing.Point(240, 84)
        Me.UwithinTextBox.Name = "UwithinTextBox"
        Me.UwithinTextBox.Size = New System.Drawing.Size(41, 20)
        Me.UwithinTextBox.TabIndex = 64
        Me.UwithinTextBox.Tag = ""
        Me.UwithinTextBox.Text = "30"
        Me.UwithinTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(14, 87)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(220, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Calculated overall design coefficient is within "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(14, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(327, 52)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Several parameters should be considered when accepting a design," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The software allow" & _
    "s settings alterations for the parameters below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accep" & _
    "t design when:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(240, 416)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 20)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "Demo Version"
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(620, 465)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RestoreButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsForm"
        Me.Text = "Software Global Settings"
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents SettingDesignTempTextbox As System.Windows.Forms.TextBox
    Friend WithEvents SettingDesignPressureTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents QuestionM1Label As System.Windows.Forms.Label
    Friend WithEvents S_SIVelSettingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T_SIVelSettingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents S_VelSettingUnitLabel As System.Windows.Forms.Label
    Friend WithEvents T_VelSettingUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents BaffleSpacingFactorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents S_USVelSettingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T_USVelSettingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents S_USMaxPDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents S_SIMaxPDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T_USMaxPDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T_SIMaxPDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents QuestionM4Label As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DefaultUnitComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DutyamendTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dutyamendCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents OverdesignTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents UwithinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents RestoreButton As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
