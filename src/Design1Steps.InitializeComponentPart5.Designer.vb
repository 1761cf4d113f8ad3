Partial Class Design1Steps
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Design1Steps))
        '
        'S_SideVolFlowUnitLabel
        '
        Me.S_SideVolFlowUnitLabel.Name = "S_SideVolFlowUnitLabel"
        Me.S_SideVolFlowUnitLabel.Size = New System.Drawing.Size(31, 13)
        Me.S_SideVolFlowUnitLabel.TabIndex = 20
        Me.S_SideVolFlowUnitLabel.Text = "m3/s"
        '
        'DeUnitLabel
        '
        Me.DeUnitLabel.AutoSize = True
        Me.DeUnitLabel.Location = New System.Drawing.Point(633, 64)
        Me.DeUnitLabel.Name = "DeUnitLabel"
        Me.DeUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.DeUnitLabel.TabIndex = 19
        Me.DeUnitLabel.Text = "mm"
        '
        'AreaforCrossFlowUnitLabel
        '
        Me.AreaforCrossFlowUnitLabel.AutoSize = True
        Me.AreaforCrossFlowUnitLabel.Location = New System.Drawing.Point(633, 33)
        Me.AreaforCrossFlowUnitLabel.Name = "AreaforCrossFlowUnitLabel"
        Me.AreaforCrossFlowUnitLabel.Size = New System.Drawing.Size(21, 13)
        Me.AreaforCrossFlowUnitLabel.TabIndex = 18
        Me.AreaforCrossFlowUnitLabel.Text = "m2"
        '
        'SPrLabel
        '
        Me.SPrLabel.AutoSize = True
        Me.SPrLabel.Location = New System.Drawing.Point(439, 244)
        Me.SPrLabel.Name = "SPrLabel"
        Me.SPrLabel.Size = New System.Drawing.Size(10, 13)
        Me.SPrLabel.TabIndex = 15
        Me.SPrLabel.Text = "-"
        '
        'S_ReLabel
        '
        Me.S_ReLabel.AutoSize = True
        Me.S_ReLabel.Location = New System.Drawing.Point(439, 211)
        Me.S_ReLabel.Name = "S_ReLabel"
        Me.S_ReLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_ReLabel.TabIndex = 14
        Me.S_ReLabel.Text = "-"
        '
        'MassVelocityLabel
        '
        Me.MassVelocityLabel.AutoSize = True
        Me.MassVelocityLabel.Location = New System.Drawing.Point(439, 179)
        Me.MassVelocityLabel.Name = "MassVelocityLabel"
        Me.MassVelocityLabel.Size = New System.Drawing.Size(10, 13)
        Me.MassVelocityLabel.TabIndex = 13
        Me.MassVelocityLabel.Text = "-"
        '
        'S_SideVelocityLabel
        '
        Me.S_SideVelocityLabel.AutoSize = True
        Me.S_SideVelocityLabel.Location = New System.Drawing.Point(439, 128)
        Me.S_SideVelocityLabel.Name = "S_SideVelocityLabel"
        Me.S_SideVelocityLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_SideVelocityLabel.TabIndex = 12
        Me.S_SideVelocityLabel.Text = "-"
        '
        'S_SideVolFlowLabel
        '
        Me.S_SideVolFlowLabel.AutoSize = True
        Me.S_SideVolFlowLabel.Location = New System.Drawing.Point(439, 96)
        Me.S_SideVolFlowLabel.Name = "S_SideVolFlowLabel"
        Me.S_SideVolFlowLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_SideVolFlowLabel.TabIndex = 11
        Me.S_SideVolFlowLabel.Text = "-"
        '
        'DeLabel
        '
        Me.DeLabel.AutoSize = True
        Me.DeLabel.Location = New System.Drawing.Point(439, 62)
        Me.DeLabel.Name = "DeLabel"
        Me.DeLabel.Size = New System.Drawing.Size(10, 13)
        Me.DeLabel.TabIndex = 10
        Me.DeLabel.Text = "-"
        '
        'AreaforCrossFlowLabel
        '
        Me.AreaforCrossFlowLabel.AutoSize = True
        Me.AreaforCrossFlowLabel.Location = New System.Drawing.Point(439, 33)
        Me.AreaforCrossFlowLabel.Name = "AreaforCrossFlowLabel"
        Me.AreaforCrossFlowLabel.Size = New System.Drawing.Size(10, 13)
        Me.AreaforCrossFlowLabel.TabIndex = 9
        Me.AreaforCrossFlowLabel.Text = "-"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(6, 244)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(97, 13)
        Me.Label206.TabIndex = 6
        Me.Label206.Text = "Prandtl number (Pr)"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(6, 211)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(112, 13)
        Me.Label205.TabIndex = 5
        Me.Label205.Text = "Reynolds number (Re)"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(6, 179)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(72, 13)
        Me.Label204.TabIndex = 4
        Me.Label204.Text = "Mass Velocity"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(6, 128)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(94, 13)
        Me.Label201.TabIndex = 3
        Me.Label201.Text = "Shell Side Velocity"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 96)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(131, 13)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "Shell Side Volumetric Flow"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 62)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(125, 13)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "Equivalent Diameter (De)"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(6, 31)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(119, 13)
        Me.Label210.TabIndex = 0
        Me.Label210.Text = "Area for Cross Flow (As)"
        '
        'Step8
        '
        Me.Step8.Controls.Add(Me.RecalcLabel)
        Me.Step8.Controls.Add(Me.GroupBox21)
        Me.Step8.Controls.Add(Me.GroupBox19)
        Me.Step8.Controls.Add(Me.B7Button)
        Me.Step8.Controls.Add(Me.N8Button)
        Me.Step8.Controls.Add(Me.Calc6Command)
        Me.Step8.Location = New System.Drawing.Point(4, 22)
        Me.Step8.Name = "Step8"
        Me.Step8.Padding = New System.Windows.Forms.Padding(3)
        Me.Step8.Size = New System.Drawing.Size(748, 507)
        Me.Step8.TabIndex = 8
        Me.Step8.Text = "Step 8"
        Me.Step8.UseVisualStyleBackColor = True
        '
        'RecalcLabel
        '
        Me.RecalcLabel.AutoSize = True
        Me.RecalcLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.RecalcLabel.Location = New System.Drawing.Point(674, 435)
        Me.RecalcLabel.Name = "RecalcLabel"
        Me.RecalcLabel.Size = New System.Drawing.Size(68, 13)
        Me.RecalcLabel.TabIndex = 32
        Me.RecalcLabel.Text = "Re-Calculate"
        Me.RecalcLabel.Visible = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.PlateShellsUnitLabel)
        Me.GroupBox21.Controls.Add(Me.BaffleDiameterUnitLabel)
        Me.GroupBox21.Controls.Add(Me.EditClearanceCheck)
        Me.GroupBox21.Controls.Add(Me.BaffleDiameterLabel)
        Me.GroupBox21.Controls.Add(Me.PlateShellsText)
        Me.GroupBox21.Controls.Add(Me.Label43)
        Me.GroupBox21.Controls.Add(Me.BaffletoShellClearanceRadioButton)
        Me.GroupBox21.Controls.Add(Me.BaffletoShellClearanceLabel)
        Me.GroupBox21.Controls.Add(Me.BaffletoShellClearanceUnitLabel)
        Me.GroupBox21.ForeColor = System.Drawing.Color.Black
        Me.GroupBox21.Location = New System.Drawing.Point(6, 239)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(730, 152)
        Me.GroupBox21.TabIndex = 3
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Baffle to Shell Diametral Clearance"
        '
        'PlateShellsUnitLabel
        '
        Me.PlateShellsUnitLabel.AutoSize = True
        Me.PlateShellsUnitLabel.Enabled = False
        Me.PlateShellsUnitLabel.Location = New System.Drawing.Point(410, 74)
        Me.PlateShellsUnitLabel.Name = "PlateShellsUnitLabel"
        Me.PlateShellsUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.PlateShellsUnitLabel.TabIndex = 8
        Me.PlateShellsUnitLabel.Text = "mm"
        '
        'BaffleDiameterUnitLabel
        '
        Me.BaffleDiameterUnitLabel.AutoSize = True
        Me.BaffleDiameterUnitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaffleDiameterUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.BaffleDiameterUnitLabel.Location = New System.Drawing.Point(410, 116)
        Me.BaffleDiameterUnitLabel.Name = "BaffleDiameterUnitLabel"
        Me.BaffleDiameterUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.BaffleDiameterUnitLabel.TabIndex = 14
        Me.BaffleDiameterUnitLabel.Text = "mm"
        '
        'EditClearanceCheck
        '
        Me.EditClearanceCheck.AutoCheck = False
        Me.EditClearanceCheck.AutoSize = True
        Me.EditClearanceCheck.Location = New System.Drawing.Point(12, 72)
        Me.EditClearanceCheck.Name = "EditClearanceCheck"
        Me.EditClearanceCheck.Size = New System.Drawing.Size(169, 17)
        Me.EditClearanceCheck.TabIndex = 33
        Me.EditClearanceCheck.Text = "Enter Baffle to Shell Clearance"
        Me.EditClearanceCheck.UseVisualStyleBackColor = True
        '
        'BaffleDiameterLabel
        '
        Me.BaffleDiameterLabel.AutoSize = True
        Me.BaffleDiameterLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaffleDiameterLabel.ForeColor = System.Drawing.Color.Black
        Me.BaffleDiameterLabel.Location = New System.Drawing.Point(254, 116)
        Me.BaffleDiameterLabel.Name = "BaffleDiameterLabel"
        Me.BaffleDiameterLabel.Size = New System.Drawing.Size(13, 13)
        Me.BaffleDiameterLabel.TabIndex = 13
        Me.BaffleDiameterLabel.Text = "0"
        '
        'PlateShellsText
        '
        Me.PlateShellsText.BackColor = System.Drawing.Color.White
        Me.PlateShellsText.Enabled = False
        Me.PlateShellsText.Location = New System.Drawing.Point(257, 69)
        Me.PlateShellsText.Name = "PlateShellsText"
        Me.PlateShellsText.ReadOnly = True
        Me.PlateShellsText.Size = New System.Drawing.Size(62, 20)
        Me.PlateShellsText.TabIndex = 1
        Me.PlateShellsText.Tag = "x"
        Me.PlateShellsText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(9, 116)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(79, 13)
        Me.Label43.TabIndex = 12
        Me.Label43.Text = "Baffle Diameter"
        '
        'BaffletoShellClearanceRadioButton
        '
        Me.BaffletoShellClearanceRadioButton.AutoCheck = False
        Me.BaffletoShellClearanceRadioButton.AutoSize = True
        Me.BaffletoShellClearanceRadioButton.Location = New System.Drawing.Point(12, 40)
        Me.BaffletoShellClearanceRadioButton.Name = "BaffletoShellClearanceRadioButton"
        Me.BaffletoShellClearanceRadioButton.Size = New System.Drawing.Size(148, 17)
        Me.BaffletoShellClearanceRadioButton.TabIndex = 32
        Me.BaffletoShellClearanceRadioButton.TabStop = True
        Me.BaffletoShellClearanceRadioButton.Text = "Use Recommended value"
        Me.BaffletoShellClearanceRadioButton.UseVisualStyleBackColor = True
        '
        'BaffletoShellClearanceLabel
        '
        Me.BaffletoShellClearanceLabel.AutoSize = True
        Me.BaffletoShellClearanceLabel.Location = New System.Drawing.Point(254, 40)
        Me.BaffletoShellClearanceLabel.Name = "BaffletoShellClearanceLabel"
        Me.BaffletoShellClearanceLabel.Size = New System.Drawing.Size(10, 13)
        Me.BaffletoShellClearanceLabel.TabIndex = 10
        Me.BaffletoShellClearanceLabel.Text = "-"
        '
        'BaffletoShellClearanceUnitLabel
        '
        Me.BaffletoShellClearanceUnitLabel.AutoSize = True
        Me.BaffletoShellClearanceUnitLabel.Location = New System.Drawing.Point(412, 42)
        Me.BaffletoShellClearanceUnitLabel.Name = "BaffletoShellClearanceUnitLabel"
        Me.BaffletoShellClearanceUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.BaffletoShellClearanceUnitLabel.TabIndex = 11
        Me.BaffletoShellClearanceUnitLabel.Text = "mm"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label49)
        Me.GroupBox19.Controls.Add(Me.MaxBaffleSpacingUnitLabel)
        Me.GroupBox19.Controls.Add(Me.MaxBaffleSpacingLabel)
        Me.GroupBox19.Controls.Add(Me.Label48)
        Me.GroupBox19.Controls.Add(Me.BaffleSpacingUnitLabel)
        Me.GroupBox19.Controls.Add(Me.Label47)
        Me.GroupBox19.Controls.Add(Me.CalcBaffleSpacingLabel)
        Me.GroupBox19.Controls.Add(Me.Label1)
        Me.GroupBox19.Controls.Add(Me.ChecktoChangeCheckbox)
        Me.GroupBox19.Controls.Add(Me.BaffelSpacingTexboxtUntiLabel)
        Me.GroupBox19.Controls.Add(Me.CalculatedCutLabel)
        Me.GroupBox19.Controls.Add(Me.BaffleSpacingTextbox)
        Me.GroupBox19.Controls.Add(Me.BuffleCutandTypeUnitLabel)
        Me.GroupBox19.Controls.Add(Me.NumberofBafflesLabel)
        Me.GroupBox19.Controls.Add(Me.Label115)
        Me.GroupBox19.Controls.Add(Me.Label34)
        Me.GroupBox19.Controls.Add(Me.Label114)
        Me.GroupBox19.Controls.Add(Me.BaffleCutaCombobox)
        Me.GroupBox19.Controls.Add(Me.Label95)
        Me.GroupBox19.Controls.Add(Me.TypeCombobox)
        Me.GroupBox19.ForeColor = System.Drawing.Color.Black
        Me.GroupBox19.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(730, 227)
        Me.GroupBox19.TabIndex = 1
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Baffles"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(336, 142)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(236, 13)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "(Maximum Spacing - Unsupported Straight Tube)"
        '
        'MaxBaffleSpacingUnitLabel
        '
        Me.MaxBaffleSpacingUnitLabel.AutoSize = True
        Me.MaxBaffleSpacingUnitLabel.Location = New System.Drawing.Point(292, 142)
        Me.MaxBaffleSpacingUnitLabel.Name = "MaxBaffleSpacingUnitLabel"
        Me.MaxBaffleSpacingUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.MaxBaffleSpacingUnitLabel.TabIndex = 16
        Me.MaxBaffleSpacingUnitLabel.Text = "mm"
        '
        'MaxBaffleSpacingLabel
        '
        Me.MaxBaffleSpacingLabel.AutoSize = True
        Me.MaxBaffleSpacingLabel.Location = New System.Drawing.Point(233, 142)
        Me.MaxBaffleSpacingLabel.Name = "MaxBaffleSpacingLabel"
        Me.MaxBaffleSpacingLabel.Size = New System.Drawing.Size(10, 13)
        Me.MaxBaffleSpacingLabel.TabIndex = 15
        Me.MaxBaffleSpacingLabel.Text = "-"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(292, 167)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(39, 13)
        Me.Label48.TabIndex = 14
        Me.Label48.Text = "Baffles"
        '
        'BaffleSpacingUnitLabel
        '
        Me.BaffleSpacingUnitLabel.AutoSize = True
        Me.BaffleSpacingUnitLabel.Location = New System.Drawing.Point(292, 87)
        Me.BaffleSpacingUnitLabel.Name = "BaffleSpacingUnitLabel"
        Me.BaffleSpacingUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.BaffleSpacingUnitLabel.TabIndex = 13
        Me.BaffleSpacingUnitLabel.Text = "mm"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 142)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(93, 13)
        Me.Label47.TabIndex = 12
        Me.Label47.Text = "Maximum Spacing"
        '
        'CalcBaffleSpacingLabel
        '
        Me.CalcBaffleSpacingLabel.AutoSize = True
        Me.CalcBaffleSpacingLabel.Location = New System.Drawing.Point(233, 87)
        Me.CalcBaffleSpacingLabel.Name = "CalcBaffleSpacingLabel"
        Me.CalcBaffleSpacingLabel.Size = New System.Drawing.Size(10, 13)
        Me.CalcBaffleSpacingLabel.TabIndex = 11
        Me.CalcBaffleSpacingLabel.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Spacing"
        '
        'ChecktoChangeCheckbox
        '
        Me.ChecktoChangeCheckbox.AutoCheck = False
        Me.ChecktoChangeCheckbox.AutoSize = True
        Me.ChecktoChangeCheckbox.ForeColor = System.Drawing.Color.Black
        Me.ChecktoChangeCheckbox.Location = New System.Drawing.Point(338, 112)
        Me.ChecktoChangeCheckbox.Name = "ChecktoChangeCheckbox"
        Me.ChecktoChangeCheckbox.Size = New System.Drawing.Size(135, 17)
        Me.ChecktoChangeCheckbox.TabIndex = 2
        Me.ChecktoChangeCheckbox.Text = "Change Baffle Spacing"
        Me.ChecktoChangeCheckbox.UseVisualStyleBackColor = True
        '
        'BaffelSpacingTexboxtUntiLabel
        '
        Me.BaffelSpacingTexboxtUntiLabel.AutoSize = True
        Me.BaffelSpacingTexboxtUntiLabel.ForeColor = System.Drawing.Color.Black
        Me.BaffelSpacingTexboxtUntiLabel.Location = New System.Drawing.Point(292, 114)
        Me.BaffelSpacingTexboxtUntiLabel.Name = "BaffelSpacingTexboxtUntiLabel"
        Me.BaffelSpacingTexboxtUntiLabel.Size = New System.Drawing.Size(23, 13)
        Me.BaffelSpacingTexboxtUntiLabel.TabIndex = 4
        Me.BaffelSpacingTexboxtUntiLabel.Text = "mm"
        '
        'CalculatedCutLabel
        '
        Me.CalculatedCutLabel.AutoSize = True
        Me.CalculatedCutLabel.Location = New System.Drawing.Point(371, 61)
        Me.CalculatedCutLabel.Name = "CalculatedCutLabel"
        Me.CalculatedCutLabel.Size = New System.Drawing.Size(10, 13)
        Me.CalculatedCutLabel.TabIndex = 9
        Me.CalculatedCutLabel.Text = "-"
        '
        'BaffleSpacingTextbox
        '
        Me.BaffleSpacingTextbox.BackColor = System.Drawing.Color.White
        Me.BaffleSpacingTextbox.Enabled = False
        Me.BaffleSpacingTextbox.Location = New System.Drawing.Point(236, 110)
        Me.BaffleSpacingTextbox.Name = "BaffleSpacingTextbox"
        Me.BaffleSpacingTextbox.ReadOnly = True
        Me.BaffleSpacingTextbox.Size = New System.Drawing.Size(50, 20)
        Me.BaffleSpacingTextbox.TabIndex = 3
        Me.BaffleSpacingTextbox.Tag = "x"
        Me.BaffleSpacingTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BuffleCutandTypeUnitLabel
        '
        Me.BuffleCutandTypeUnitLabel.AutoSize = True
        Me.BuffleCutandTypeUnitLabel.Location = New System.Drawing.Point(425, 61)
        Me.BuffleCutandTypeUnitLabel.Name = "BuffleCutandTypeUnitLabel"
        Me.BuffleCutandTypeUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.BuffleCutandTypeUnitLabel.TabIndex = 8
        Me.BuffleCutandTypeUnitLabel.Text = "-"
        '
        'NumberofBafflesLabel
        '
        Me.NumberofBafflesLabel.AutoSize = True
        Me.NumberofBafflesLabel.Location = New System.Drawing.Point(233, 167)
        Me.NumberofBafflesLabel.Name = "NumberofBafflesLabel"
        Me.NumberofBafflesLabel.Size = New System.Drawing.Size(10, 13)
        Me.NumberofBafflesLabel.TabIndex = 4
        Me.NumberofBafflesLabel.Text = "-"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(6, 34)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(31, 13)
        Me.Label115.TabIndex = 7
        Me.Label115.Text = "Type"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 167)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(91, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Number of Baffles"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(292, 61)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(15, 13)
        Me.Label114.TabIndex = 6
        Me.Label114.Text = "%"
        '
        'BaffleCutaCombobox
        '
        Me.BaffleCutaCombobox.BackColor = System.Drawing.Color.White
        Me.BaffleCutaCombobox.Location = New System.Drawing.Point(236, 58)
        Me.BaffleCutaCombobox.Name = "BaffleCutaCombobox"
        Me.BaffleCutaCombobox.ReadOnly = True
        Me.BaffleCutaCombobox.Size = New System.Drawing.Size(50, 20)
        Me.BaffleCutaCombobox.TabIndex = 5
        Me.BaffleCutaCombobox.Tag = "x"
        Me.BaffleCutaCombobox.Text = "0"
        Me.BaffleCutaCombobox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(6, 61)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(26, 13)
        Me.Label95.TabIndex = 4
        Me.Label95.Text = "Cut "
        '
        'TypeCombobox
        '
        Me.TypeCombobox.FormattingEnabled = True
        Me.TypeCombobox.Items.AddRange(New Object() {"Segmental", "Segmental and Strip", "Disc and Doughnut", "Orifice"})
        Me.TypeCombobox.Location = New System.Drawing.Point(236, 31)
        Me.TypeCombobox.Name = "TypeCombobox"
        Me.TypeCombobox.Size = New System.Drawing.Size(132, 21)
        Me.TypeCombobox.TabIndex = 2
        Me.TypeCombobox.Text = "Segmental"
        '
        'B7Button
        '
        Me.B7Button.Image = CType(resources.GetObject("B7Button.Image"), System.Drawing.Image)
        Me.B7Button.Location = New System.Drawing.Point(289, 478)
        Me.B7Button.Name = "B7Button"
        Me.B7Button.Size = New System.Drawing.Size(49, 23)
        Me.B7Button.TabIndex = 31
        Me.B7Button.UseVisualStyleBackColor = True
        '
        'N8Button
        '
        Me.N8Button.Image = CType(resources.GetObject("N8Button.Image"), System.Drawing.Image)
        Me.N8Button.Location = New System.Drawing.Point(344, 478)
        Me.N8Button.Name = "N8Button"
        Me.N8Button.Size = New System.Drawing.Size(49, 23)
        Me.N8Button.TabIndex = 4
        Me.N8Button.UseVisualStyleBackColor = True
        '
        'Calc6Command
        '
        Me.Calc6Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc6Command.ForeColor = System.Drawing.Color.Black
        Me.Calc6Command.Image = CType(resources.GetObject("Calc6Command.Image"), System.Drawing.Image)
        Me.Calc6Command.Location = New System.Drawing.Point(692, 451)
        Me.Calc6Command.Name = "Calc6Command"
        Me.Calc6Command.Size = New System.Drawing.Size(50, 50)
        Me.Calc6Command.TabIndex = 3
        Me.Calc6Command.Text = "6"
        Me.Calc6Command.UseVisualStyleBackColor = True
        '
        'Step7
        '
        Me.Step7.Controls.Add(Me.B6Button)
        Me.Step7.Controls.Add(Me.N7Button)
        Me.Step7.Controls.Add(Me.GroupBox34)
        Me.Step7.Controls.Add(Me.GroupBox33)
        Me.Step7.Controls.Add(Me.Calc5Command)
        Me.Step7.Location = New System.Drawing.Point(4, 22)
        Me.Step7.Name = "Step7"
        Me.Step7.Size = New System.Drawing.Size(748, 507)
        Me.Step7.TabIndex = 16
        Me.Step7.Text = "Step 7"
        Me.Step7.UseVisualStyleBackColor = True
        '
        'B6Button
        '
        Me.B6Button.Image = CType(resources.GetObject("B6Button.Image"), System.Drawing.Image)
        Me.B6Button.Location = New System.Drawing.Point(304, 480)
        Me.B6Button.Name = "B6Button"
        Me.B6Button.Size = New System.Drawing.Size(49, 23)
        Me.B6Button.TabIndex = 31
        Me.B6Button.UseVisualStyleBackColor = True
        '
        'N7Button
        '
        Me.N7Button.Image = CType(resources.GetObject("N7Button.Image"), System.Drawing.Image)
        Me.N7Button.Location = New System.Drawing.Point(359, 480)
        Me.N7Button.Name = "N7Button"
        Me.N7Button.Size = New System.Drawing.Size(49, 23)
        Me.N7Button.TabIndex = 30
        Me.N7Button.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.T_HDatabaseLabel)
        Me.GroupBox34.Controls.Add(Me.T_EnterHiLabel)
        Me.GroupBox34.Controls.Add(Me.T_CalculateRadioButton)
        Me.GroupBox34.Controls.Add(Me.T_EnterRadioButton)
        Me.GroupBox34.Controls.Add(Me.T_EnterHiUnitLabel)
        Me.GroupBox34.Controls.Add(Me.T_EnterHiTextBox)
        Me.GroupBox34.Controls.Add(Me.T_CalcualteHiLabel)
        Me.GroupBox34.Controls.Add(Me.HeatTransferCoeff_hi_Label)
        Me.GroupBox34.Controls.Add(Me.HeatTransferCoeff_hi_UnitLabel)
        Me.GroupBox34.Location = New System.Drawing.Point(3, 365)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(739, 82)
        Me.GroupBox34.TabIndex = 1
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Tube Side Heat Transfer Coefficient"
        '
        'T_EnterHiLabel
        '
        Me.T_EnterHiLabel.AutoSize = True
        Me.T_EnterHiLabel.ForeColor = System.Drawing.Color.Black
        Me.T_EnterHiLabel.Location = New System.Drawing.Point(221, 31)
        Me.T_EnterHiLabel.Name = "T_EnterHiLabel"
        Me.T_EnterHiLabel.Size = New System.Drawing.Size(142, 13)
        Me.T_EnterHiLabel.TabIndex = 36
        Me.T_EnterHiLabel.Text = "Heat Transfer Coefficient (hi)"
        '
        'T_CalculateRadioButton
        '
        Me.T_CalculateRadioButton.AutoCheck = False
        Me.T_CalculateRadioButton.AutoSize = True
        Me.T_CalculateRadioButton.ForeColor = System.Drawing.Color.Black
        Me.T_CalculateRadioButton.Location = New System.Drawing.Point(37, 52)
        Me.T_CalculateRadioButton.Name = "T_CalculateRadioButton"
        Me.T_CalculateRadioButton.Size = New System.Drawing.Size(69, 17)
        Me.T_CalculateRadioButton.TabIndex = 35
        Me.T_CalculateRadioButton.TabStop = True
        Me.T_CalculateRadioButton.Text = "Calculate"
        Me.T_CalculateRadioButton.UseVisualStyleBackColor = True
        '
        'T_EnterRadioButton
        '
        Me.T_EnterRadioButton.AutoCheck = False
        Me.T_EnterRadioButton.AutoSize = True
        Me.T_EnterRadioButton.ForeColor = System.Drawing.Color.Black
        Me.T_EnterRadioButton.Location = New System.Drawing.Point(37, 29)
        Me.T_EnterRadioButton.Name = "T_EnterRadioButton"
        Me.T_EnterRadioButton.Size = New System.Drawing.Size(50, 17)
        Me.T_EnterRadioButton.TabIndex = 34
        Me.T_EnterRadioButton.TabStop = True
        Me.T_EnterRadioButton.Text = "Enter"
        Me.T_EnterRadioButton.UseVisualStyleBackColor = True
        '
        'T_EnterHiUnitLabel
        '
        Me.T_EnterHiUnitLabel.AutoSize = True
        Me.T_EnterHiUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_EnterHiUnitLabel.Location = New System.Drawing.Point(534, 31)
        Me.T_EnterHiUnitLabel.Name = "T_EnterHiUnitLabel"
        Me.T_EnterHiUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_EnterHiUnitLabel.TabIndex = 33
        Me.T_EnterHiUnitLabel.Text = "-"
        '
        'T_EnterHiTextBox
        '
        Me.T_EnterHiTextBox.BackColor = System.Drawing.Color.White
        Me.T_EnterHiTextBox.ForeColor = System.Drawing.Color.Black
        Me.T_EnterHiTextBox.Location = New System.Drawing.Point(415, 28)
        Me.T_EnterHiTextBox.Name = "T_EnterHiTextBox"
        Me.T_EnterHiTextBox.ReadOnly = True
        Me.T_EnterHiTextBox.Size = New System.Drawing.Size(72, 20)
        Me.T_EnterHiTextBox.TabIndex = 31
        Me.T_EnterHiTextBox.Tag = "x"
        Me.T_EnterHiTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_CalcualteHiLabel
        '
        Me.T_CalcualteHiLabel.AutoSize = True
        Me.T_CalcualteHiLabel.ForeColor = System.Drawing.Color.Black
        Me.T_CalcualteHiLabel.Location = New System.Drawing.Point(221, 54)
        Me.T_CalcualteHiLabel.Name = "T_CalcualteHiLabel"
        Me.T_CalcualteHiLabel.Size = New System.Drawing.Size(142, 13)
        Me.T_CalcualteHiLabel.TabIndex = 4
        Me.T_CalcualteHiLabel.Text = "Heat Transfer Coefficient (hi)"
        '
        'HeatTransferCoeff_hi_Label
        '
        Me.HeatTransferCoeff_hi_Label.AutoSize = True
        Me.HeatTransferCoeff_hi_Label.ForeColor = System.Drawing.Color.Black
        Me.HeatTransferCoeff_hi_Label.Location = New System.Drawing.Point(445, 54)
        Me.HeatTransferCoeff_hi_Label.Name = "HeatTransferCoeff_hi_Label"
        Me.HeatTransferCoeff_hi_Label.Size = New System.Drawing.Size(10, 13)
        Me.HeatTransferCoeff_hi_Label.TabIndex = 9
        Me.HeatTransferCoeff_hi_Label.Text = "-"
        '
        'HeatTransferCoeff_hi_UnitLabel
        '
        Me.HeatTransferCoeff_hi_UnitLabel.AutoSize = True
        Me.HeatTransferCoeff_hi_UnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HeatTransferCoeff_hi_UnitLabel.Location = New System.Drawing.Point(534, 54)
        Me.HeatTransferCoeff_hi_UnitLabel.Name = "HeatTransferCoeff_hi_UnitLabel"
        Me.HeatTransferCoeff_hi_UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HeatTransferCoeff_hi_UnitLabel.TabIndex = 10
        Me.HeatTransferCoeff_hi_UnitLabel.Text = "-"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.TubeNuTabControl)
        Me.GroupBox33.Controls.Add(Me.T_RePrLabel)
        Me.GroupBox33.Controls.Add(Me.T_JhTextBox)
        Me.GroupBox33.Controls.Add(Me.JhLabel)
        Me.GroupBox33.Controls.Add(Me.T_NuTextBox)
        Me.GroupBox33.Controls.Add(Me.Label51)
        Me.GroupBox33.Controls.Add(Me.T_CorrelationDescLabel)
        Me.GroupBox33.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(739, 356)
        Me.GroupBox33.TabIndex = 0
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Select A Tube Side Correlation"
        '
        'TubeNuTabControl
        '
        Me.TubeNuTabControl.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TubeNuTabControl.Controls.Add(Me.TabPage1)
        Me.TubeNuTabControl.Controls.Add(Me.TabPage2)
        Me.TubeNuTabControl.Location = New System.Drawing.Point(6, 85)
        Me.TubeNuTabControl.Name = "TubeNuTabControl"
        Me.TubeNuTabControl.SelectedIndex = 0
        Me.TubeNuTabControl.Size = New System.Drawing.Size(611, 261)
        Me.TubeNuTabControl.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TubeCorrelationsListBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(603, 232)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Software Correlations"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TubeCorrelationsListBox
        '
        Me.TubeCorrelationsListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TubeCorrelationsListBox.FormattingEnabled = True
        Me.TubeCorrelationsListBox.ItemHeight = 24
        Me.TubeCorrelationsListBox.Items.AddRange(New Object() {"Nu = 0.027 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.023 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.021 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 1.86 * ([Re * Pr * (Di/L)]^0.33) * [u/u wall]^0.14", "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.036 * [Re^0.8] * [Pr^0.33] * [Di/L]^0.055", "Nu = 0.0225 * [Re^0.8] * [Pr^0.3]", "Nu = 0.0225 * [Re^0.8] * [Pr^0.4]", "Nu = f/2 * (Re - 1000) * Pr / 1 + 12.7 * [(f/2)^0.5] * [(Pr^0.67) - 1]", "Nu = [4200 * (1.35 + 0.02Tav) * (vel_t^0.8)]/(Di^0.2)] * Di / k", "Nu = [(f/2) * Re * Pr] / [1.07 + 12.7 * (f/2)^0.5 * (Pr ^0.67 - 1)]", "Nu = Enter Your Own Calculated Value"})
        Me.TubeCorrelationsListBox.Location = New System.Drawing.Point(6, 3)
        Me.TubeCorrelationsListBox.Name = "TubeCorrelationsListBox"
        Me.TubeCorrelationsListBox.Size = New System.Drawing.Size(591, 220)
        Me.TubeCorrelationsListBox.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.TCorr2DataGridView)
        Me.TabPage2.Controls.Add(Me.TUserNuLabelButton)
        Me.TabPage2.Controls.Add(Me.refreshTubeUserNuPictureBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(603, 232)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "User Correlations"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 214)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Add a Correlation"
        '
        'TCorr2DataGridView
        '
        Me.TCorr2DataGridView.AllowUserToAddRows = False
        Me.TCorr2DataGridView.AllowUserToDeleteRows = False
        Me.TCorr2DataGridView.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.TCorr2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TCorr2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.TCorr2DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.TCorr2DataGridView.Name = "TCorr2DataGridView"
        Me.TCorr2DataGridView.ReadOnly = True
        Me.TCorr2DataGridView.Size = New System.Drawing.Size(591, 199)
        Me.TCorr2DataGridView.TabIndex = 24
        '
        'Column1
        '
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "C"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "n"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "m"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "k"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "Correlation"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'T_RePrLabel
        '
        Me.T_RePrLabel.Location = New System.Drawing.Point(623, 192)
        Me.T_RePrLabel.Name = "T_RePrLabel"
        Me.T_RePrLabel.Size = New System.Drawing.Size(105, 51)
        Me.T_RePrLabel.TabIndex = 6
        Me.T_RePrLabel.Text = "-"
        '
        'T_JhTextBox
        '
        Me.T_JhTextBox.BackColor = System.Drawing.Color.White
        Me.T_JhTextBox.Enabled = False
        Me.T_JhTextBox.Location = New System.Drawing.Point(656, 156)
        Me.T_JhTextBox.Name = "T_JhTextBox"
        Me.T_JhTextBox.ReadOnly = True
        Me.T_JhTextBox.Size = New System.Drawing.Size(72, 20)
        Me.T_JhTextBox.TabIndex = 5
        Me.T_JhTextBox.Tag = "x"
        Me.T_JhTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_JhTextBox.Visible = False
        '
        'JhLabel
        '
        Me.JhLabel.AutoSize = True
        Me.JhLabel.Location = New System.Drawing.Point(623, 159)
        Me.JhLabel.Name = "JhLabel"
        Me.JhLabel.Size = New System.Drawing.Size(27, 13)
        Me.JhLabel.TabIndex = 4
        Me.JhLabel.Text = "Jh ="
        Me.JhLabel.Visible = False
        '
        'T_NuTextBox
        '
        Me.T_NuTextBox.BackColor = System.Drawing.Color.White
        Me.T_NuTextBox.Enabled = False
        Me.T_NuTextBox.Location = New System.Drawing.Point(656, 120)
        Me.T_NuTextBox.Name = "T_NuTextBox"
        Me.T_NuTextBox.ReadOnly = True
        Me.T_NuTextBox.Size = New System.Drawing.Size(72, 20)
        Me.T_NuTextBox.TabIndex = 3
        Me.T_NuTextBox.Tag = "x"
        Me.T_NuTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(623, 85)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(85, 26)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Nusselt Number " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Nu) = "
        '
        'T_CorrelationDescLabel
        '
        Me.T_CorrelationDescLabel.AutoSize = True
        Me.T_CorrelationDescLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CorrelationDescLabel.Location = New System.Drawing.Point(11, 16)
        Me.T_CorrelationDescLabel.Name = "T_CorrelationDescLabel"
        Me.T_CorrelationDescLabel.Size = New System.Drawing.Size(33, 18)
        Me.T_CorrelationDescLabel.TabIndex = 1
        Me.T_CorrelationDescLabel.Text = "-----"
        '
        'Calc5Command
        '
        Me.Calc5Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc5Command.ForeColor = System.Drawing.Color.Black
        Me.Calc5Command.Image = CType(resources.GetObject("Calc5Command.Image"), System.Drawing.Image)
        Me.Calc5Command.Location = New System.Drawing.Point(692, 453)
        Me.Calc5Command.Name = "Calc5Command"
        Me.Calc5Command.Size = New System.Drawing.Size(50, 50)
        Me.Calc5Command.TabIndex = 29
        Me.Calc5Command.Text = "5"
        Me.Calc5Command.UseVisualStyleBackColor = True
        '
        'Step6
        '
        Me.Step6.Controls.Add(Me.ReCalc2Label)
        Me.Step6.Controls.Add(Me.GroupBox38)
        Me.Step6.Controls.Add(Me.GroupBox9)
        Me.Step6.Controls.Add(Me.GroupBox16)
        Me.Step6.Controls.Add(Me.B5Button)
        Me.Step6.Controls.Add(Me.N6Button)
        Me.Step6.Controls.Add(Me.Calc4Command)
        Me.Step6.Location = New System.Drawing.Point(4, 22)
        Me.Step6.Name = "Step6"
        Me.Step6.Padding = New System.Windows.Forms.Padding(3)
        Me.Step6.Size = New System.Drawing.Size(748, 507)
        Me.Step6.TabIndex = 5
        Me.Step6.Text = "Step 6"
        Me.Step6.UseVisualStyleBackColor = True
        '
        'ReCalc2Label
        '
        Me.ReCalc2Label.AutoSize = True
        Me.ReCalc2Label.BackColor = System.Drawing.Color.Gainsboro
        Me.ReCalc2Label.Location = New System.Drawing.Point(676, 431)
        Me.ReCalc2Label.Name = "ReCalc2Label"
        Me.ReCalc2Label.Size = New System.Drawing.Size(68, 13)
        Me.ReCalc2Label.TabIndex = 31
        Me.ReCalc2Label.Text = "Re-Calculate"
        Me.ReCalc2Label.Visible = False
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.UdInitialUnitLabel)
        Me.GroupBox38.Controls.Add(Me.UdInitialLabel)
        Me.GroupBox38.Controls.Add(Me.Label148)
        Me.GroupBox38.ForeColor = System.Drawing.Color.Black
        Me.GroupBox38.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(743, 74)
        Me.GroupBox38.TabIndex = 28
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Initial estimation of Design Overall Heat Transfer Coefficient (Ud)"
        '
        'UdInitialUnitLabel
        '
        Me.UdInitialUnitLabel.AutoSize = True
        Me.UdInitialUnitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UdInitialUnitLabel.Location = New System.Drawing.Point(404, 37)
        Me.UdInitialUnitLabel.Name = "UdInitialUnitLabel"
        Me.UdInitialUnitLabel.Size = New System.Drawing.Size(11, 13)
        Me.UdInitialUnitLabel.TabIndex = 30
        Me.UdInitialUnitLabel.Text = "-"
        '
        'UdInitialLabel
        '
        Me.UdInitialLabel.AutoSize = True
        Me.UdInitialLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UdInitialLabel.Location = New System.Drawing.Point(241, 37)
        Me.UdInitialLabel.Name = "UdInitialLabel"
        Me.UdInitialLabel.Size = New System.Drawing.Size(14, 13)
        Me.UdInitialLabel.TabIndex = 29
        Me.UdInitialLabel.Text = "0"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(6, 37)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(23, 13)
        Me.Label148.TabIndex = 28
        Me.Label148.Text = "Ud"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.EnterAdjustedClearanceLabel)
        Me.GroupBox9.Controls.Add(Me.ExchangerTypeLabel)
        Me.GroupBox9.Controls.Add(Me.Label154)
        Me.GroupBox9.Controls.Add(Me.AdjustClearanceUnitLabel)
        Me.GroupBox9.Controls.Add(Me.ClearanceUnitLabel)
        Me.GroupBox9.Controls.Add(Me.AdjustClearanceText)
        Me.GroupBox9.Controls.Add(Me.ClearanceText)
        Me.GroupBox9.Controls.Add(Me.DbUnitLabel)
        Me.GroupBox9.Controls.Add(Me.DbCalcLabel)
        Me.GroupBox9.Controls.Add(Me.ClearanceLabel)
        Me.GroupBox9.Controls.Add(Me.DbLabel)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.DsUnitLabel)
        Me.GroupBox9.Controls.Add(Me.DsText)
        Me.GroupBox9.Controls.Add(Me.Label167)
        Me.GroupBox9.Controls.Add(Me.EstimateDsCheck)
        Me.GroupBox9.Controls.Add(Me.Label166)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(3, 86)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(743, 191)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Shell Diameter"
        '
        'EnterAdjustedClearanceLabel
        '
        Me.EnterAdjustedClearanceLabel.AutoSize = True
        Me.EnterAdjustedClearanceLabel.Location = New System.Drawing.Point(6, 132)
        Me.EnterAdjustedClearanceLabel.Name = "EnterAdjustedClearanceLabel"
        Me.EnterAdjustedClearanceLabel.Size = New System.Drawing.Size(182, 13)
        Me.EnterAdjustedClearanceLabel.TabIndex = 25
        Me.EnterAdjustedClearanceLabel.Text = "Enter Adjusted Clearance (if required)"
        Me.EnterAdjustedClearanceLabel.Visible = False
        '
        'ExchangerTypeLabel
        '
        Me.ExchangerTypeLabel.AutoSize = True
        Me.ExchangerTypeLabel.Enabled = False
        Me.ExchangerTypeLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.ExchangerTypeLabel.Location = New System.Drawing.Point(262, 162)
        Me.ExchangerTypeLabel.Name = "ExchangerTypeLabel"
        Me.ExchangerTypeLabel.Size = New System.Drawing.Size(28, 13)
        Me.ExchangerTypeLabel.TabIndex = 22
        Me.ExchangerTypeLabel.Text = "-------"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Enabled = False
        Me.Label154.Location = New System.Drawing.Point(9, 162)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(245, 13)
        Me.Label154.TabIndex = 21
        Me.Label154.Text = "Clearance value can be obtained from literature for"
        '
        'AdjustClearanceUnitLabel
        '
        Me.AdjustClearanceUnitLabel.AutoSize = True
        Me.AdjustClearanceUnitLabel.Location = New System.Drawing.Point(262, 136)
        Me.AdjustClearanceUnitLabel.Name = "AdjustClearanceUnitLabel"
        Me.AdjustClearanceUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.AdjustClearanceUnitLabel.TabIndex = 20
        Me.AdjustClearanceUnitLabel.Text = "mm"
        Me.AdjustClearanceUnitLabel.Visible = False
        '
        'ClearanceUnitLabel
        '
        Me.ClearanceUnitLabel.AutoSize = True
        Me.ClearanceUnitLabel.Enabled = False
        Me.ClearanceUnitLabel.Location = New System.Drawing.Point(262, 101)
        Me.ClearanceUnitLabel.Name = "ClearanceUnitLabel"
        Me.ClearanceUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.ClearanceUnitLabel.TabIndex = 19
        Me.ClearanceUnitLabel.Text = "mm"
        '
        'AdjustClearanceText
        '
        Me.AdjustClearanceText.BackColor = System.Drawing.Color.White
        Me.AdjustClearanceText.Location = New System.Drawing.Point(198, 129)
        Me.AdjustClearanceText.Name = "AdjustClearanceText"
        Me.AdjustClearanceText.ReadOnly = True
        Me.AdjustClearanceText.Size = New System.Drawing.Size(58, 20)
        Me.AdjustClearanceText.TabIndex = 18
        Me.AdjustClearanceText.Tag = "x"
        Me.AdjustClearanceText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AdjustClearanceText.Visible = False
        '
        'ClearanceText
        '
        Me.ClearanceText.BackColor = System.Drawing.Color.White
        Me.ClearanceText.Location = New System.Drawing.Point(198, 98)
        Me.ClearanceText.Name = "ClearanceText"
        Me.ClearanceText.ReadOnly = True
        Me.ClearanceText.Size = New System.Drawing.Size(58, 20)
        Me.ClearanceText.TabIndex = 17
        Me.ClearanceText.Tag = "x"
        Me.ClearanceText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DbUnitLabel
        '
        Me.DbUnitLabel.AutoSize = True
        Me.DbUnitLabel.Enabled = False
        Me.DbUnitLabel.Location = New System.Drawing.Point(262, 70)
        Me.DbUnitLabel.Name = "DbUnitLabel"
        Me.DbUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.DbUnitLabel.TabIndex = 15
        Me.DbUnitLabel.Text = "mm"
        '
        'DbCalcLabel
        '
        Me.DbCalcLabel.AutoSize = True
        Me.DbCalcLabel.Enabled = False
        Me.DbCalcLabel.Location = New System.Drawing.Point(196, 70)
        Me.DbCalcLabel.Name = "DbCalcLabel"
        Me.DbCalcLabel.Size = New System.Drawing.Size(13, 13)
        Me.DbCalcLabel.TabIndex = 14
        Me.DbCalcLabel.Text = "0"
        '
        'ClearanceLabel
        '
        Me.ClearanceLabel.AutoSize = True
        Me.ClearanceLabel.Enabled = False
        Me.ClearanceLabel.Location = New System.Drawing.Point(6, 101)
        Me.ClearanceLabel.Name = "ClearanceLabel"
        Me.ClearanceLabel.Size = New System.Drawing.Size(129, 13)
        Me.ClearanceLabel.TabIndex = 13
        Me.ClearanceLabel.Text = "Bundle to Shell Clearance"
        '
        'DbLabel
        '
        Me.DbLabel.AutoSize = True
        Me.DbLabel.Enabled = False
        Me.DbLabel.Location = New System.Drawing.Point(6, 70)
        Me.DbLabel.Name = "DbLabel"
        Me.DbLabel.Size = New System.Drawing.Size(106, 13)
        Me.DbLabel.TabIndex = 12
        Me.DbLabel.Text = "Bundle diameter (Db)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.DarkRed
        Me.Label69.Location = New System.Drawing.Point(287, 48)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(216, 13)
        Me.Label69.TabIndex = 5
        Me.Label69.Text = "Data can be obtained from literature sources"
        '
        'DsUnitLabel
        '
        Me.DsUnitLabel.AutoSize = True
        Me.DsUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.DsUnitLabel.Location = New System.Drawing.Point(104, 22)
        Me.DsUnitLabel.Name = "DsUnitLabel"
        Me.DsUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.DsUnitLabel.TabIndex = 4
        Me.DsUnitLabel.Text = "mm"
        '
        'DsText
        '
        Me.DsText.BackColor = System.Drawing.Color.White
        Me.DsText.Location = New System.Drawing.Point(35, 19)
        Me.DsText.Name = "DsText"
        Me.DsText.ReadOnly = True
        Me.DsText.Size = New System.Drawing.Size(63, 20)
        Me.DsText.TabIndex = 3
        Me.DsText.Tag = "x"
        Me.DsText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(9, 22)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(20, 13)
        Me.Label167.TabIndex = 2
        Me.Label167.Text = "Ds"
        '
        'EstimateDsCheck
        '
        Me.EstimateDsCheck.AutoCheck = False
        Me.EstimateDsCheck.AutoSize = True
        Me.EstimateDsCheck.ForeColor = System.Drawing.Color.Black
        Me.EstimateDsCheck.Location = New System.Drawing.Point(199, 21)
        Me.EstimateDsCheck.Name = "EstimateDsCheck"
        Me.EstimateDsCheck.Size = New System.Drawing.Size(66, 17)
        Me.EstimateDsCheck.TabIndex = 1
        Me.EstimateDsCheck.Text = "Estimate"
        Me.EstimateDsCheck.UseVisualStyleBackColor = True
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.ForeColor = System.Drawing.Color.DarkRed
        Me.Label166.Location = New System.Drawing.Point(287, 19)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(394, 26)
        Me.Label166.TabIndex = 0
        Me.Label166.Text = "You can check the box to estimate Ds (Pt =1.25*OD, triangular or square pitch) or " &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "enter the value obtained for Ds"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.LDiLabel)
        Me.GroupBox16.Controls.Add(Me.T_PrNumberLabel)
        Me.GroupBox16.Controls.Add(Me.T_ReynoldsNumberLabel)
        Me.GroupBox16.Controls.Add(Me.Label112)
        Me.GroupBox16.Controls.Add(Me.Label110)
        Me.GroupBox16.Controls.Add(Me.Label107)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Black
        Me.GroupBox16.Location = New System.Drawing.Point(3, 283)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(743, 112)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Tube Side Heat Transfer Coefficient"
        '
        'LDiLabel
        '
        Me.LDiLabel.AutoSize = True
        Me.LDiLabel.Location = New System.Drawing.Point(236, 79)
        Me.LDiLabel.Name = "LDiLabel"
        Me.LDiLabel.Size = New System.Drawing.Size(10, 13)
        Me.LDiLabel.TabIndex = 7
        Me.LDiLabel.Text = "-"
        '
        'T_PrNumberLabel
        '
        Me.T_PrNumberLabel.AutoSize = True
        Me.T_PrNumberLabel.Location = New System.Drawing.Point(236, 52)
        Me.T_PrNumberLabel.Name = "T_PrNumberLabel"
        Me.T_PrNumberLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_PrNumberLabel.TabIndex = 6
        Me.T_PrNumberLabel.Text = "-"
        '
        'T_ReynoldsNumberLabel
        '
        Me.T_ReynoldsNumberLabel.AutoSize = True
        Me.T_ReynoldsNumberLabel.Location = New System.Drawing.Point(236, 27)
        Me.T_ReynoldsNumberLabel.Name = "T_ReynoldsNumberLabel"
        Me.T_ReynoldsNumberLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_ReynoldsNumberLabel.TabIndex = 5
        Me.T_ReynoldsNumberLabel.Text = "-"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(18, 79)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(28, 13)
        Me.Label112.TabIndex = 2
        Me.Label112.Text = "L/Di"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(18, 52)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(97, 13)
        Me.Label110.TabIndex = 1
        Me.Label110.Text = "Prandtl number (Pr)"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(18, 27)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(112, 13)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "Reynolds number (Re)"
        '
        'B5Button
        '
        Me.B5Button.Image = CType(resources.GetObject("B5Button.Image"), System.Drawing.Image)
        Me.B5Button.Location = New System.Drawing.Point(314, 474)
        Me.B5Button.Name = "B5Button"
        Me.B5Button.Size = New System.Drawing.Size(49, 23)
        Me.B5Button.TabIndex = 30
        Me.B5Button.UseVisualStyleBackColor = True
        '
        'N6Button
        '
        Me.N6Button.Image = CType(resources.GetObject("N6Button.Image"), System.Drawing.Image)
        Me.N6Button.Location = New System.Drawing.Point(369, 474)
        Me.N6Button.Name = "N6Button"
        Me.N6Button.Size = New System.Drawing.Size(49, 23)
        Me.N6Button.TabIndex = 29
        Me.N6Button.UseVisualStyleBackColor = True
        '
        'Calc4Command
        '
        Me.Calc4Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc4Command.ForeColor = System.Drawing.Color.Black
        Me.Calc4Command.Image = CType(resources.GetObject("Calc4Command.Image"), System.Drawing.Image)
        Me.Calc4Command.Location = New System.Drawing.Point(694, 447)
        Me.Calc4Command.Name = "Calc4Command"
        Me.Calc4Command.Size = New System.Drawing.Size(50, 50)
        Me.Calc4Command.TabIndex = 27
        Me.Calc4Command.Text = "4"
        Me.Calc4Command.UseVisualStyleBackColor = True
        '
        'Step5
        '
        Me.Step5.Controls.Add(Me.B4Button)
        Me.Step5.Controls.Add(Me.N5Button)
        Me.Step5.Controls.Add(Me.GroupBox14)
        Me.Step5.Controls.Add(Me.GroupBox15)
        Me.Step5.Controls.Add(Me.GroupBox13)
        Me.Step5.Location = New System.Drawing.Point(4, 22)
        Me.Step5.Name = "Step5"
        Me.Step5.Padding = New System.Windows.Forms.Padding(3)
        Me.Step5.Size = New System.Drawing.Size(748, 507)
        Me.Step5.TabIndex = 4
        Me.Step5.Text = "Step 5"
        Me.Step5.UseVisualStyleBackColor = True
        '
        'B4Button
        '
        Me.B4Button.Image = CType(resources.GetObject("B4Button.Image"), System.Drawing.Image)
        Me.B4Button.Location = New System.Drawing.Point(317, 478)
        Me.B4Button.Name = "B4Button"
        Me.B4Button.Size = New System.Drawing.Size(49, 23)
        Me.B4Button.TabIndex = 5
        Me.B4Button.UseVisualStyleBackColor = True
        '
        'N5Button
        '
        Me.N5Button.Image = CType(resources.GetObject("N5Button.Image"), System.Drawing.Image)
        Me.N5Button.Location = New System.Drawing.Point(372, 478)
        Me.N5Button.Name = "N5Button"
        Me.N5Button.Size = New System.Drawing.Size(49, 23)
        Me.N5Button.TabIndex = 3
        Me.N5Button.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.T_FlowRateUnitLabel)
        Me.GroupBox14.Controls.Add(Me.S_FlowRateUnitLabel)
        Me.GroupBox14.Controls.Add(Me.T_CalcFlowRateabel)
        Me.GroupBox14.Controls.Add(Me.T_CalculatedFlowRateLabel)
        Me.GroupBox14.Controls.Add(Me.S_CalcFlowRateabel)
        Me.GroupBox14.Controls.Add(Me.S_CalculatedFlowRateLabel)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 83)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(740, 122)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Visible = False
        '
        'T_FlowRateUnitLabel
        '
        Me.T_FlowRateUnitLabel.AutoSize = True
        Me.T_FlowRateUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_FlowRateUnitLabel.Location = New System.Drawing.Point(428, 86)
        Me.T_FlowRateUnitLabel.Name = "T_FlowRateUnitLabel"
        Me.T_FlowRateUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_FlowRateUnitLabel.TabIndex = 28
        Me.T_FlowRateUnitLabel.Text = "-"
        '
        'S_FlowRateUnitLabel
        '
        Me.S_FlowRateUnitLabel.AutoSize = True
        Me.S_FlowRateUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_FlowRateUnitLabel.Location = New System.Drawing.Point(428, 29)
        Me.S_FlowRateUnitLabel.Name = "S_FlowRateUnitLabel"
        Me.S_FlowRateUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_FlowRateUnitLabel.TabIndex = 27
        Me.S_FlowRateUnitLabel.Text = "-"
        '
        'T_CalcFlowRateabel
        '
        Me.T_CalcFlowRateabel.AutoSize = True
        Me.T_CalcFlowRateabel.ForeColor = System.Drawing.Color.Black
        Me.T_CalcFlowRateabel.Location = New System.Drawing.Point(208, 86)
        Me.T_CalcFlowRateabel.Name = "T_CalcFlowRateabel"
        Me.T_CalcFlowRateabel.Size = New System.Drawing.Size(10, 13)
        Me.T_CalcFlowRateabel.TabIndex = 3
        Me.T_CalcFlowRateabel.Text = "-"
        '
        'T_CalculatedFlowRateLabel
        '
        Me.T_CalculatedFlowRateLabel.AutoSize = True
        Me.T_CalculatedFlowRateLabel.ForeColor = System.Drawing.Color.Black
        Me.T_CalculatedFlowRateLabel.Location = New System.Drawing.Point(6, 86)
        Me.T_CalculatedFlowRateLabel.Name = "T_CalculatedFlowRateLabel"
        Me.T_CalculatedFlowRateLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_CalculatedFlowRateLabel.TabIndex = 2
        Me.T_CalculatedFlowRateLabel.Text = "-"
        '
        'S_CalcFlowRateabel
        '
        Me.S_CalcFlowRateabel.AutoSize = True
        Me.S_CalcFlowRateabel.ForeColor = System.Drawing.Color.Black
        Me.S_CalcFlowRateabel.Location = New System.Drawing.Point(208, 29)
        Me.S_CalcFlowRateabel.Name = "S_CalcFlowRateabel"
        Me.S_CalcFlowRateabel.Size = New System.Drawing.Size(10, 13)
        Me.S_CalcFlowRateabel.TabIndex = 1
        Me.S_CalcFlowRateabel.Text = "-"
        '
        'S_CalculatedFlowRateLabel
        '
        Me.S_CalculatedFlowRateLabel.AutoSize = True
        Me.S_CalculatedFlowRateLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CalculatedFlowRateLabel.Location = New System.Drawing.Point(6, 29)
        Me.S_CalculatedFlowRateLabel.Name = "S_CalculatedFlowRateLabel"
        Me.S_CalculatedFlowRateLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_CalculatedFlowRateLabel.TabIndex = 0
        Me.S_CalculatedFlowRateLabel.Text = "-"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TubeCountsLabel)
        Me.GroupBox15.Controls.Add(Me.T_VelWarningLabel)
        Me.GroupBox15.Controls.Add(Me.ReCalculateLabel)
        Me.GroupBox15.Controls.Add(Me.Calc3Command)
        Me.GroupBox15.Controls.Add(Me.TubesLabel)
        Me.GroupBox15.Controls.Add(Me.NumberofTubesTextbox)
        Me.GroupBox15.Controls.Add(Me.AdjustNumberofTubeCheckbox)
        Me.GroupBox15.Controls.Add(Me.TubeSideVelocityUnitLabel)
        Me.GroupBox15.Controls.Add(Me.TubeSideVolFlowUnitLabel)
        Me.GroupBox15.Controls.Add(Me.AreaperPassUnitLabel)
        Me.GroupBox15.Controls.Add(Me.TubeCrossSectAreaUnitLabel)
        Me.GroupBox15.Controls.Add(Me.AreaofOneTubeUnitLabel)
        Me.GroupBox15.Controls.Add(Me.TubeSideVelocityLabel)
        Me.GroupBox15.Controls.Add(Me.TubeSideVolFlowLabel)
        Me.GroupBox15.Controls.Add(Me.AreaperPassLabel)
        Me.GroupBox15.Controls.Add(Me.TubeCrossSectAreaLabel)
        Me.GroupBox15.Controls.Add(Me.NumberofTubeperPassLabel)
        Me.GroupBox15.Controls.Add(Me.NumberofTubesLabel)
        Me.GroupBox15.Controls.Add(Me.AreaofOneTubeLabel)
        Me.GroupBox15.Controls.Add(Me.Label100)
        Me.GroupBox15.Controls.Add(Me.Label99)
        Me.GroupBox15.Controls.Add(Me.Label98)
        Me.GroupBox15.Controls.Add(Me.Label97)
        Me.GroupBox15.Controls.Add(Me.Label96)
        Me.GroupBox15.Controls.Add(Me.Label92)
        Me.GroupBox15.Controls.Add(Me.Label91)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 211)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(740, 254)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Number of Tubes"
        '
        'TubeCountsLabel
        '
        Me.TubeCountsLabel.BackColor = System.Drawing.Color.MidnightBlue
        Me.TubeCountsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeCountsLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TubeCountsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TubeCountsLabel.ForeColor = System.Drawing.Color.White
        Me.TubeCountsLabel.Location = New System.Drawing.Point(680, 16)
        Me.TubeCountsLabel.Name = "TubeCountsLabel"
        Me.TubeCountsLabel.Size = New System.Drawing.Size(54, 40)
        Me.TubeCountsLabel.TabIndex = 48
        Me.TubeCountsLabel.Text = "Tube Counts"
        Me.TubeCountsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_VelWarningLabel
        '
        Me.T_VelWarningLabel.AutoSize = True
        Me.T_VelWarningLabel.ForeColor = System.Drawing.Color.Black
        Me.T_VelWarningLabel.Location = New System.Drawing.Point(243, 228)
        Me.T_VelWarningLabel.Name = "T_VelWarningLabel"
        Me.T_VelWarningLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_VelWarningLabel.TabIndex = 28
        Me.T_VelWarningLabel.Text = "-"
        '
        'ReCalculateLabel
        '
        Me.ReCalculateLabel.AutoSize = True
    End Sub

End Class
