Partial Class rate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Property"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(196, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Value"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.BackColor = System.Drawing.Color.Black
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.White
        Me.Label312.Location = New System.Drawing.Point(275, 24)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(28, 13)
        Me.Label312.TabIndex = 2
        Me.Label312.Text = "Unit"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(0, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(365, 28)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(8, 57)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(136, 13)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "Specific Heat Capacity"
        '
        'HSpecifHCapacityTextbox
        '
        Me.HSpecifHCapacityTextbox.BackColor = System.Drawing.Color.White
        Me.HSpecifHCapacityTextbox.Location = New System.Drawing.Point(185, 54)
        Me.HSpecifHCapacityTextbox.Name = "HSpecifHCapacityTextbox"
        Me.HSpecifHCapacityTextbox.ReadOnly = True
        Me.HSpecifHCapacityTextbox.Size = New System.Drawing.Size(70, 20)
        Me.HSpecifHCapacityTextbox.TabIndex = 5
        Me.HSpecifHCapacityTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HSpecifHCapacityUnitLabel
        '
        Me.HSpecifHCapacityUnitLabel.AutoSize = True
        Me.HSpecifHCapacityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HSpecifHCapacityUnitLabel.Location = New System.Drawing.Point(276, 57)
        Me.HSpecifHCapacityUnitLabel.Name = "HSpecifHCapacityUnitLabel"
        Me.HSpecifHCapacityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HSpecifHCapacityUnitLabel.TabIndex = 6
        Me.HSpecifHCapacityUnitLabel.Text = "-"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(8, 85)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(124, 13)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Thermal Conductivity"
        '
        'HThermalConductivityTextbox
        '
        Me.HThermalConductivityTextbox.BackColor = System.Drawing.Color.White
        Me.HThermalConductivityTextbox.Location = New System.Drawing.Point(185, 82)
        Me.HThermalConductivityTextbox.Name = "HThermalConductivityTextbox"
        Me.HThermalConductivityTextbox.ReadOnly = True
        Me.HThermalConductivityTextbox.Size = New System.Drawing.Size(70, 20)
        Me.HThermalConductivityTextbox.TabIndex = 8
        Me.HThermalConductivityTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HThermalConductivityUnitLabel
        '
        Me.HThermalConductivityUnitLabel.AutoSize = True
        Me.HThermalConductivityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HThermalConductivityUnitLabel.Location = New System.Drawing.Point(276, 85)
        Me.HThermalConductivityUnitLabel.Name = "HThermalConductivityUnitLabel"
        Me.HThermalConductivityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HThermalConductivityUnitLabel.TabIndex = 9
        Me.HThermalConductivityUnitLabel.Text = "-"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(8, 113)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(58, 13)
        Me.Label131.TabIndex = 10
        Me.Label131.Text = "Viscosity"
        '
        'HViscocityTextbox
        '
        Me.HViscocityTextbox.BackColor = System.Drawing.Color.White
        Me.HViscocityTextbox.Location = New System.Drawing.Point(185, 110)
        Me.HViscocityTextbox.Name = "HViscocityTextbox"
        Me.HViscocityTextbox.ReadOnly = True
        Me.HViscocityTextbox.Size = New System.Drawing.Size(70, 20)
        Me.HViscocityTextbox.TabIndex = 11
        Me.HViscocityTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HViscocityUnitLabel
        '
        Me.HViscocityUnitLabel.AutoSize = True
        Me.HViscocityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HViscocityUnitLabel.Location = New System.Drawing.Point(276, 127)
        Me.HViscocityUnitLabel.Name = "HViscocityUnitLabel"
        Me.HViscocityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HViscocityUnitLabel.TabIndex = 12
        Me.HViscocityUnitLabel.Text = "-"
        '
        'HViscositywallLabel
        '
        Me.HViscositywallLabel.AutoSize = True
        Me.HViscositywallLabel.ForeColor = System.Drawing.Color.Black
        Me.HViscositywallLabel.Location = New System.Drawing.Point(8, 141)
        Me.HViscositywallLabel.Name = "HViscositywallLabel"
        Me.HViscositywallLabel.Size = New System.Drawing.Size(106, 13)
        Me.HViscositywallLabel.TabIndex = 13
        Me.HViscositywallLabel.Text = "Viscosity at wall"
        '
        'HignoreVWCheckBox
        '
        Me.HignoreVWCheckBox.AutoCheck = False
        Me.HignoreVWCheckBox.AutoSize = True
        Me.HignoreVWCheckBox.ForeColor = System.Drawing.Color.Black
        Me.HignoreVWCheckBox.Location = New System.Drawing.Point(120, 139)
        Me.HignoreVWCheckBox.Name = "HignoreVWCheckBox"
        Me.HignoreVWCheckBox.Size = New System.Drawing.Size(60, 17)
        Me.HignoreVWCheckBox.TabIndex = 14
        Me.HignoreVWCheckBox.Text = "Ignore"
        Me.HignoreVWCheckBox.UseVisualStyleBackColor = True
        '
        'HViscWallTextBox
        '
        Me.HViscWallTextBox.BackColor = System.Drawing.Color.White
        Me.HViscWallTextBox.Location = New System.Drawing.Point(185, 138)
        Me.HViscWallTextBox.Name = "HViscWallTextBox"
        Me.HViscWallTextBox.ReadOnly = True
        Me.HViscWallTextBox.Size = New System.Drawing.Size(70, 20)
        Me.HViscWallTextBox.TabIndex = 15
        Me.HViscWallTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(8, 169)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(46, 13)
        Me.Label121.TabIndex = 16
        Me.Label121.Text = "Density"
        '
        'HDensityTextbox
        '
        Me.HDensityTextbox.BackColor = System.Drawing.Color.White
        Me.HDensityTextbox.Location = New System.Drawing.Point(185, 166)
        Me.HDensityTextbox.Name = "HDensityTextbox"
        Me.HDensityTextbox.ReadOnly = True
        Me.HDensityTextbox.Size = New System.Drawing.Size(70, 20)
        Me.HDensityTextbox.TabIndex = 17
        Me.HDensityTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HDensityUnitLabel
        '
        Me.HDensityUnitLabel.AutoSize = True
        Me.HDensityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HDensityUnitLabel.Location = New System.Drawing.Point(276, 169)
        Me.HDensityUnitLabel.Name = "HDensityUnitLabel"
        Me.HDensityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HDensityUnitLabel.TabIndex = 18
        Me.HDensityUnitLabel.Text = "-"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(8, 197)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Prandtl Number"
        '
        'HPrandtlNumbTextbox
        '
        Me.HPrandtlNumbTextbox.BackColor = System.Drawing.Color.White
        Me.HPrandtlNumbTextbox.Location = New System.Drawing.Point(185, 194)
        Me.HPrandtlNumbTextbox.Name = "HPrandtlNumbTextbox"
        Me.HPrandtlNumbTextbox.ReadOnly = True
        Me.HPrandtlNumbTextbox.Size = New System.Drawing.Size(70, 20)
        Me.HPrandtlNumbTextbox.TabIndex = 20
        Me.HPrandtlNumbTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HChecktoCalculateCheckbox
        '
        Me.HChecktoCalculateCheckbox.AutoCheck = False
        Me.HChecktoCalculateCheckbox.AutoSize = True
        Me.HChecktoCalculateCheckbox.ForeColor = System.Drawing.Color.Black
        Me.HChecktoCalculateCheckbox.Location = New System.Drawing.Point(120, 195)
        Me.HChecktoCalculateCheckbox.Name = "HChecktoCalculateCheckbox"
        Me.HChecktoCalculateCheckbox.Size = New System.Drawing.Size(48, 17)
        Me.HChecktoCalculateCheckbox.TabIndex = 21
        Me.HChecktoCalculateCheckbox.Text = "Calc"
        Me.HChecktoCalculateCheckbox.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(8, 225)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Fouling Factor"
        '
        'HFoulingFactorTextbox
        '
        Me.HFoulingFactorTextbox.BackColor = System.Drawing.Color.White
        Me.HFoulingFactorTextbox.Location = New System.Drawing.Point(185, 222)
        Me.HFoulingFactorTextbox.Name = "HFoulingFactorTextbox"
        Me.HFoulingFactorTextbox.ReadOnly = True
        Me.HFoulingFactorTextbox.Size = New System.Drawing.Size(70, 20)
        Me.HFoulingFactorTextbox.TabIndex = 23
        Me.HFoulingFactorTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H_FoulingOpenLabel
        '
        Me.H_FoulingOpenLabel.AutoSize = True
        Me.H_FoulingOpenLabel.BackColor = System.Drawing.Color.Black
        Me.H_FoulingOpenLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.H_FoulingOpenLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H_FoulingOpenLabel.ForeColor = System.Drawing.Color.White
        Me.H_FoulingOpenLabel.Location = New System.Drawing.Point(259, 225)
        Me.H_FoulingOpenLabel.Name = "H_FoulingOpenLabel"
        Me.H_FoulingOpenLabel.Size = New System.Drawing.Size(14, 13)
        Me.H_FoulingOpenLabel.TabIndex = 24
        Me.H_FoulingOpenLabel.Text = "F"
        Me.ToolTip1.SetToolTip(Me.H_FoulingOpenLabel, "Click here!")
        '
        'HFoulingFactorUnitLabel
        '
        Me.HFoulingFactorUnitLabel.AutoSize = True
        Me.HFoulingFactorUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HFoulingFactorUnitLabel.Location = New System.Drawing.Point(276, 225)
        Me.HFoulingFactorUnitLabel.Name = "HFoulingFactorUnitLabel"
        Me.HFoulingFactorUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HFoulingFactorUnitLabel.TabIndex = 25
        Me.HFoulingFactorUnitLabel.Text = "-"
        '
        'H_AddtoUserDBButton
        '
        Me.H_AddtoUserDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H_AddtoUserDBButton.ForeColor = System.Drawing.Color.Green
        Me.H_AddtoUserDBButton.Image = My.Resources.Resources.page_white_database
        Me.H_AddtoUserDBButton.Location = New System.Drawing.Point(8, 248)
        Me.H_AddtoUserDBButton.Name = "H_AddtoUserDBButton"
        Me.H_AddtoUserDBButton.Size = New System.Drawing.Size(37, 45)
        Me.H_AddtoUserDBButton.TabIndex = 26
        Me.H_AddtoUserDBButton.Text = "+"
        Me.H_AddtoUserDBButton.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.H_AddtoUserDBButton, "Add to user database")
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label62)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.TextBox8)
        Me.GroupBox12.Controls.Add(Me.Label28)
        Me.GroupBox12.Controls.Add(Me.CSpecifHCapacityTextbox)
        Me.GroupBox12.Controls.Add(Me.CSpecifHCapacityUnitLabel)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.CThermalConductivityTextbox)
        Me.GroupBox12.Controls.Add(Me.CThermalConductivityUnitLabel)
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.CViscocityTextbox)
        Me.GroupBox12.Controls.Add(Me.CViscocityUnitLabel)
        Me.GroupBox12.Controls.Add(Me.CViscWallLabel)
        Me.GroupBox12.Controls.Add(Me.CIgnoreVWCheckBox)
        Me.GroupBox12.Controls.Add(Me.CViscWallTextBox)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.CDensityTextbox)
        Me.GroupBox12.Controls.Add(Me.CDensityUnitLabel)
        Me.GroupBox12.Controls.Add(Me.Label261)
        Me.GroupBox12.Controls.Add(Me.CPrandtlNumbTextbox)
        Me.GroupBox12.Controls.Add(Me.CChecktoCalculateCheckbox)
        Me.GroupBox12.Controls.Add(Me.Label271)
        Me.GroupBox12.Controls.Add(Me.CFoulingFactorTextbox)
        Me.GroupBox12.Controls.Add(Me.C_FoulingOpenLabel)
        Me.GroupBox12.Controls.Add(Me.CFoulingFactorUnitLabel)
        Me.GroupBox12.Controls.Add(Me.C_AddtoUserDBButton)
        Me.GroupBox12.Location = New System.Drawing.Point(377, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(365, 300)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Cold Fluid Physical Properties"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Black
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(8, 24)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(52, 13)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "Property"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Black
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(196, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Value"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Black
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(275, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Unit"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Black
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(0, 16)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(365, 28)
        Me.TextBox8.TabIndex = 3
        Me.TextBox8.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(8, 57)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(136, 13)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Specific Heat Capacity"
        '
        'CSpecifHCapacityTextbox
        '
        Me.CSpecifHCapacityTextbox.BackColor = System.Drawing.Color.White
        Me.CSpecifHCapacityTextbox.Location = New System.Drawing.Point(185, 54)
        Me.CSpecifHCapacityTextbox.Name = "CSpecifHCapacityTextbox"
        Me.CSpecifHCapacityTextbox.ReadOnly = True
        Me.CSpecifHCapacityTextbox.Size = New System.Drawing.Size(70, 20)
        Me.CSpecifHCapacityTextbox.TabIndex = 5
        Me.CSpecifHCapacityTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CSpecifHCapacityUnitLabel
        '
        Me.CSpecifHCapacityUnitLabel.AutoSize = True
        Me.CSpecifHCapacityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.CSpecifHCapacityUnitLabel.Location = New System.Drawing.Point(276, 57)
        Me.CSpecifHCapacityUnitLabel.Name = "CSpecifHCapacityUnitLabel"
        Me.CSpecifHCapacityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.CSpecifHCapacityUnitLabel.TabIndex = 6
        Me.CSpecifHCapacityUnitLabel.Text = "-"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(8, 85)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(124, 13)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "Thermal Conductivity"
        '
        'CThermalConductivityTextbox
        '
        Me.CThermalConductivityTextbox.BackColor = System.Drawing.Color.White
        Me.CThermalConductivityTextbox.Location = New System.Drawing.Point(185, 82)
        Me.CThermalConductivityTextbox.Name = "CThermalConductivityTextbox"
        Me.CThermalConductivityTextbox.ReadOnly = True
        Me.CThermalConductivityTextbox.Size = New System.Drawing.Size(70, 20)
        Me.CThermalConductivityTextbox.TabIndex = 8
        Me.CThermalConductivityTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CThermalConductivityUnitLabel
        '
        Me.CThermalConductivityUnitLabel.AutoSize = True
        Me.CThermalConductivityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.CThermalConductivityUnitLabel.Location = New System.Drawing.Point(276, 85)
        Me.CThermalConductivityUnitLabel.Name = "CThermalConductivityUnitLabel"
        Me.CThermalConductivityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.CThermalConductivityUnitLabel.TabIndex = 9
        Me.CThermalConductivityUnitLabel.Text = "-"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(8, 113)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Viscosity"
        '
        'CViscocityTextbox
        '
        Me.CViscocityTextbox.BackColor = System.Drawing.Color.White
        Me.CViscocityTextbox.Location = New System.Drawing.Point(185, 110)
        Me.CViscocityTextbox.Name = "CViscocityTextbox"
        Me.CViscocityTextbox.ReadOnly = True
        Me.CViscocityTextbox.Size = New System.Drawing.Size(70, 20)
        Me.CViscocityTextbox.TabIndex = 11
        Me.CViscocityTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CViscocityUnitLabel
        '
        Me.CViscocityUnitLabel.AutoSize = True
        Me.CViscocityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.CViscocityUnitLabel.Location = New System.Drawing.Point(276, 127)
        Me.CViscocityUnitLabel.Name = "CViscocityUnitLabel"
        Me.CViscocityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.CViscocityUnitLabel.TabIndex = 12
        Me.CViscocityUnitLabel.Text = "-"
        '
        'CViscWallLabel
        '
        Me.CViscWallLabel.AutoSize = True
        Me.CViscWallLabel.ForeColor = System.Drawing.Color.Black
        Me.CViscWallLabel.Location = New System.Drawing.Point(8, 141)
        Me.CViscWallLabel.Name = "CViscWallLabel"
        Me.CViscWallLabel.Size = New System.Drawing.Size(106, 13)
        Me.CViscWallLabel.TabIndex = 13
        Me.CViscWallLabel.Text = "Viscosity at wall"
        '
        'CIgnoreVWCheckBox
        '
        Me.CIgnoreVWCheckBox.AutoCheck = False
        Me.CIgnoreVWCheckBox.AutoSize = True
        Me.CIgnoreVWCheckBox.ForeColor = System.Drawing.Color.Black
        Me.CIgnoreVWCheckBox.Location = New System.Drawing.Point(120, 139)
        Me.CIgnoreVWCheckBox.Name = "CIgnoreVWCheckBox"
        Me.CIgnoreVWCheckBox.Size = New System.Drawing.Size(60, 17)
        Me.CIgnoreVWCheckBox.TabIndex = 14
        Me.CIgnoreVWCheckBox.Text = "Ignore"
        Me.CIgnoreVWCheckBox.UseVisualStyleBackColor = True
        '
        'CViscWallTextBox
        '
        Me.CViscWallTextBox.BackColor = System.Drawing.Color.White
        Me.CViscWallTextBox.Location = New System.Drawing.Point(185, 138)
        Me.CViscWallTextBox.Name = "CViscWallTextBox"
        Me.CViscWallTextBox.ReadOnly = True
        Me.CViscWallTextBox.Size = New System.Drawing.Size(70, 20)
        Me.CViscWallTextBox.TabIndex = 15
        Me.CViscWallTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(8, 169)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 13)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "Density"
        '
        'CDensityTextbox
        '
        Me.CDensityTextbox.BackColor = System.Drawing.Color.White
        Me.CDensityTextbox.Location = New System.Drawing.Point(185, 166)
        Me.CDensityTextbox.Name = "CDensityTextbox"
        Me.CDensityTextbox.ReadOnly = True
        Me.CDensityTextbox.Size = New System.Drawing.Size(70, 20)
        Me.CDensityTextbox.TabIndex = 17
        Me.CDensityTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CDensityUnitLabel
        '
        Me.CDensityUnitLabel.AutoSize = True
        Me.CDensityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.CDensityUnitLabel.Location = New System.Drawing.Point(276, 169)
        Me.CDensityUnitLabel.Name = "CDensityUnitLabel"
        Me.CDensityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.CDensityUnitLabel.TabIndex = 18
        Me.CDensityUnitLabel.Text = "-"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.Location = New System.Drawing.Point(8, 197)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(88, 13)
        Me.Label261.TabIndex = 19
        Me.Label261.Text = "Prandtl Number"
        '
        'CPrandtlNumbTextbox
        '
        Me.CPrandtlNumbTextbox.BackColor = System.Drawing.Color.White
        Me.CPrandtlNumbTextbox.Location = New System.Drawing.Point(185, 194)
        Me.CPrandtlNumbTextbox.Name = "CPrandtlNumbTextbox"
        Me.CPrandtlNumbTextbox.ReadOnly = True
        Me.CPrandtlNumbTextbox.Size = New System.Drawing.Size(70, 20)
        Me.CPrandtlNumbTextbox.TabIndex = 20
        Me.CPrandtlNumbTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CChecktoCalculateCheckbox
        '
        Me.CChecktoCalculateCheckbox.AutoCheck = False
        Me.CChecktoCalculateCheckbox.AutoSize = True
        Me.CChecktoCalculateCheckbox.ForeColor = System.Drawing.Color.Black
        Me.CChecktoCalculateCheckbox.Location = New System.Drawing.Point(120, 195)
        Me.CChecktoCalculateCheckbox.Name = "CChecktoCalculateCheckbox"
        Me.CChecktoCalculateCheckbox.Size = New System.Drawing.Size(48, 17)
        Me.CChecktoCalculateCheckbox.TabIndex = 21
        Me.CChecktoCalculateCheckbox.Text = "Calc"
        Me.CChecktoCalculateCheckbox.UseVisualStyleBackColor = True
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.ForeColor = System.Drawing.Color.Black
        Me.Label271.Location = New System.Drawing.Point(8, 225)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(88, 13)
        Me.Label271.TabIndex = 22
        Me.Label271.Text = "Fouling Factor"
        '
        'CFoulingFactorTextbox
        '
        Me.CFoulingFactorTextbox.BackColor = System.Drawing.Color.White
        Me.CFoulingFactorTextbox.Location = New System.Drawing.Point(185, 222)
        Me.CFoulingFactorTextbox.Name = "CFoulingFactorTextbox"
        Me.CFoulingFactorTextbox.ReadOnly = True
        Me.CFoulingFactorTextbox.Size = New System.Drawing.Size(70, 20)
        Me.CFoulingFactorTextbox.TabIndex = 23
        Me.CFoulingFactorTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_FoulingOpenLabel
        '
        Me.C_FoulingOpenLabel.AutoSize = True
        Me.C_FoulingOpenLabel.BackColor = System.Drawing.Color.Black
        Me.C_FoulingOpenLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C_FoulingOpenLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_FoulingOpenLabel.ForeColor = System.Drawing.Color.White
        Me.C_FoulingOpenLabel.Location = New System.Drawing.Point(259, 225)
        Me.C_FoulingOpenLabel.Name = "C_FoulingOpenLabel"
        Me.C_FoulingOpenLabel.Size = New System.Drawing.Size(14, 13)
        Me.C_FoulingOpenLabel.TabIndex = 24
        Me.C_FoulingOpenLabel.Text = "F"
        Me.ToolTip1.SetToolTip(Me.C_FoulingOpenLabel, "Click here!")
        '
        'CFoulingFactorUnitLabel
        '
        Me.CFoulingFactorUnitLabel.AutoSize = True
        Me.CFoulingFactorUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.CFoulingFactorUnitLabel.Location = New System.Drawing.Point(276, 225)
        Me.CFoulingFactorUnitLabel.Name = "CFoulingFactorUnitLabel"
        Me.CFoulingFactorUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.CFoulingFactorUnitLabel.TabIndex = 25
        Me.CFoulingFactorUnitLabel.Text = "-"
        '
        'C_AddtoUserDBButton
        '
        Me.C_AddtoUserDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_AddtoUserDBButton.ForeColor = System.Drawing.Color.Green
        Me.C_AddtoUserDBButton.Image = My.Resources.Resources.page_white_database
        Me.C_AddtoUserDBButton.Location = New System.Drawing.Point(8, 248)
        Me.C_AddtoUserDBButton.Name = "C_AddtoUserDBButton"
        Me.C_AddtoUserDBButton.Size = New System.Drawing.Size(37, 45)
        Me.C_AddtoUserDBButton.TabIndex = 26
        Me.C_AddtoUserDBButton.Text = "+"
        Me.C_AddtoUserDBButton.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.C_AddtoUserDBButton, "Add to user database")
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CounterCurrentRadiobutton)
        Me.GroupBox13.Controls.Add(Me.CocurrentRadiobutton)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 314)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(240, 80)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Flow Direction"
        '
        'CounterCurrentRadiobutton
        '
        Me.CounterCurrentRadiobutton.AutoSize = True
        Me.CounterCurrentRadiobutton.ForeColor = System.Drawing.Color.Black
        Me.CounterCurrentRadiobutton.Location = New System.Drawing.Point(10, 24)
        Me.CounterCurrentRadiobutton.Name = "CounterCurrentRadiobutton"
        Me.CounterCurrentRadiobutton.Size = New System.Drawing.Size(144, 17)
        Me.CounterCurrentRadiobutton.TabIndex = 0
        Me.CounterCurrentRadiobutton.TabStop = True
        Me.CounterCurrentRadiobutton.Text = "Counter Current Flow"
        Me.CounterCurrentRadiobutton.UseVisualStyleBackColor = True
        '
        'CocurrentRadiobutton
        '
        Me.CocurrentRadiobutton.AutoSize = True
        Me.CocurrentRadiobutton.ForeColor = System.Drawing.Color.Black
        Me.CocurrentRadiobutton.Location = New System.Drawing.Point(10, 50)
        Me.CocurrentRadiobutton.Name = "CocurrentRadiobutton"
        Me.CocurrentRadiobutton.Size = New System.Drawing.Size(114, 17)
        Me.CocurrentRadiobutton.TabIndex = 1
        Me.CocurrentRadiobutton.TabStop = True
        Me.CocurrentRadiobutton.Text = "Co-Current Flow"
        Me.CocurrentRadiobutton.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.HeatTransferAreaTextbox)
        Me.GroupBox14.Controls.Add(Me.HeatTransferAreaUnitLabel)
        Me.GroupBox14.Controls.Add(Me.HTAChecktoCalculateCheckbox)
        Me.GroupBox14.Location = New System.Drawing.Point(252, 314)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(240, 80)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Heat Transfer Area"
        '
        'HeatTransferAreaTextbox
        '
        Me.HeatTransferAreaTextbox.BackColor = System.Drawing.Color.White
        Me.HeatTransferAreaTextbox.Location = New System.Drawing.Point(10, 24)
        Me.HeatTransferAreaTextbox.Name = "HeatTransferAreaTextbox"
        Me.HeatTransferAreaTextbox.ReadOnly = True
        Me.HeatTransferAreaTextbox.Size = New System.Drawing.Size(90, 20)
        Me.HeatTransferAreaTextbox.TabIndex = 0
        Me.HeatTransferAreaTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HeatTransferAreaUnitLabel
        '
        Me.HeatTransferAreaUnitLabel.AutoSize = True
        Me.HeatTransferAreaUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HeatTransferAreaUnitLabel.Location = New System.Drawing.Point(106, 27)
        Me.HeatTransferAreaUnitLabel.Name = "HeatTransferAreaUnitLabel"
        Me.HeatTransferAreaUnitLabel.Size = New System.Drawing.Size(16, 13)
        Me.HeatTransferAreaUnitLabel.TabIndex = 1
        Me.HeatTransferAreaUnitLabel.Text = "m2"
        '
        'HTAChecktoCalculateCheckbox
        '
        Me.HTAChecktoCalculateCheckbox.AutoCheck = False
        Me.HTAChecktoCalculateCheckbox.AutoSize = True
        Me.HTAChecktoCalculateCheckbox.ForeColor = System.Drawing.Color.Black
        Me.HTAChecktoCalculateCheckbox.Location = New System.Drawing.Point(10, 52)
        Me.HTAChecktoCalculateCheckbox.Name = "HTAChecktoCalculateCheckbox"
        Me.HTAChecktoCalculateCheckbox.Size = New System.Drawing.Size(78, 17)
        Me.HTAChecktoCalculateCheckbox.TabIndex = 2
        Me.HTAChecktoCalculateCheckbox.Text = "Calculate"
        Me.HTAChecktoCalculateCheckbox.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.DutyTextbox)
        Me.GroupBox15.Controls.Add(Me.DutyUnitLabel)
        Me.GroupBox15.Controls.Add(Me.DutyChecktoCalculateCheckbox)
        Me.GroupBox15.Location = New System.Drawing.Point(498, 314)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(244, 80)
        Me.GroupBox15.TabIndex = 4
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Duty (Q)"
        '
        'DutyTextbox
        '
        Me.DutyTextbox.BackColor = System.Drawing.Color.White
        Me.DutyTextbox.Location = New System.Drawing.Point(10, 24)
        Me.DutyTextbox.Name = "DutyTextbox"
        Me.DutyTextbox.ReadOnly = True
        Me.DutyTextbox.Size = New System.Drawing.Size(90, 20)
        Me.DutyTextbox.TabIndex = 0
        Me.DutyTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DutyUnitLabel
        '
        Me.DutyUnitLabel.AutoSize = True
        Me.DutyUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.DutyUnitLabel.Location = New System.Drawing.Point(106, 27)
        Me.DutyUnitLabel.Name = "DutyUnitLabel"
        Me.DutyUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.DutyUnitLabel.TabIndex = 1
        Me.DutyUnitLabel.Text = "-"
        '
        'DutyChecktoCalculateCheckbox
        '
        Me.DutyChecktoCalculateCheckbox.AutoCheck = False
        Me.DutyChecktoCalculateCheckbox.AutoSize = True
        Me.DutyChecktoCalculateCheckbox.ForeColor = System.Drawing.Color.Black
        Me.DutyChecktoCalculateCheckbox.Location = New System.Drawing.Point(10, 52)
        Me.DutyChecktoCalculateCheckbox.Name = "DutyChecktoCalculateCheckbox"
        Me.DutyChecktoCalculateCheckbox.Size = New System.Drawing.Size(78, 17)
        Me.DutyChecktoCalculateCheckbox.TabIndex = 2
        Me.DutyChecktoCalculateCheckbox.Text = "Calculate"
        Me.DutyChecktoCalculateCheckbox.UseVisualStyleBackColor = True
        '
        'B1Button
        '
        Me.B1Button.Image = My.Resources.Resources.arrow_left
        Me.B1Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B1Button.Location = New System.Drawing.Point(339, 478)
        Me.B1Button.Name = "B1Button"
        Me.B1Button.Size = New System.Drawing.Size(64, 23)
        Me.B1Button.TabIndex = 5
        Me.B1Button.Text = "Back"
        Me.B1Button.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B1Button.UseVisualStyleBackColor = True
        '
        'N2Button
        '
        Me.N2Button.Image = My.Resources.Resources.arrow_right
        Me.N2Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.N2Button.Location = New System.Drawing.Point(409, 478)
        Me.N2Button.Name = "N2Button"
        Me.N2Button.Size = New System.Drawing.Size(64, 23)
        Me.N2Button.TabIndex = 6
        Me.N2Button.Text = "Next"
        Me.N2Button.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.N2Button.UseVisualStyleBackColor = True
        '
        'TP3
        '
        Me.TP3.Controls.Add(Me.GroupBox18)
        Me.TP3.Controls.Add(Me.GroupBox17)
        Me.TP3.Controls.Add(Me.GroupBox19)
        Me.TP3.Controls.Add(Me.GroupBox20)
        Me.TP3.Controls.Add(Me.GroupBox21)
        Me.TP3.Controls.Add(Me.GroupBox16)
        Me.TP3.Controls.Add(Me.Calculate2Button)
        Me.TP3.Controls.Add(Me.Button1)
        Me.TP3.Controls.Add(Me.Button2)
        Me.TP3.Location = New System.Drawing.Point(4, 22)
        Me.TP3.Name = "TP3"
        Me.TP3.Padding = New System.Windows.Forms.Padding(3)
        Me.TP3.Size = New System.Drawing.Size(748, 507)
        Me.TP3.TabIndex = 2
        Me.TP3.Text = "Step 3"
        Me.TP3.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ExchangerTypeCombobox)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(253, 54)
        Me.GroupBox18.TabIndex = 0
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Exchanger Type"
        '
        'ExchangerTypeCombobox
        '
        Me.ExchangerTypeCombobox.FormattingEnabled = True
        Me.ExchangerTypeCombobox.Items.AddRange(New Object() {"Fixed-tube plate", "U-tube", "Split-ring Floating Head", "Pull-through Floating Head", "Outside Packed Head"})
        Me.ExchangerTypeCombobox.Location = New System.Drawing.Point(6, 19)
        Me.ExchangerTypeCombobox.Name = "ExchangerTypeCombobox"
        Me.ExchangerTypeCombobox.Size = New System.Drawing.Size(241, 21)
        Me.ExchangerTypeCombobox.TabIndex = 0
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label87)
        Me.GroupBox17.Controls.Add(Me.NumberofShellPassesTextbox)
        Me.GroupBox17.Controls.Add(Me.Label88)
        Me.GroupBox17.Controls.Add(Me.NumberofTubePassesTextbox)
        Me.GroupBox17.Location = New System.Drawing.Point(265, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(477, 54)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Exchanger Layout"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(6, 27)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(130, 13)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "No. of Shell Passes ="
        '
        'NumberofShellPassesTextbox
        '
        Me.NumberofShellPassesTextbox.BackColor = System.Drawing.Color.White
        Me.NumberofShellPassesTextbox.Location = New System.Drawing.Point(130, 24)
        Me.NumberofShellPassesTextbox.Name = "NumberofShellPassesTextbox"
        Me.NumberofShellPassesTextbox.ReadOnly = True
        Me.NumberofShellPassesTextbox.Size = New System.Drawing.Size(39, 20)
        Me.NumberofShellPassesTextbox.TabIndex = 1
        Me.NumberofShellPassesTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(230, 27)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(124, 13)
        Me.Label88.TabIndex = 2
        Me.Label88.Text = "No. of Tube Passes ="
        '
        'NumberofTubePassesTextbox
        '
        Me.NumberofTubePassesTextbox.BackColor = System.Drawing.Color.White
        Me.NumberofTubePassesTextbox.Location = New System.Drawing.Point(350, 24)
        Me.NumberofTubePassesTextbox.Name = "NumberofTubePassesTextbox"
        Me.NumberofTubePassesTextbox.ReadOnly = True
        Me.NumberofTubePassesTextbox.Size = New System.Drawing.Size(39, 20)
        Me.NumberofTubePassesTextbox.TabIndex = 3
        Me.NumberofTubePassesTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub
End Class
