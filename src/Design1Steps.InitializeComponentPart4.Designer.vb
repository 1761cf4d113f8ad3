Partial Class Design1Steps
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Design1Steps))
        Me.S_PNozzleDiamLabel.AutoSize = True
        Me.S_PNozzleDiamLabel.ForeColor = System.Drawing.Color.Black
        Me.S_PNozzleDiamLabel.Location = New System.Drawing.Point(6, 100)
        Me.S_PNozzleDiamLabel.Name = "S_PNozzleDiamLabel"
        Me.S_PNozzleDiamLabel.Size = New System.Drawing.Size(92, 13)
        Me.S_PNozzleDiamLabel.TabIndex = 45
        Me.S_PNozzleDiamLabel.Text = "Nozzles Diameter "
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.T_NozzleDiamOUTTextbox)
        Me.GroupBox27.Controls.Add(Me.T_PDWarningLabel)
        Me.GroupBox27.Controls.Add(Me.T_ignoreCheckBox)
        Me.GroupBox27.Controls.Add(Me.T_SidePressureDropUnitLabel)
        Me.GroupBox27.Controls.Add(Me.T_OUTletNPDLabel)
        Me.GroupBox27.Controls.Add(Me.T_OUTletNPDUnitLabel)
        Me.GroupBox27.Controls.Add(Me.Label171)
        Me.GroupBox27.Controls.Add(Me.T_MassFrOUTTextBox)
        Me.GroupBox27.Controls.Add(Me.T_MassFrINTextBox)
        Me.GroupBox27.Controls.Add(Me.T_DensTempOUTTextBox)
        Me.GroupBox27.Controls.Add(Me.T_DensTempINTextBox)
        Me.GroupBox27.Controls.Add(Me.Label161)
        Me.GroupBox27.Controls.Add(Me.Label159)
        Me.GroupBox27.Controls.Add(Me.T_MaxPressureDropUnitLabel)
        Me.GroupBox27.Controls.Add(Me.T_InletNPDLabel)
        Me.GroupBox27.Controls.Add(Me.T_InletNPDUnitLabel)
        Me.GroupBox27.Controls.Add(Me.T_MaxPressureDropLabel)
        Me.GroupBox27.Controls.Add(Me.T_MassFrUnitLabel)
        Me.GroupBox27.Controls.Add(Me.Label155)
        Me.GroupBox27.Controls.Add(Me.T_TotalPRessureDropUnitLabel)
        Me.GroupBox27.Controls.Add(Me.T_DesnsTempUnitLabel)
        Me.GroupBox27.Controls.Add(Me.T_NozzleDiamUnitLabel)
        Me.GroupBox27.Controls.Add(Me.T_TotalPRessureDropLabel)
        Me.GroupBox27.Controls.Add(Me.Label156)
        Me.GroupBox27.Controls.Add(Me.Label82)
        Me.GroupBox27.Controls.Add(Me.Label132)
        Me.GroupBox27.Controls.Add(Me.T_NozzleDiamINTextbox)
        Me.GroupBox27.Controls.Add(Me.T_DensTempLabel)
        Me.GroupBox27.Controls.Add(Me.T_SidePressureDropLabel)
        Me.GroupBox27.Controls.Add(Me.Command16)
        Me.GroupBox27.Controls.Add(Me.T_PNozzleDiamLabel)
        Me.GroupBox27.Controls.Add(Me.T_FrictionFactorTextbox)
        Me.GroupBox27.Controls.Add(Me.Label93)
        Me.GroupBox27.Controls.Add(Me.Label146)
        Me.GroupBox27.ForeColor = System.Drawing.Color.Black
        Me.GroupBox27.Location = New System.Drawing.Point(6, 74)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(736, 179)
        Me.GroupBox27.TabIndex = 1
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Tube Side Pressure Drop"
        '
        'T_NozzleDiamOUTTextbox
        '
        Me.T_NozzleDiamOUTTextbox.BackColor = System.Drawing.Color.White
        Me.T_NozzleDiamOUTTextbox.ForeColor = System.Drawing.Color.Black
        Me.T_NozzleDiamOUTTextbox.Location = New System.Drawing.Point(225, 85)
        Me.T_NozzleDiamOUTTextbox.Name = "T_NozzleDiamOUTTextbox"
        Me.T_NozzleDiamOUTTextbox.ReadOnly = True
        Me.T_NozzleDiamOUTTextbox.Size = New System.Drawing.Size(57, 20)
        Me.T_NozzleDiamOUTTextbox.TabIndex = 47
        Me.T_NozzleDiamOUTTextbox.Tag = "x"
        Me.T_NozzleDiamOUTTextbox.Text = "0"
        Me.T_NozzleDiamOUTTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_PDWarningLabel
        '
        Me.T_PDWarningLabel.AutoSize = True
        Me.T_PDWarningLabel.Location = New System.Drawing.Point(420, 17)
        Me.T_PDWarningLabel.Name = "T_PDWarningLabel"
        Me.T_PDWarningLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_PDWarningLabel.TabIndex = 46
        Me.T_PDWarningLabel.Text = "-"
        '
        'T_ignoreCheckBox
        '
        Me.T_ignoreCheckBox.AutoCheck = False
        Me.T_ignoreCheckBox.AutoSize = True
        Me.T_ignoreCheckBox.Location = New System.Drawing.Point(9, 48)
        Me.T_ignoreCheckBox.Name = "T_ignoreCheckBox"
        Me.T_ignoreCheckBox.Size = New System.Drawing.Size(161, 17)
        Me.T_ignoreCheckBox.TabIndex = 45
        Me.T_ignoreCheckBox.Text = "Ignore Nozzle Pressure Drop"
        Me.T_ignoreCheckBox.UseVisualStyleBackColor = True
        '
        'T_SidePressureDropUnitLabel
        '
        Me.T_SidePressureDropUnitLabel.AutoSize = True
        Me.T_SidePressureDropUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_SidePressureDropUnitLabel.Location = New System.Drawing.Point(703, 41)
        Me.T_SidePressureDropUnitLabel.Name = "T_SidePressureDropUnitLabel"
        Me.T_SidePressureDropUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_SidePressureDropUnitLabel.TabIndex = 44
        Me.T_SidePressureDropUnitLabel.Text = "-"
        '
        'T_OUTletNPDLabel
        '
        Me.T_OUTletNPDLabel.AutoSize = True
        Me.T_OUTletNPDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_OUTletNPDLabel.Location = New System.Drawing.Point(609, 90)
        Me.T_OUTletNPDLabel.Name = "T_OUTletNPDLabel"
        Me.T_OUTletNPDLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_OUTletNPDLabel.TabIndex = 42
        Me.T_OUTletNPDLabel.Text = "-"
        '
        'T_OUTletNPDUnitLabel
        '
        Me.T_OUTletNPDUnitLabel.AutoSize = True
        Me.T_OUTletNPDUnitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_OUTletNPDUnitLabel.Location = New System.Drawing.Point(703, 93)
        Me.T_OUTletNPDUnitLabel.Name = "T_OUTletNPDUnitLabel"
        Me.T_OUTletNPDUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_OUTletNPDUnitLabel.TabIndex = 43
        Me.T_OUTletNPDUnitLabel.Text = "-"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Location = New System.Drawing.Point(420, 90)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(140, 13)
        Me.Label171.TabIndex = 41
        Me.Label171.Text = "Outlet Nozzle Pressure Drop"
        '
        'T_MassFrOUTTextBox
        '
        Me.T_MassFrOUTTextBox.BackColor = System.Drawing.Color.White
        Me.T_MassFrOUTTextBox.ForeColor = System.Drawing.Color.Black
        Me.T_MassFrOUTTextBox.Location = New System.Drawing.Point(225, 137)
        Me.T_MassFrOUTTextBox.Name = "T_MassFrOUTTextBox"
        Me.T_MassFrOUTTextBox.ReadOnly = True
        Me.T_MassFrOUTTextBox.Size = New System.Drawing.Size(57, 20)
        Me.T_MassFrOUTTextBox.TabIndex = 40
        Me.T_MassFrOUTTextBox.Tag = "x"
        Me.T_MassFrOUTTextBox.Text = "0"
        Me.T_MassFrOUTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_MassFrINTextBox
        '
        Me.T_MassFrINTextBox.BackColor = System.Drawing.Color.White
        Me.T_MassFrINTextBox.ForeColor = System.Drawing.Color.Black
        Me.T_MassFrINTextBox.Location = New System.Drawing.Point(161, 137)
        Me.T_MassFrINTextBox.Name = "T_MassFrINTextBox"
        Me.T_MassFrINTextBox.ReadOnly = True
        Me.T_MassFrINTextBox.Size = New System.Drawing.Size(54, 20)
        Me.T_MassFrINTextBox.TabIndex = 39
        Me.T_MassFrINTextBox.Tag = "x"
        Me.T_MassFrINTextBox.Text = "0"
        Me.T_MassFrINTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_DensTempOUTTextBox
        '
        Me.T_DensTempOUTTextBox.BackColor = System.Drawing.Color.White
        Me.T_DensTempOUTTextBox.ForeColor = System.Drawing.Color.Black
        Me.T_DensTempOUTTextBox.Location = New System.Drawing.Point(225, 111)
        Me.T_DensTempOUTTextBox.Name = "T_DensTempOUTTextBox"
        Me.T_DensTempOUTTextBox.ReadOnly = True
        Me.T_DensTempOUTTextBox.Size = New System.Drawing.Size(57, 20)
        Me.T_DensTempOUTTextBox.TabIndex = 38
        Me.T_DensTempOUTTextBox.Tag = "x"
        Me.T_DensTempOUTTextBox.Text = "0"
        Me.T_DensTempOUTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_DensTempINTextBox
        '
        Me.T_DensTempINTextBox.BackColor = System.Drawing.Color.White
        Me.T_DensTempINTextBox.ForeColor = System.Drawing.Color.Black
        Me.T_DensTempINTextBox.Location = New System.Drawing.Point(161, 111)
        Me.T_DensTempINTextBox.Name = "T_DensTempINTextBox"
        Me.T_DensTempINTextBox.ReadOnly = True
        Me.T_DensTempINTextBox.Size = New System.Drawing.Size(54, 20)
        Me.T_DensTempINTextBox.TabIndex = 37
        Me.T_DensTempINTextBox.Tag = "x"
        Me.T_DensTempINTextBox.Text = "0"
        Me.T_DensTempINTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(239, 69)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(30, 13)
        Me.Label161.TabIndex = 36
        Me.Label161.Text = "OUT"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(179, 68)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(18, 13)
        Me.Label159.TabIndex = 35
        Me.Label159.Text = "IN"
        '
        'T_MaxPressureDropUnitLabel
        '
        Me.T_MaxPressureDropUnitLabel.AutoSize = True
        Me.T_MaxPressureDropUnitLabel.Location = New System.Drawing.Point(703, 143)
        Me.T_MaxPressureDropUnitLabel.Name = "T_MaxPressureDropUnitLabel"
        Me.T_MaxPressureDropUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_MaxPressureDropUnitLabel.TabIndex = 33
        Me.T_MaxPressureDropUnitLabel.Text = "-"
        '
        'T_InletNPDLabel
        '
        Me.T_InletNPDLabel.AutoSize = True
        Me.T_InletNPDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_InletNPDLabel.Location = New System.Drawing.Point(609, 65)
        Me.T_InletNPDLabel.Name = "T_InletNPDLabel"
        Me.T_InletNPDLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_InletNPDLabel.TabIndex = 7
        Me.T_InletNPDLabel.Text = "-"
        '
        'T_InletNPDUnitLabel
        '
        Me.T_InletNPDUnitLabel.AutoSize = True
        Me.T_InletNPDUnitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_InletNPDUnitLabel.Location = New System.Drawing.Point(703, 68)
        Me.T_InletNPDUnitLabel.Name = "T_InletNPDUnitLabel"
        Me.T_InletNPDUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_InletNPDUnitLabel.TabIndex = 13
        Me.T_InletNPDUnitLabel.Text = "-"
        '
        'T_MaxPressureDropLabel
        '
        Me.T_MaxPressureDropLabel.AutoSize = True
        Me.T_MaxPressureDropLabel.Location = New System.Drawing.Point(609, 143)
        Me.T_MaxPressureDropLabel.Name = "T_MaxPressureDropLabel"
        Me.T_MaxPressureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_MaxPressureDropLabel.TabIndex = 32
        Me.T_MaxPressureDropLabel.Text = "-"
        '
        'T_MassFrUnitLabel
        '
        Me.T_MassFrUnitLabel.AutoSize = True
        Me.T_MassFrUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_MassFrUnitLabel.Location = New System.Drawing.Point(288, 140)
        Me.T_MassFrUnitLabel.Name = "T_MassFrUnitLabel"
        Me.T_MassFrUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_MassFrUnitLabel.TabIndex = 13
        Me.T_MassFrUnitLabel.Text = "-"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(420, 65)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(132, 13)
        Me.Label155.TabIndex = 3
        Me.Label155.Text = "Inlet Nozzle Pressure Drop"
        '
        'T_TotalPRessureDropUnitLabel
        '
        Me.T_TotalPRessureDropUnitLabel.AutoSize = True
        Me.T_TotalPRessureDropUnitLabel.Location = New System.Drawing.Point(703, 121)
        Me.T_TotalPRessureDropUnitLabel.Name = "T_TotalPRessureDropUnitLabel"
        Me.T_TotalPRessureDropUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_TotalPRessureDropUnitLabel.TabIndex = 31
        Me.T_TotalPRessureDropUnitLabel.Text = "-"
        '
        'T_DesnsTempUnitLabel
        '
        Me.T_DesnsTempUnitLabel.AutoSize = True
        Me.T_DesnsTempUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_DesnsTempUnitLabel.Location = New System.Drawing.Point(288, 114)
        Me.T_DesnsTempUnitLabel.Name = "T_DesnsTempUnitLabel"
        Me.T_DesnsTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_DesnsTempUnitLabel.TabIndex = 9
        Me.T_DesnsTempUnitLabel.Text = "-"
        '
        'T_NozzleDiamUnitLabel
        '
        Me.T_NozzleDiamUnitLabel.AutoSize = True
        Me.T_NozzleDiamUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_NozzleDiamUnitLabel.Location = New System.Drawing.Point(288, 88)
        Me.T_NozzleDiamUnitLabel.Name = "T_NozzleDiamUnitLabel"
        Me.T_NozzleDiamUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_NozzleDiamUnitLabel.TabIndex = 8
        Me.T_NozzleDiamUnitLabel.Text = "-"
        '
        'T_TotalPRessureDropLabel
        '
        Me.T_TotalPRessureDropLabel.AutoSize = True
        Me.T_TotalPRessureDropLabel.Location = New System.Drawing.Point(609, 118)
        Me.T_TotalPRessureDropLabel.Name = "T_TotalPRessureDropLabel"
        Me.T_TotalPRessureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_TotalPRessureDropLabel.TabIndex = 30
        Me.T_TotalPRessureDropLabel.Text = "-"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(6, 140)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(78, 13)
        Me.Label156.TabIndex = 2
        Me.Label156.Text = "Mass Flow rate"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(420, 143)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(121, 13)
        Me.Label82.TabIndex = 29
        Me.Label82.Text = "Maximum Pressure Drop"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Location = New System.Drawing.Point(420, 118)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(101, 13)
        Me.Label132.TabIndex = 28
        Me.Label132.Text = "Total Pressure Drop"
        '
        'T_NozzleDiamINTextbox
        '
        Me.T_NozzleDiamINTextbox.BackColor = System.Drawing.Color.White
        Me.T_NozzleDiamINTextbox.ForeColor = System.Drawing.Color.Black
        Me.T_NozzleDiamINTextbox.Location = New System.Drawing.Point(161, 85)
        Me.T_NozzleDiamINTextbox.Name = "T_NozzleDiamINTextbox"
        Me.T_NozzleDiamINTextbox.ReadOnly = True
        Me.T_NozzleDiamINTextbox.Size = New System.Drawing.Size(54, 20)
        Me.T_NozzleDiamINTextbox.TabIndex = 4
        Me.T_NozzleDiamINTextbox.Tag = "x"
        Me.T_NozzleDiamINTextbox.Text = "0"
        Me.T_NozzleDiamINTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_DensTempLabel
        '
        Me.T_DensTempLabel.AutoSize = True
        Me.T_DensTempLabel.ForeColor = System.Drawing.Color.Black
        Me.T_DensTempLabel.Location = New System.Drawing.Point(6, 114)
        Me.T_DensTempLabel.Name = "T_DensTempLabel"
        Me.T_DensTempLabel.Size = New System.Drawing.Size(42, 13)
        Me.T_DensTempLabel.TabIndex = 1
        Me.T_DensTempLabel.Text = "Density"
        '
        'T_SidePressureDropLabel
        '
        Me.T_SidePressureDropLabel.AutoSize = True
        Me.T_SidePressureDropLabel.ForeColor = System.Drawing.Color.Black
        Me.T_SidePressureDropLabel.Location = New System.Drawing.Point(609, 41)
        Me.T_SidePressureDropLabel.Name = "T_SidePressureDropLabel"
        Me.T_SidePressureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_SidePressureDropLabel.TabIndex = 4
        Me.T_SidePressureDropLabel.Text = "-"
        '
        'T_PNozzleDiamLabel
        '
        Me.T_PNozzleDiamLabel.AutoSize = True
        Me.T_PNozzleDiamLabel.ForeColor = System.Drawing.Color.Black
        Me.T_PNozzleDiamLabel.Location = New System.Drawing.Point(6, 90)
        Me.T_PNozzleDiamLabel.Name = "T_PNozzleDiamLabel"
        Me.T_PNozzleDiamLabel.Size = New System.Drawing.Size(92, 13)
        Me.T_PNozzleDiamLabel.TabIndex = 0
        Me.T_PNozzleDiamLabel.Text = "Nozzles Diameter "
        '
        'T_FrictionFactorTextbox
        '
        Me.T_FrictionFactorTextbox.BackColor = System.Drawing.Color.White
        Me.T_FrictionFactorTextbox.ForeColor = System.Drawing.Color.Black
        Me.T_FrictionFactorTextbox.Location = New System.Drawing.Point(186, 22)
        Me.T_FrictionFactorTextbox.Name = "T_FrictionFactorTextbox"
        Me.T_FrictionFactorTextbox.ReadOnly = True
        Me.T_FrictionFactorTextbox.Size = New System.Drawing.Size(71, 20)
        Me.T_FrictionFactorTextbox.TabIndex = 2
        Me.T_FrictionFactorTextbox.Tag = "x"
        Me.T_FrictionFactorTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(418, 41)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(126, 13)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "Tube Side Pressure Drop"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(6, 25)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(91, 13)
        Me.Label146.TabIndex = 0
        Me.Label146.Text = "Friction Factor (Jf)"
        '
        'Command18
        '
        Me.Command18.BackColor = System.Drawing.Color.White
        Me.Command18.BackgroundImage = CType(resources.GetObject("Command18.BackgroundImage"), System.Drawing.Image)
        Me.Command18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Command18.Location = New System.Drawing.Point(6, 459)
        Me.Command18.Name = "Command18"
        Me.Command18.Size = New System.Drawing.Size(42, 42)
        Me.Command18.TabIndex = 4
        Me.Command18.UseVisualStyleBackColor = False
        '
        'Step11
        '
        Me.Step11.Controls.Add(Me.GroupBox48)
        Me.Step11.Controls.Add(Me.GroupBox22)
        Me.Step11.Controls.Add(Me.GroupBox17)
        Me.Step11.Controls.Add(Me.GroupBox37)
        Me.Step11.Controls.Add(Me.GroupBox26)
        Me.Step11.Controls.Add(Me.GroupBox25)
        Me.Step11.Controls.Add(Me.GroupBox24)
        Me.Step11.Controls.Add(Me.B10Button)
        Me.Step11.Controls.Add(Me.N11Button)
        Me.Step11.Controls.Add(Me.Calc9Command)
        Me.Step11.Location = New System.Drawing.Point(4, 22)
        Me.Step11.Name = "Step11"
        Me.Step11.Padding = New System.Windows.Forms.Padding(3)
        Me.Step11.Size = New System.Drawing.Size(748, 507)
        Me.Step11.TabIndex = 10
        Me.Step11.Text = "Step 11"
        Me.Step11.UseVisualStyleBackColor = True
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.Label21)
        Me.GroupBox48.Controls.Add(Me.OverSurfaceLabel)
        Me.GroupBox48.Controls.Add(Me.OverDesignLabel)
        Me.GroupBox48.Controls.Add(Me.Label22)
        Me.GroupBox48.Location = New System.Drawing.Point(6, 221)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(736, 51)
        Me.GroupBox48.TabIndex = 42
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Over Design and Over Surface"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(66, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Over Design"
        '
        'OverSurfaceLabel
        '
        Me.OverSurfaceLabel.AutoSize = True
        Me.OverSurfaceLabel.Location = New System.Drawing.Point(544, 26)
        Me.OverSurfaceLabel.Name = "OverSurfaceLabel"
        Me.OverSurfaceLabel.Size = New System.Drawing.Size(10, 13)
        Me.OverSurfaceLabel.TabIndex = 3
        Me.OverSurfaceLabel.Text = "-"
        '
        'OverDesignLabel
        '
        Me.OverDesignLabel.AutoSize = True
        Me.OverDesignLabel.Location = New System.Drawing.Point(187, 26)
        Me.OverDesignLabel.Name = "OverDesignLabel"
        Me.OverDesignLabel.Size = New System.Drawing.Size(10, 13)
        Me.OverDesignLabel.TabIndex = 2
        Me.OverDesignLabel.Text = "-"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(364, 26)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Over Surface"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.CFLabel)
        Me.GroupBox22.Location = New System.Drawing.Point(532, 410)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(154, 73)
        Me.GroupBox22.TabIndex = 41
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Cleanliness Factor (CF)"
        '
        'CFLabel
        '
        Me.CFLabel.AutoSize = True
        Me.CFLabel.Location = New System.Drawing.Point(27, 34)
        Me.CFLabel.Name = "CFLabel"
        Me.CFLabel.Size = New System.Drawing.Size(10, 13)
        Me.CFLabel.TabIndex = 0
        Me.CFLabel.Text = "-"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.MessageLabel)
        Me.GroupBox17.ForeColor = System.Drawing.Color.Black
        Me.GroupBox17.Location = New System.Drawing.Point(258, 278)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(484, 126)
        Me.GroupBox17.TabIndex = 39
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Thermal design advisory notes"
        '
        'MessageLabel
        '
        Me.MessageLabel.AutoSize = True
        Me.MessageLabel.Location = New System.Drawing.Point(14, 30)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(37, 13)
        Me.MessageLabel.TabIndex = 4
        Me.MessageLabel.Text = "Status"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.RdUnitLabel)
        Me.GroupBox37.Controls.Add(Me.RdLabel)
        Me.GroupBox37.Controls.Add(Me.Label147)
        Me.GroupBox37.Controls.Add(Me.Label151)
        Me.GroupBox37.ForeColor = System.Drawing.Color.Black
        Me.GroupBox37.Location = New System.Drawing.Point(6, 410)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(520, 73)
        Me.GroupBox37.TabIndex = 3
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Scale Resistance (Rd), also called the dirt factor"
        '
        'RdUnitLabel
        '
        Me.RdUnitLabel.AutoSize = True
        Me.RdUnitLabel.Location = New System.Drawing.Point(382, 52)
        Me.RdUnitLabel.Name = "RdUnitLabel"
        Me.RdUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.RdUnitLabel.TabIndex = 14
        Me.RdUnitLabel.Text = "-"
        '
        'RdLabel
        '
        Me.RdLabel.AutoSize = True
        Me.RdLabel.Location = New System.Drawing.Point(260, 52)
        Me.RdLabel.Name = "RdLabel"
        Me.RdLabel.Size = New System.Drawing.Size(13, 13)
        Me.RdLabel.TabIndex = 13
        Me.RdLabel.Text = "0"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(3, 52)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(113, 13)
        Me.Label147.TabIndex = 12
        Me.Label147.Text = "Scale Resistance (Rd)"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(6, 16)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(509, 26)
        Me.Label151.TabIndex = 8
        Me.Label151.Text = resources.GetString("Label151.Text")
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.ThermalCapacityRatioLabel)
        Me.GroupBox26.Controls.Add(Me.NumberifTransferUnitsLabel)
        Me.GroupBox26.Controls.Add(Me.EffectivenessLabel)
        Me.GroupBox26.Controls.Add(Me.Label79)
        Me.GroupBox26.Controls.Add(Me.Label80)
        Me.GroupBox26.Controls.Add(Me.Label81)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 278)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(246, 126)
        Me.GroupBox26.TabIndex = 38
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Effectiveness && Number of Transfer Units"
        '
        'ThermalCapacityRatioLabel
        '
        Me.ThermalCapacityRatioLabel.AutoSize = True
        Me.ThermalCapacityRatioLabel.ForeColor = System.Drawing.Color.Black
        Me.ThermalCapacityRatioLabel.Location = New System.Drawing.Point(187, 99)
        Me.ThermalCapacityRatioLabel.Name = "ThermalCapacityRatioLabel"
        Me.ThermalCapacityRatioLabel.Size = New System.Drawing.Size(10, 13)
        Me.ThermalCapacityRatioLabel.TabIndex = 5
        Me.ThermalCapacityRatioLabel.Text = "-"
        '
        'NumberifTransferUnitsLabel
        '
        Me.NumberifTransferUnitsLabel.AutoSize = True
        Me.NumberifTransferUnitsLabel.ForeColor = System.Drawing.Color.Black
        Me.NumberifTransferUnitsLabel.Location = New System.Drawing.Point(187, 62)
        Me.NumberifTransferUnitsLabel.Name = "NumberifTransferUnitsLabel"
        Me.NumberifTransferUnitsLabel.Size = New System.Drawing.Size(10, 13)
        Me.NumberifTransferUnitsLabel.TabIndex = 4
        Me.NumberifTransferUnitsLabel.Text = "-"
        '
        'EffectivenessLabel
        '
        Me.EffectivenessLabel.AutoSize = True
        Me.EffectivenessLabel.ForeColor = System.Drawing.Color.Black
        Me.EffectivenessLabel.Location = New System.Drawing.Point(187, 30)
        Me.EffectivenessLabel.Name = "EffectivenessLabel"
        Me.EffectivenessLabel.Size = New System.Drawing.Size(10, 13)
        Me.EffectivenessLabel.TabIndex = 3
        Me.EffectivenessLabel.Text = "-"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(6, 99)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(117, 13)
        Me.Label79.TabIndex = 2
        Me.Label79.Text = "Thermal Capacity Ratio"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(6, 62)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(125, 13)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "Number of Transfer Units"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(6, 30)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(71, 13)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "Effectiveness"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.RequiredUreqUnitLabel)
        Me.GroupBox25.Controls.Add(Me.RequiredUreqLabel)
        Me.GroupBox25.Controls.Add(Me.Label184)
        Me.GroupBox25.Controls.Add(Me.Label173)
        Me.GroupBox25.Controls.Add(Me.Label170)
        Me.GroupBox25.Controls.Add(Me.Label169)
        Me.GroupBox25.Controls.Add(Me.UoCalcUnitLabel)
        Me.GroupBox25.Controls.Add(Me.Label56)
        Me.GroupBox25.Controls.Add(Me.Label57)
        Me.GroupBox25.Controls.Add(Me.Label59)
        Me.GroupBox25.Controls.Add(Me.Label60)
        Me.GroupBox25.Controls.Add(Me.Label62)
        Me.GroupBox25.Controls.Add(Me.Label63)
        Me.GroupBox25.Controls.Add(Me.Label64)
        Me.GroupBox25.Controls.Add(Me.Label66)
        Me.GroupBox25.Controls.Add(Me.Label67)
        Me.GroupBox25.Controls.Add(Me.Label68)
        Me.GroupBox25.Controls.Add(Me.AssumedUoassUnitLabel)
        Me.GroupBox25.Controls.Add(Me.CleanUoCalcUnitLabel)
        Me.GroupBox25.Controls.Add(Me.UoCalcLabel)
        Me.GroupBox25.Controls.Add(Me.AssumedUoassLabel)
        Me.GroupBox25.Controls.Add(Me.CleanUoCalcLabel)
        Me.GroupBox25.Controls.Add(Me.Label73)
        Me.GroupBox25.Controls.Add(Me.Label77)
        Me.GroupBox25.ForeColor = System.Drawing.Color.Black
        Me.GroupBox25.Location = New System.Drawing.Point(6, 84)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(736, 131)
        Me.GroupBox25.TabIndex = 37
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Overall Heat Transfer Coefficient"
        '
        'RequiredUreqUnitLabel
        '
        Me.RequiredUreqUnitLabel.AutoSize = True
        Me.RequiredUreqUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.RequiredUreqUnitLabel.Location = New System.Drawing.Point(648, 95)
        Me.RequiredUreqUnitLabel.Name = "RequiredUreqUnitLabel"
        Me.RequiredUreqUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.RequiredUreqUnitLabel.TabIndex = 42
        Me.RequiredUreqUnitLabel.Text = "-"
        '
        'RequiredUreqLabel
        '
        Me.RequiredUreqLabel.AutoSize = True
        Me.RequiredUreqLabel.ForeColor = System.Drawing.Color.Black
        Me.RequiredUreqLabel.Location = New System.Drawing.Point(544, 95)
        Me.RequiredUreqLabel.Name = "RequiredUreqLabel"
        Me.RequiredUreqLabel.Size = New System.Drawing.Size(10, 13)
        Me.RequiredUreqLabel.TabIndex = 41
        Me.RequiredUreqLabel.Text = "-"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(454, 95)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(13, 13)
        Me.Label184.TabIndex = 40
        Me.Label184.Text = "="
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Location = New System.Drawing.Point(412, 108)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(31, 13)
        Me.Label173.TabIndex = 39
        Me.Label173.Text = "o,req"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(399, 95)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(15, 13)
        Me.Label170.TabIndex = 38
        Me.Label170.Text = "U"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(364, 78)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(50, 13)
        Me.Label169.TabIndex = 37
        Me.Label169.Text = "Required"
        '
        'UoCalcUnitLabel
        '
        Me.UoCalcUnitLabel.AutoSize = True
        Me.UoCalcUnitLabel.Location = New System.Drawing.Point(296, 33)
        Me.UoCalcUnitLabel.Name = "UoCalcUnitLabel"
        Me.UoCalcUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.UoCalcUnitLabel.TabIndex = 36
        Me.UoCalcUnitLabel.Text = "-"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(454, 29)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(13, 13)
        Me.Label56.TabIndex = 35
        Me.Label56.Text = "="
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(98, 95)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 34
        Me.Label57.Text = "="
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(98, 33)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 13)
        Me.Label59.TabIndex = 33
        Me.Label59.Text = "="
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(412, 42)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(32, 13)
        Me.Label60.TabIndex = 32
        Me.Label60.Text = "o,ass"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(399, 29)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(15, 13)
        Me.Label62.TabIndex = 31
        Me.Label62.Text = "U"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(364, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(50, 13)
        Me.Label63.TabIndex = 30
        Me.Label63.Text = "Assumed"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(42, 108)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(36, 13)
        Me.Label64.TabIndex = 29
        Me.Label64.Text = "o,calc"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(36, 95)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(15, 13)
        Me.Label66.TabIndex = 28
        Me.Label66.Text = "U"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(7, 78)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(34, 13)
        Me.Label67.TabIndex = 27
        Me.Label67.Text = "Clean"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(42, 46)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(36, 13)
        Me.Label68.TabIndex = 26
        Me.Label68.Text = "o,calc"
        '
        'AssumedUoassUnitLabel
        '
        Me.AssumedUoassUnitLabel.AutoSize = True
        Me.AssumedUoassUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.AssumedUoassUnitLabel.Location = New System.Drawing.Point(648, 29)
        Me.AssumedUoassUnitLabel.Name = "AssumedUoassUnitLabel"
        Me.AssumedUoassUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.AssumedUoassUnitLabel.TabIndex = 5
        Me.AssumedUoassUnitLabel.Text = "-"
        '
        'CleanUoCalcUnitLabel
        '
        Me.CleanUoCalcUnitLabel.AutoSize = True
        Me.CleanUoCalcUnitLabel.Location = New System.Drawing.Point(296, 95)
        Me.CleanUoCalcUnitLabel.Name = "CleanUoCalcUnitLabel"
        Me.CleanUoCalcUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.CleanUoCalcUnitLabel.TabIndex = 4
        Me.CleanUoCalcUnitLabel.Text = "-"
        '
        'UoCalcLabel
        '
        Me.UoCalcLabel.AutoSize = True
        Me.UoCalcLabel.Location = New System.Drawing.Point(187, 33)
        Me.UoCalcLabel.Name = "UoCalcLabel"
        Me.UoCalcLabel.Size = New System.Drawing.Size(10, 13)
        Me.UoCalcLabel.TabIndex = 3
        Me.UoCalcLabel.Text = "-"
        '
        'AssumedUoassLabel
        '
        Me.AssumedUoassLabel.AutoSize = True
        Me.AssumedUoassLabel.ForeColor = System.Drawing.Color.Black
        Me.AssumedUoassLabel.Location = New System.Drawing.Point(544, 29)
        Me.AssumedUoassLabel.Name = "AssumedUoassLabel"
        Me.AssumedUoassLabel.Size = New System.Drawing.Size(10, 13)
        Me.AssumedUoassLabel.TabIndex = 2
        Me.AssumedUoassLabel.Text = "-"
        '
        'CleanUoCalcLabel
        '
        Me.CleanUoCalcLabel.AutoSize = True
        Me.CleanUoCalcLabel.Location = New System.Drawing.Point(187, 95)
        Me.CleanUoCalcLabel.Name = "CleanUoCalcLabel"
        Me.CleanUoCalcLabel.Size = New System.Drawing.Size(10, 13)
        Me.CleanUoCalcLabel.TabIndex = 1
        Me.CleanUoCalcLabel.Text = "-"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(7, 16)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(40, 13)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Design"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(32, 33)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(15, 13)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "U"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label18)
        Me.GroupBox24.Controls.Add(Me.KLabel)
        Me.GroupBox24.Controls.Add(Me.MaterialThermalCondUnitLabel)
        Me.GroupBox24.Controls.Add(Me.MaterialThermalConductivityText)
        Me.GroupBox24.Controls.Add(Me.Label55)
        Me.GroupBox24.Controls.Add(Me.MaterialConstructionTextbox)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(736, 72)
        Me.GroupBox24.TabIndex = 1
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Material of Construction"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(10, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 13)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "Material"
        '
        'MaterialThermalCondUnitLabel
        '
        Me.MaterialThermalCondUnitLabel.AutoSize = True
        Me.MaterialThermalCondUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.MaterialThermalCondUnitLabel.Location = New System.Drawing.Point(220, 49)
        Me.MaterialThermalCondUnitLabel.Name = "MaterialThermalCondUnitLabel"
        Me.MaterialThermalCondUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.MaterialThermalCondUnitLabel.TabIndex = 4
        Me.MaterialThermalCondUnitLabel.Text = "-"
        '
        'MaterialThermalConductivityText
        '
        Me.MaterialThermalConductivityText.BackColor = System.Drawing.Color.White
        Me.MaterialThermalConductivityText.Location = New System.Drawing.Point(148, 46)
        Me.MaterialThermalConductivityText.Name = "MaterialThermalConductivityText"
        Me.MaterialThermalConductivityText.ReadOnly = True
        Me.MaterialThermalConductivityText.Size = New System.Drawing.Size(66, 20)
        Me.MaterialThermalConductivityText.TabIndex = 3
        Me.MaterialThermalConductivityText.Tag = "x"
        Me.MaterialThermalConductivityText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(10, 49)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(121, 13)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "Thermal Conductivity (k)"
        '
        'MaterialConstructionTextbox
        '
        Me.MaterialConstructionTextbox.BackColor = System.Drawing.Color.White
        Me.MaterialConstructionTextbox.Location = New System.Drawing.Point(148, 20)
        Me.MaterialConstructionTextbox.Name = "MaterialConstructionTextbox"
        Me.MaterialConstructionTextbox.ReadOnly = True
        Me.MaterialConstructionTextbox.Size = New System.Drawing.Size(125, 20)
        Me.MaterialConstructionTextbox.TabIndex = 2
        Me.MaterialConstructionTextbox.Tag = "x"
        Me.MaterialConstructionTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B10Button
        '
        Me.B10Button.Image = CType(resources.GetObject("B10Button.Image"), System.Drawing.Image)
        Me.B10Button.Location = New System.Drawing.Point(316, 484)
        Me.B10Button.Name = "B10Button"
        Me.B10Button.Size = New System.Drawing.Size(49, 23)
        Me.B10Button.TabIndex = 40
        Me.B10Button.UseVisualStyleBackColor = True
        '
        'N11Button
        '
        Me.N11Button.Image = CType(resources.GetObject("N11Button.Image"), System.Drawing.Image)
        Me.N11Button.Location = New System.Drawing.Point(371, 484)
        Me.N11Button.Name = "N11Button"
        Me.N11Button.Size = New System.Drawing.Size(49, 23)
        Me.N11Button.TabIndex = 37
        Me.N11Button.UseVisualStyleBackColor = True
        '
        'Step10
        '
        Me.Step10.Controls.Add(Me.B9Button)
        Me.Step10.Controls.Add(Me.N10Button)
        Me.Step10.Controls.Add(Me.GroupBox36)
        Me.Step10.Controls.Add(Me.GroupBox35)
        Me.Step10.Controls.Add(Me.Calc8Command)
        Me.Step10.Location = New System.Drawing.Point(4, 22)
        Me.Step10.Name = "Step10"
        Me.Step10.Size = New System.Drawing.Size(748, 507)
        Me.Step10.TabIndex = 17
        Me.Step10.Text = "Step 10"
        Me.Step10.UseVisualStyleBackColor = True
        '
        'B9Button
        '
        Me.B9Button.Image = CType(resources.GetObject("B9Button.Image"), System.Drawing.Image)
        Me.B9Button.Location = New System.Drawing.Point(301, 464)
        Me.B9Button.Name = "B9Button"
        Me.B9Button.Size = New System.Drawing.Size(49, 23)
        Me.B9Button.TabIndex = 31
        Me.B9Button.UseVisualStyleBackColor = True
        '
        'N10Button
        '
        Me.N10Button.Image = CType(resources.GetObject("N10Button.Image"), System.Drawing.Image)
        Me.N10Button.Location = New System.Drawing.Point(356, 464)
        Me.N10Button.Name = "N10Button"
        Me.N10Button.Size = New System.Drawing.Size(49, 23)
        Me.N10Button.TabIndex = 28
        Me.N10Button.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.S_hDBLabel)
        Me.GroupBox36.Controls.Add(Me.S_EnterHoLabel)
        Me.GroupBox36.Controls.Add(Me.S_CalculateHoRadioButton)
        Me.GroupBox36.Controls.Add(Me.S_EnterHoRadioButton)
        Me.GroupBox36.Controls.Add(Me.S_EnterHoUnitLabel)
        Me.GroupBox36.Controls.Add(Me.S_EnterHoTextBox)
        Me.GroupBox36.Controls.Add(Me.S_CalcHoLabel)
        Me.GroupBox36.Controls.Add(Me.S_CalculateHoLabel)
        Me.GroupBox36.Controls.Add(Me.S_CalculateHoUnitLabel)
        Me.GroupBox36.Location = New System.Drawing.Point(8, 349)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(737, 82)
        Me.GroupBox36.TabIndex = 2
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Shell Side Heat Transfer Coefficient"
        '
        'S_EnterHoLabel
        '
        Me.S_EnterHoLabel.AutoSize = True
        Me.S_EnterHoLabel.ForeColor = System.Drawing.Color.Black
        Me.S_EnterHoLabel.Location = New System.Drawing.Point(131, 21)
        Me.S_EnterHoLabel.Name = "S_EnterHoLabel"
        Me.S_EnterHoLabel.Size = New System.Drawing.Size(146, 13)
        Me.S_EnterHoLabel.TabIndex = 41
        Me.S_EnterHoLabel.Text = "Heat Transfer Coefficient (ho)"
        '
        'S_CalculateHoRadioButton
        '
        Me.S_CalculateHoRadioButton.AutoCheck = False
        Me.S_CalculateHoRadioButton.AutoSize = True
        Me.S_CalculateHoRadioButton.ForeColor = System.Drawing.Color.Black
        Me.S_CalculateHoRadioButton.Location = New System.Drawing.Point(14, 47)
        Me.S_CalculateHoRadioButton.Name = "S_CalculateHoRadioButton"
        Me.S_CalculateHoRadioButton.Size = New System.Drawing.Size(69, 17)
        Me.S_CalculateHoRadioButton.TabIndex = 40
        Me.S_CalculateHoRadioButton.TabStop = True
        Me.S_CalculateHoRadioButton.Text = "Calculate"
        Me.S_CalculateHoRadioButton.UseVisualStyleBackColor = True
        '
        'S_EnterHoRadioButton
        '
        Me.S_EnterHoRadioButton.AutoCheck = False
        Me.S_EnterHoRadioButton.AutoSize = True
        Me.S_EnterHoRadioButton.ForeColor = System.Drawing.Color.Black
        Me.S_EnterHoRadioButton.Location = New System.Drawing.Point(14, 19)
        Me.S_EnterHoRadioButton.Name = "S_EnterHoRadioButton"
        Me.S_EnterHoRadioButton.Size = New System.Drawing.Size(50, 17)
        Me.S_EnterHoRadioButton.TabIndex = 39
        Me.S_EnterHoRadioButton.Text = "Enter"
        Me.S_EnterHoRadioButton.UseVisualStyleBackColor = True
        '
        'S_EnterHoUnitLabel
        '
        Me.S_EnterHoUnitLabel.AutoSize = True
        Me.S_EnterHoUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_EnterHoUnitLabel.Location = New System.Drawing.Point(444, 21)
        Me.S_EnterHoUnitLabel.Name = "S_EnterHoUnitLabel"
        Me.S_EnterHoUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_EnterHoUnitLabel.TabIndex = 38
        Me.S_EnterHoUnitLabel.Text = "-"
        '
        'S_EnterHoTextBox
        '
        Me.S_EnterHoTextBox.BackColor = System.Drawing.Color.White
        Me.S_EnterHoTextBox.ForeColor = System.Drawing.Color.Black
        Me.S_EnterHoTextBox.Location = New System.Drawing.Point(325, 18)
        Me.S_EnterHoTextBox.Name = "S_EnterHoTextBox"
        Me.S_EnterHoTextBox.ReadOnly = True
        Me.S_EnterHoTextBox.Size = New System.Drawing.Size(72, 20)
        Me.S_EnterHoTextBox.TabIndex = 37
        Me.S_EnterHoTextBox.Tag = "x"
        Me.S_EnterHoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_CalcHoLabel
        '
        Me.S_CalcHoLabel.AutoSize = True
        Me.S_CalcHoLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CalcHoLabel.Location = New System.Drawing.Point(131, 49)
        Me.S_CalcHoLabel.Name = "S_CalcHoLabel"
        Me.S_CalcHoLabel.Size = New System.Drawing.Size(146, 13)
        Me.S_CalcHoLabel.TabIndex = 8
        Me.S_CalcHoLabel.Text = "Heat Transfer Coefficient (ho)"
        '
        'S_CalculateHoLabel
        '
        Me.S_CalculateHoLabel.AutoSize = True
        Me.S_CalculateHoLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CalculateHoLabel.Location = New System.Drawing.Point(354, 49)
        Me.S_CalculateHoLabel.Name = "S_CalculateHoLabel"
        Me.S_CalculateHoLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_CalculateHoLabel.TabIndex = 17
        Me.S_CalculateHoLabel.Text = "-"
        '
        'S_CalculateHoUnitLabel
        '
        Me.S_CalculateHoUnitLabel.AutoSize = True
        Me.S_CalculateHoUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CalculateHoUnitLabel.Location = New System.Drawing.Point(444, 49)
        Me.S_CalculateHoUnitLabel.Name = "S_CalculateHoUnitLabel"
        Me.S_CalculateHoUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_CalculateHoUnitLabel.TabIndex = 23
        Me.S_CalculateHoUnitLabel.Text = "-"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.ShellNuTabControl)
        Me.GroupBox35.Controls.Add(Me.S_RePrLabel)
        Me.GroupBox35.Controls.Add(Me.S_JhTextBox)
        Me.GroupBox35.Controls.Add(Me.S_JhLabel)
        Me.GroupBox35.Controls.Add(Me.S_NuTextBox)
        Me.GroupBox35.Controls.Add(Me.Label72)
        Me.GroupBox35.Controls.Add(Me.S_correlationdesctextLabel)
        Me.GroupBox35.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(737, 340)
        Me.GroupBox35.TabIndex = 1
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Select A Shell Side Correlation"
        '
        'ShellNuTabControl
        '
        Me.ShellNuTabControl.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.ShellNuTabControl.Controls.Add(Me.TabPage3)
        Me.ShellNuTabControl.Controls.Add(Me.TabPage4)
        Me.ShellNuTabControl.Location = New System.Drawing.Point(6, 72)
        Me.ShellNuTabControl.Name = "ShellNuTabControl"
        Me.ShellNuTabControl.SelectedIndex = 0
        Me.ShellNuTabControl.Size = New System.Drawing.Size(614, 261)
        Me.ShellNuTabControl.TabIndex = 7
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.ShellSideCorrelationListBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(606, 232)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Software Correlations"
        '
        'ShellSideCorrelationListBox
        '
        Me.ShellSideCorrelationListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShellSideCorrelationListBox.FormattingEnabled = True
        Me.ShellSideCorrelationListBox.ItemHeight = 24
        Me.ShellSideCorrelationListBox.Items.AddRange(New Object() {"Nu = 0.641 * [Re^0.46] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.491 * [Re^0.51] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.351 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.36 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.2 * [Re^0.6] * [Pr^0.4]", "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.131 * [Re^0.69]", "Nu = 0.131 * [Re^0.654]", "Nu = Enter Your Own Calculated Value"})
        Me.ShellSideCorrelationListBox.Location = New System.Drawing.Point(6, 6)
        Me.ShellSideCorrelationListBox.Name = "ShellSideCorrelationListBox"
        Me.ShellSideCorrelationListBox.Size = New System.Drawing.Size(594, 220)
        Me.ShellSideCorrelationListBox.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage4.Controls.Add(Me.refreshShellUserNuPictureBox)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.SUserNuLabelButton)
        Me.TabPage4.Controls.Add(Me.SCorr2DataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(606, 232)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "User Correlations"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 13)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Add a Correlation"
        '
        'SCorr2DataGridView
        '
        Me.SCorr2DataGridView.AllowUserToAddRows = False
        Me.SCorr2DataGridView.AllowUserToDeleteRows = False
        Me.SCorr2DataGridView.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.SCorr2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SCorr2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.SCorr2DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.SCorr2DataGridView.Name = "SCorr2DataGridView"
        Me.SCorr2DataGridView.ReadOnly = True
        Me.SCorr2DataGridView.Size = New System.Drawing.Size(591, 196)
        Me.SCorr2DataGridView.TabIndex = 25
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "C"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "n"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "m"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "k"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Correlation"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'S_RePrLabel
        '
        Me.S_RePrLabel.Location = New System.Drawing.Point(626, 179)
        Me.S_RePrLabel.Name = "S_RePrLabel"
        Me.S_RePrLabel.Size = New System.Drawing.Size(105, 46)
        Me.S_RePrLabel.TabIndex = 6
        Me.S_RePrLabel.Text = "-"
        '
        'S_JhTextBox
        '
        Me.S_JhTextBox.BackColor = System.Drawing.Color.White
        Me.S_JhTextBox.Enabled = False
        Me.S_JhTextBox.ForeColor = System.Drawing.Color.Black
        Me.S_JhTextBox.Location = New System.Drawing.Point(659, 146)
        Me.S_JhTextBox.Name = "S_JhTextBox"
        Me.S_JhTextBox.ReadOnly = True
        Me.S_JhTextBox.Size = New System.Drawing.Size(72, 20)
        Me.S_JhTextBox.TabIndex = 5
        Me.S_JhTextBox.Tag = "x"
        Me.S_JhTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S_JhTextBox.Visible = False
        '
        'S_JhLabel
        '
        Me.S_JhLabel.AutoSize = True
        Me.S_JhLabel.ForeColor = System.Drawing.Color.Black
        Me.S_JhLabel.Location = New System.Drawing.Point(626, 149)
        Me.S_JhLabel.Name = "S_JhLabel"
        Me.S_JhLabel.Size = New System.Drawing.Size(27, 13)
        Me.S_JhLabel.TabIndex = 4
        Me.S_JhLabel.Text = "Jh ="
        Me.S_JhLabel.Visible = False
        '
        'S_NuTextBox
        '
        Me.S_NuTextBox.BackColor = System.Drawing.Color.White
        Me.S_NuTextBox.Enabled = False
        Me.S_NuTextBox.ForeColor = System.Drawing.Color.Black
        Me.S_NuTextBox.Location = New System.Drawing.Point(659, 101)
        Me.S_NuTextBox.Name = "S_NuTextBox"
        Me.S_NuTextBox.ReadOnly = True
        Me.S_NuTextBox.Size = New System.Drawing.Size(72, 20)
        Me.S_NuTextBox.TabIndex = 3
        Me.S_NuTextBox.Tag = "x"
        Me.S_NuTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(626, 72)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(82, 26)
        Me.Label72.TabIndex = 2
        Me.Label72.Text = "Nusselt Number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Nu) = "
        '
        'S_correlationdesctextLabel
        '
        Me.S_correlationdesctextLabel.AutoSize = True
        Me.S_correlationdesctextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_correlationdesctextLabel.ForeColor = System.Drawing.Color.Black
        Me.S_correlationdesctextLabel.Location = New System.Drawing.Point(11, 16)
        Me.S_correlationdesctextLabel.Name = "S_correlationdesctextLabel"
        Me.S_correlationdesctextLabel.Size = New System.Drawing.Size(33, 18)
        Me.S_correlationdesctextLabel.TabIndex = 1
        Me.S_correlationdesctextLabel.Text = "-----"
        '
        'Step9
        '
        Me.Step9.Controls.Add(Me.B8Button)
        Me.Step9.Controls.Add(Me.N9Button)
        Me.Step9.Controls.Add(Me.Calc7Command)
        Me.Step9.Controls.Add(Me.GroupBox23)
        Me.Step9.Location = New System.Drawing.Point(4, 22)
        Me.Step9.Name = "Step9"
        Me.Step9.Padding = New System.Windows.Forms.Padding(3)
        Me.Step9.Size = New System.Drawing.Size(748, 507)
        Me.Step9.TabIndex = 9
        Me.Step9.Text = "Step 9"
        Me.Step9.UseVisualStyleBackColor = True
        '
        'B8Button
        '
        Me.B8Button.Image = CType(resources.GetObject("B8Button.Image"), System.Drawing.Image)
        Me.B8Button.Location = New System.Drawing.Point(316, 478)
        Me.B8Button.Name = "B8Button"
        Me.B8Button.Size = New System.Drawing.Size(49, 23)
        Me.B8Button.TabIndex = 31
        Me.B8Button.UseVisualStyleBackColor = True
        '
        'N9Button
        '
        Me.N9Button.Image = CType(resources.GetObject("N9Button.Image"), System.Drawing.Image)
        Me.N9Button.Location = New System.Drawing.Point(371, 478)
        Me.N9Button.Name = "N9Button"
        Me.N9Button.Size = New System.Drawing.Size(49, 23)
        Me.N9Button.TabIndex = 25
        Me.N9Button.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox23.Controls.Add(Me.S_VelWarningLabel)
        Me.GroupBox23.Controls.Add(Me.MassVelocityUnitLabel)
        Me.GroupBox23.Controls.Add(Me.S_SideVelocityUnitLabel)
        Me.GroupBox23.Controls.Add(Me.S_SideVolFlowUnitLabel)
        Me.GroupBox23.Controls.Add(Me.DeUnitLabel)
        Me.GroupBox23.Controls.Add(Me.AreaforCrossFlowUnitLabel)
        Me.GroupBox23.Controls.Add(Me.SPrLabel)
        Me.GroupBox23.Controls.Add(Me.S_ReLabel)
        Me.GroupBox23.Controls.Add(Me.MassVelocityLabel)
        Me.GroupBox23.Controls.Add(Me.S_SideVelocityLabel)
        Me.GroupBox23.Controls.Add(Me.S_SideVolFlowLabel)
        Me.GroupBox23.Controls.Add(Me.DeLabel)
        Me.GroupBox23.Controls.Add(Me.AreaforCrossFlowLabel)
        Me.GroupBox23.Controls.Add(Me.Label206)
        Me.GroupBox23.Controls.Add(Me.Label205)
        Me.GroupBox23.Controls.Add(Me.Label204)
        Me.GroupBox23.Controls.Add(Me.Label201)
        Me.GroupBox23.Controls.Add(Me.Label53)
        Me.GroupBox23.Controls.Add(Me.Label54)
        Me.GroupBox23.Controls.Add(Me.Label210)
        Me.GroupBox23.ForeColor = System.Drawing.Color.Black
        Me.GroupBox23.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(739, 321)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Shell Side"
        '
        'S_VelWarningLabel
        '
        Me.S_VelWarningLabel.AutoSize = True
        Me.S_VelWarningLabel.Location = New System.Drawing.Point(439, 153)
        Me.S_VelWarningLabel.Name = "S_VelWarningLabel"
        Me.S_VelWarningLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_VelWarningLabel.TabIndex = 23
        Me.S_VelWarningLabel.Text = "-"
        '
        'MassVelocityUnitLabel
        '
        Me.MassVelocityUnitLabel.AutoSize = True
        Me.MassVelocityUnitLabel.Location = New System.Drawing.Point(633, 179)
        Me.MassVelocityUnitLabel.Name = "MassVelocityUnitLabel"
        Me.MassVelocityUnitLabel.Size = New System.Drawing.Size(46, 13)
        Me.MassVelocityUnitLabel.TabIndex = 22
        Me.MassVelocityUnitLabel.Text = "kg/m2 s"
        '
        'S_SideVelocityUnitLabel
        '
        Me.S_SideVelocityUnitLabel.AutoSize = True
        Me.S_SideVelocityUnitLabel.Location = New System.Drawing.Point(633, 130)
        Me.S_SideVelocityUnitLabel.Name = "S_SideVelocityUnitLabel"
        Me.S_SideVelocityUnitLabel.Size = New System.Drawing.Size(25, 13)
        Me.S_SideVelocityUnitLabel.TabIndex = 21
        Me.S_SideVelocityUnitLabel.Text = "m/s"
        '
        'S_SideVolFlowUnitLabel
        '
        Me.S_SideVolFlowUnitLabel.AutoSize = True
        Me.S_SideVolFlowUnitLabel.Location = New System.Drawing.Point(633, 98)
    End Sub

End Class
