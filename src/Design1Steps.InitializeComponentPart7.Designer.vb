Partial Class Design1Steps
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Design1Steps))
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.T_FluidNameText)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(740, 136)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tube Side Specifications"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(13, 101)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(55, 13)
        Me.Label94.TabIndex = 20
        Me.Label94.Text = "Flow Rate"
        '
        'T_TempUnitCombo
        '
        Me.T_TempUnitCombo.AutoSize = True
        Me.T_TempUnitCombo.ForeColor = System.Drawing.Color.Black
        Me.T_TempUnitCombo.Location = New System.Drawing.Point(86, 52)
        Me.T_TempUnitCombo.Name = "T_TempUnitCombo"
        Me.T_TempUnitCombo.Size = New System.Drawing.Size(10, 13)
        Me.T_TempUnitCombo.TabIndex = 18
        Me.T_TempUnitCombo.Text = "-"
        '
        'CalcTubeSideFlowCheck
        '
        Me.CalcTubeSideFlowCheck.AutoCheck = False
        Me.CalcTubeSideFlowCheck.AutoSize = True
        Me.CalcTubeSideFlowCheck.ForeColor = System.Drawing.Color.Black
        Me.CalcTubeSideFlowCheck.Location = New System.Drawing.Point(357, 100)
        Me.CalcTubeSideFlowCheck.Name = "CalcTubeSideFlowCheck"
        Me.CalcTubeSideFlowCheck.Size = New System.Drawing.Size(212, 17)
        Me.CalcTubeSideFlowCheck.TabIndex = 17
        Me.CalcTubeSideFlowCheck.Text = "To Calculate select the unit then check"
        Me.CalcTubeSideFlowCheck.UseVisualStyleBackColor = True
        '
        'T_AverageTempLabel
        '
        Me.T_AverageTempLabel.AutoSize = True
        Me.T_AverageTempLabel.ForeColor = System.Drawing.Color.Black
        Me.T_AverageTempLabel.Location = New System.Drawing.Point(607, 52)
        Me.T_AverageTempLabel.Name = "T_AverageTempLabel"
        Me.T_AverageTempLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_AverageTempLabel.TabIndex = 17
        Me.T_AverageTempLabel.Text = "-"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.Location = New System.Drawing.Point(504, 52)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(97, 13)
        Me.Label130.TabIndex = 15
        Me.Label130.Text = "Mean Temparature"
        '
        'T_FlowRateUnitCombo
        '
        Me.T_FlowRateUnitCombo.Enabled = False
        Me.T_FlowRateUnitCombo.FormattingEnabled = True
        Me.T_FlowRateUnitCombo.Location = New System.Drawing.Point(297, 98)
        Me.T_FlowRateUnitCombo.Name = "T_FlowRateUnitCombo"
        Me.T_FlowRateUnitCombo.Size = New System.Drawing.Size(54, 21)
        Me.T_FlowRateUnitCombo.TabIndex = 14
        '
        'T_FlowRateText
        '
        Me.T_FlowRateText.BackColor = System.Drawing.Color.White
        Me.T_FlowRateText.Location = New System.Drawing.Point(229, 98)
        Me.T_FlowRateText.Name = "T_FlowRateText"
        Me.T_FlowRateText.ReadOnly = True
        Me.T_FlowRateText.Size = New System.Drawing.Size(62, 20)
        Me.T_FlowRateText.TabIndex = 13
        Me.T_FlowRateText.Tag = "x"
        Me.T_FlowRateText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_typeLabel
        '
        Me.T_typeLabel.AutoSize = True
        Me.T_typeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_typeLabel.ForeColor = System.Drawing.Color.Black
        Me.T_typeLabel.Location = New System.Drawing.Point(229, 22)
        Me.T_typeLabel.Name = "T_typeLabel"
        Me.T_typeLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_typeLabel.TabIndex = 12
        Me.T_typeLabel.Text = "-"
        '
        'T_CalcT2Check
        '
        Me.T_CalcT2Check.AutoCheck = False
        Me.T_CalcT2Check.AutoSize = True
        Me.T_CalcT2Check.ForeColor = System.Drawing.Color.Black
        Me.T_CalcT2Check.Location = New System.Drawing.Point(323, 75)
        Me.T_CalcT2Check.Name = "T_CalcT2Check"
        Me.T_CalcT2Check.Size = New System.Drawing.Size(70, 17)
        Me.T_CalcT2Check.TabIndex = 11
        Me.T_CalcT2Check.Text = "Calculate"
        Me.T_CalcT2Check.UseVisualStyleBackColor = True
        '
        'T_CalcT1Check
        '
        Me.T_CalcT1Check.AutoCheck = False
        Me.T_CalcT1Check.AutoSize = True
        Me.T_CalcT1Check.ForeColor = System.Drawing.Color.Black
        Me.T_CalcT1Check.Location = New System.Drawing.Point(229, 75)
        Me.T_CalcT1Check.Name = "T_CalcT1Check"
        Me.T_CalcT1Check.Size = New System.Drawing.Size(70, 17)
        Me.T_CalcT1Check.TabIndex = 10
        Me.T_CalcT1Check.Text = "Calculate"
        Me.T_CalcT1Check.UseVisualStyleBackColor = True
        '
        'T_T2Text
        '
        Me.T_T2Text.BackColor = System.Drawing.Color.White
        Me.T_T2Text.Location = New System.Drawing.Point(323, 49)
        Me.T_T2Text.Name = "T_T2Text"
        Me.T_T2Text.ReadOnly = True
        Me.T_T2Text.Size = New System.Drawing.Size(62, 20)
        Me.T_T2Text.TabIndex = 9
        Me.T_T2Text.Tag = "x"
        Me.T_T2Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_T1Text
        '
        Me.T_T1Text.BackColor = System.Drawing.Color.White
        Me.T_T1Text.Location = New System.Drawing.Point(229, 49)
        Me.T_T1Text.Name = "T_T1Text"
        Me.T_T1Text.ReadOnly = True
        Me.T_T1Text.Size = New System.Drawing.Size(62, 20)
        Me.T_T1Text.TabIndex = 8
        Me.T_T1Text.Tag = "x"
        Me.T_T1Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(297, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "To"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(193, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "From"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Temperature"
        '
        'T_FluidNameText
        '
        Me.T_FluidNameText.BackColor = System.Drawing.Color.White
        Me.T_FluidNameText.Location = New System.Drawing.Point(16, 19)
        Me.T_FluidNameText.Name = "T_FluidNameText"
        Me.T_FluidNameText.ReadOnly = True
        Me.T_FluidNameText.Size = New System.Drawing.Size(207, 20)
        Me.T_FluidNameText.TabIndex = 1
        Me.T_FluidNameText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.T_FoulingOpenLabel)
        Me.GroupBox4.Controls.Add(Me.T_AddtoUserDBButton)
        Me.GroupBox4.Controls.Add(Me.QuestionM3Label)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.T_IgnoreViscWCheckBox)
        Me.GroupBox4.Controls.Add(Me.T_ViscWTextBox)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.T_PressureUnitCombo)
        Me.GroupBox4.Controls.Add(Me.T_PMaxText)
        Me.GroupBox4.Controls.Add(Me.T_SpecEnthaUnitLabel)
        Me.GroupBox4.Controls.Add(Me.T_HText)
        Me.GroupBox4.Controls.Add(Me.T_HCheck)
        Me.GroupBox4.Controls.Add(Me.T_FoulingFactorUnitLabel)
        Me.GroupBox4.Controls.Add(Me.T_FoulingText)
        Me.GroupBox4.Controls.Add(Me.T_PrCalcCheck)
        Me.GroupBox4.Controls.Add(Me.T_PrText)
        Me.GroupBox4.Controls.Add(Me.T_DensityUnitLabel)
        Me.GroupBox4.Controls.Add(Me.T_PhaseCombo)
        Me.GroupBox4.Controls.Add(Me.T_DensityText)
        Me.GroupBox4.Controls.Add(Me.T_ViscUnitLabel)
        Me.GroupBox4.Controls.Add(Me.T_ViscText)
        Me.GroupBox4.Controls.Add(Me.T_KUnitLabel)
        Me.GroupBox4.Controls.Add(Me.T_KText)
        Me.GroupBox4.Controls.Add(Me.T_CpUnitLabel)
        Me.GroupBox4.Controls.Add(Me.T_CpText)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label340)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.T_FluidNameLabel)
        Me.GroupBox4.Controls.Add(Me.Label129)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 148)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(740, 319)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Fluid Physical Properties"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(193, 291)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Fluid State"
        '
        'T_IgnoreViscWCheckBox
        '
        Me.T_IgnoreViscWCheckBox.AutoCheck = False
        Me.T_IgnoreViscWCheckBox.AutoSize = True
        Me.T_IgnoreViscWCheckBox.Location = New System.Drawing.Point(293, 130)
        Me.T_IgnoreViscWCheckBox.Name = "T_IgnoreViscWCheckBox"
        Me.T_IgnoreViscWCheckBox.Size = New System.Drawing.Size(56, 17)
        Me.T_IgnoreViscWCheckBox.TabIndex = 39
        Me.T_IgnoreViscWCheckBox.Text = "Ignore"
        Me.T_IgnoreViscWCheckBox.UseVisualStyleBackColor = True
        '
        'T_ViscWTextBox
        '
        Me.T_ViscWTextBox.BackColor = System.Drawing.Color.White
        Me.T_ViscWTextBox.Location = New System.Drawing.Point(388, 128)
        Me.T_ViscWTextBox.Name = "T_ViscWTextBox"
        Me.T_ViscWTextBox.ReadOnly = True
        Me.T_ViscWTextBox.Size = New System.Drawing.Size(61, 20)
        Me.T_ViscWTextBox.TabIndex = 38
        Me.T_ViscWTextBox.Tag = "x"
        Me.T_ViscWTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(193, 131)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 13)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "Viscosity at wall"
        '
        'T_PressureUnitCombo
        '
        Me.T_PressureUnitCombo.AutoSize = True
        Me.T_PressureUnitCombo.ForeColor = System.Drawing.Color.Black
        Me.T_PressureUnitCombo.Location = New System.Drawing.Point(607, 260)
        Me.T_PressureUnitCombo.Name = "T_PressureUnitCombo"
        Me.T_PressureUnitCombo.Size = New System.Drawing.Size(10, 13)
        Me.T_PressureUnitCombo.TabIndex = 34
        Me.T_PressureUnitCombo.Text = "-"
        '
        'T_PMaxText
        '
        Me.T_PMaxText.BackColor = System.Drawing.Color.White
        Me.T_PMaxText.Location = New System.Drawing.Point(388, 258)
        Me.T_PMaxText.Name = "T_PMaxText"
        Me.T_PMaxText.ReadOnly = True
        Me.T_PMaxText.Size = New System.Drawing.Size(61, 20)
        Me.T_PMaxText.TabIndex = 33
        Me.T_PMaxText.Tag = "x"
        Me.T_PMaxText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_SpecEnthaUnitLabel
        '
        Me.T_SpecEnthaUnitLabel.AutoSize = True
        Me.T_SpecEnthaUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_SpecEnthaUnitLabel.Location = New System.Drawing.Point(607, 235)
        Me.T_SpecEnthaUnitLabel.Name = "T_SpecEnthaUnitLabel"
        Me.T_SpecEnthaUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_SpecEnthaUnitLabel.TabIndex = 33
        Me.T_SpecEnthaUnitLabel.Text = "-"
        '
        'T_HText
        '
        Me.T_HText.BackColor = System.Drawing.Color.White
        Me.T_HText.Enabled = False
        Me.T_HText.Location = New System.Drawing.Point(388, 232)
        Me.T_HText.Name = "T_HText"
        Me.T_HText.ReadOnly = True
        Me.T_HText.Size = New System.Drawing.Size(61, 20)
        Me.T_HText.TabIndex = 33
        Me.T_HText.Tag = "x"
        Me.T_HText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_HCheck
        '
        Me.T_HCheck.AutoCheck = False
        Me.T_HCheck.AutoSize = True
        Me.T_HCheck.Location = New System.Drawing.Point(293, 234)
        Me.T_HCheck.Name = "T_HCheck"
        Me.T_HCheck.Size = New System.Drawing.Size(51, 17)
        Me.T_HCheck.TabIndex = 33
        Me.T_HCheck.Text = "Enter"
        Me.T_HCheck.UseVisualStyleBackColor = True
        '
        'T_FoulingFactorUnitLabel
        '
        Me.T_FoulingFactorUnitLabel.AutoSize = True
        Me.T_FoulingFactorUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_FoulingFactorUnitLabel.Location = New System.Drawing.Point(607, 209)
        Me.T_FoulingFactorUnitLabel.Name = "T_FoulingFactorUnitLabel"
        Me.T_FoulingFactorUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_FoulingFactorUnitLabel.TabIndex = 33
        Me.T_FoulingFactorUnitLabel.Text = "-"
        '
        'T_FoulingText
        '
        Me.T_FoulingText.BackColor = System.Drawing.Color.White
        Me.T_FoulingText.Location = New System.Drawing.Point(388, 206)
        Me.T_FoulingText.Name = "T_FoulingText"
        Me.T_FoulingText.ReadOnly = True
        Me.T_FoulingText.Size = New System.Drawing.Size(61, 20)
        Me.T_FoulingText.TabIndex = 33
        Me.T_FoulingText.Tag = "x"
        Me.T_FoulingText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_PrCalcCheck
        '
        Me.T_PrCalcCheck.AutoCheck = False
        Me.T_PrCalcCheck.AutoSize = True
        Me.T_PrCalcCheck.ForeColor = System.Drawing.Color.Black
        Me.T_PrCalcCheck.Location = New System.Drawing.Point(293, 181)
        Me.T_PrCalcCheck.Name = "T_PrCalcCheck"
        Me.T_PrCalcCheck.Size = New System.Drawing.Size(47, 17)
        Me.T_PrCalcCheck.TabIndex = 33
        Me.T_PrCalcCheck.Text = "Calc"
        Me.T_PrCalcCheck.UseVisualStyleBackColor = True
        '
        'T_PrText
        '
        Me.T_PrText.BackColor = System.Drawing.Color.White
        Me.T_PrText.Location = New System.Drawing.Point(388, 180)
        Me.T_PrText.Name = "T_PrText"
        Me.T_PrText.ReadOnly = True
        Me.T_PrText.Size = New System.Drawing.Size(61, 20)
        Me.T_PrText.TabIndex = 33
        Me.T_PrText.Tag = "x"
        Me.T_PrText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_DensityUnitLabel
        '
        Me.T_DensityUnitLabel.AutoSize = True
        Me.T_DensityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_DensityUnitLabel.Location = New System.Drawing.Point(607, 160)
        Me.T_DensityUnitLabel.Name = "T_DensityUnitLabel"
        Me.T_DensityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_DensityUnitLabel.TabIndex = 33
        Me.T_DensityUnitLabel.Text = "-"
        '
        'T_PhaseCombo
        '
        Me.T_PhaseCombo.FormattingEnabled = True
        Me.T_PhaseCombo.Items.AddRange(New Object() {"Gas", "Liquid"})
        Me.T_PhaseCombo.Location = New System.Drawing.Point(388, 288)
        Me.T_PhaseCombo.Name = "T_PhaseCombo"
        Me.T_PhaseCombo.Size = New System.Drawing.Size(61, 21)
        Me.T_PhaseCombo.TabIndex = 2
        '
        'T_DensityText
        '
        Me.T_DensityText.BackColor = System.Drawing.Color.White
        Me.T_DensityText.Location = New System.Drawing.Point(388, 154)
        Me.T_DensityText.Name = "T_DensityText"
        Me.T_DensityText.ReadOnly = True
        Me.T_DensityText.Size = New System.Drawing.Size(61, 20)
        Me.T_DensityText.TabIndex = 33
        Me.T_DensityText.Tag = "x"
        Me.T_DensityText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_ViscUnitLabel
        '
        Me.T_ViscUnitLabel.AutoSize = True
        Me.T_ViscUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_ViscUnitLabel.Location = New System.Drawing.Point(607, 115)
        Me.T_ViscUnitLabel.Name = "T_ViscUnitLabel"
        Me.T_ViscUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_ViscUnitLabel.TabIndex = 33
        Me.T_ViscUnitLabel.Text = "-"
        '
        'T_ViscText
        '
        Me.T_ViscText.BackColor = System.Drawing.Color.White
        Me.T_ViscText.Location = New System.Drawing.Point(388, 101)
        Me.T_ViscText.Name = "T_ViscText"
        Me.T_ViscText.ReadOnly = True
        Me.T_ViscText.Size = New System.Drawing.Size(61, 20)
        Me.T_ViscText.TabIndex = 33
        Me.T_ViscText.Tag = "x"
        Me.T_ViscText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_KUnitLabel
        '
        Me.T_KUnitLabel.AutoSize = True
        Me.T_KUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_KUnitLabel.Location = New System.Drawing.Point(607, 78)
        Me.T_KUnitLabel.Name = "T_KUnitLabel"
        Me.T_KUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_KUnitLabel.TabIndex = 33
        Me.T_KUnitLabel.Text = "-"
        '
        'T_KText
        '
        Me.T_KText.BackColor = System.Drawing.Color.White
        Me.T_KText.Location = New System.Drawing.Point(388, 75)
        Me.T_KText.Name = "T_KText"
        Me.T_KText.ReadOnly = True
        Me.T_KText.Size = New System.Drawing.Size(61, 20)
        Me.T_KText.TabIndex = 27
        Me.T_KText.Tag = "x"
        Me.T_KText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_CpUnitLabel
        '
        Me.T_CpUnitLabel.AutoSize = True
        Me.T_CpUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_CpUnitLabel.Location = New System.Drawing.Point(607, 52)
        Me.T_CpUnitLabel.Name = "T_CpUnitLabel"
        Me.T_CpUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_CpUnitLabel.TabIndex = 26
        Me.T_CpUnitLabel.Text = "-"
        '
        'T_CpText
        '
        Me.T_CpText.BackColor = System.Drawing.Color.White
        Me.T_CpText.Location = New System.Drawing.Point(388, 49)
        Me.T_CpText.Name = "T_CpText"
        Me.T_CpText.ReadOnly = True
        Me.T_CpText.Size = New System.Drawing.Size(61, 20)
        Me.T_CpText.TabIndex = 18
        Me.T_CpText.Tag = "x"
        Me.T_CpText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(193, 263)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(124, 13)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = "Maximum Pressure Drop "
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(193, 236)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(89, 13)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "Specific Enthalpy"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(193, 209)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 13)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Fouling Factor"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(193, 182)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 13)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "Prandtl Number"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.ForeColor = System.Drawing.Color.Black
        Me.Label340.Location = New System.Drawing.Point(193, 157)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(42, 13)
        Me.Label340.TabIndex = 8
        Me.Label340.Text = "Density"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(193, 104)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 13)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "Viscosity"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(193, 80)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(106, 13)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Thermal Conductivity"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(193, 53)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 13)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Specific Heat Capacity"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(604, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Unit"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Black
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(397, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 13)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Value"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(193, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Property"
        '
        'T_FluidNameLabel
        '
        Me.T_FluidNameLabel.AutoSize = True
        Me.T_FluidNameLabel.BackColor = System.Drawing.Color.Black
        Me.T_FluidNameLabel.ForeColor = System.Drawing.Color.Gainsboro
        Me.T_FluidNameLabel.Location = New System.Drawing.Point(7, 12)
        Me.T_FluidNameLabel.Name = "T_FluidNameLabel"
        Me.T_FluidNameLabel.Size = New System.Drawing.Size(40, 13)
        Me.T_FluidNameLabel.TabIndex = 1
        Me.T_FluidNameLabel.Text = "-----------"
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(7, 12)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(727, 34)
        Me.Label129.TabIndex = 41
        '
        'Step1
        '
        Me.Step1.Controls.Add(Me.N1Button)
        Me.Step1.Controls.Add(Me.GroupBox3)
        Me.Step1.Controls.Add(Me.GroupBox1)
        Me.Step1.Location = New System.Drawing.Point(4, 22)
        Me.Step1.Name = "Step1"
        Me.Step1.Padding = New System.Windows.Forms.Padding(3)
        Me.Step1.Size = New System.Drawing.Size(748, 507)
        Me.Step1.TabIndex = 0
        Me.Step1.Text = "Step 1"
        Me.Step1.UseVisualStyleBackColor = True
        '
        'N1Button
        '
        Me.N1Button.Image = CType(resources.GetObject("N1Button.Image"), System.Drawing.Image)
        Me.N1Button.Location = New System.Drawing.Point(400, 478)
        Me.N1Button.Name = "N1Button"
        Me.N1Button.Size = New System.Drawing.Size(49, 23)
        Me.N1Button.TabIndex = 2
        Me.N1Button.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.S_FoulingOpenLabel)
        Me.GroupBox3.Controls.Add(Me.S_AddtoFluidDBButton)
        Me.GroupBox3.Controls.Add(Me.QuestionM2Label)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.S_IgnoreViscWCheckBox)
        Me.GroupBox3.Controls.Add(Me.S_ViscWTextBox)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.S_PressureUnitCombo)
        Me.GroupBox3.Controls.Add(Me.SpcEnthUnitLabel)
        Me.GroupBox3.Controls.Add(Me.S_FoulingFacUnitLabel)
        Me.GroupBox3.Controls.Add(Me.S_PrCalcCheck)
        Me.GroupBox3.Controls.Add(Me.S_DensityUnitLabel)
        Me.GroupBox3.Controls.Add(Me.S_ViscUnitLabel)
        Me.GroupBox3.Controls.Add(Me.S_KUnitLabel)
        Me.GroupBox3.Controls.Add(Me.S_CpUnitLabel)
        Me.GroupBox3.Controls.Add(Me.S_HCheck)
        Me.GroupBox3.Controls.Add(Me.S_PMaxText)
        Me.GroupBox3.Controls.Add(Me.S_PhaseCombo)
        Me.GroupBox3.Controls.Add(Me.S_HText)
        Me.GroupBox3.Controls.Add(Me.S_FoulingText)
        Me.GroupBox3.Controls.Add(Me.S_PrText)
        Me.GroupBox3.Controls.Add(Me.S_DensityText)
        Me.GroupBox3.Controls.Add(Me.S_ViscText)
        Me.GroupBox3.Controls.Add(Me.S_KText)
        Me.GroupBox3.Controls.Add(Me.S_CpText)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.S_FluidNameLabel)
        Me.GroupBox3.Controls.Add(Me.Label120)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 148)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(733, 319)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fluid Physical Properties"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(185, 293)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Fluid State"
        '
        'S_IgnoreViscWCheckBox
        '
        Me.S_IgnoreViscWCheckBox.AutoCheck = False
        Me.S_IgnoreViscWCheckBox.AutoSize = True
        Me.S_IgnoreViscWCheckBox.Location = New System.Drawing.Point(278, 136)
        Me.S_IgnoreViscWCheckBox.Name = "S_IgnoreViscWCheckBox"
        Me.S_IgnoreViscWCheckBox.Size = New System.Drawing.Size(56, 17)
        Me.S_IgnoreViscWCheckBox.TabIndex = 36
        Me.S_IgnoreViscWCheckBox.Text = "Ignore"
        Me.S_IgnoreViscWCheckBox.UseVisualStyleBackColor = True
        '
        'S_ViscWTextBox
        '
        Me.S_ViscWTextBox.BackColor = System.Drawing.Color.White
        Me.S_ViscWTextBox.Location = New System.Drawing.Point(392, 134)
        Me.S_ViscWTextBox.Name = "S_ViscWTextBox"
        Me.S_ViscWTextBox.ReadOnly = True
        Me.S_ViscWTextBox.Size = New System.Drawing.Size(61, 20)
        Me.S_ViscWTextBox.TabIndex = 35
        Me.S_ViscWTextBox.Tag = "x"
        Me.S_ViscWTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(185, 137)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 13)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Viscosity at wall"
        '
        'S_PressureUnitCombo
        '
        Me.S_PressureUnitCombo.AutoSize = True
        Me.S_PressureUnitCombo.ForeColor = System.Drawing.Color.Black
        Me.S_PressureUnitCombo.Location = New System.Drawing.Point(603, 268)
        Me.S_PressureUnitCombo.Name = "S_PressureUnitCombo"
        Me.S_PressureUnitCombo.Size = New System.Drawing.Size(10, 13)
        Me.S_PressureUnitCombo.TabIndex = 33
        Me.S_PressureUnitCombo.Text = "-"
        '
        'SpcEnthUnitLabel
        '
        Me.SpcEnthUnitLabel.AutoSize = True
        Me.SpcEnthUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.SpcEnthUnitLabel.Location = New System.Drawing.Point(603, 242)
        Me.SpcEnthUnitLabel.Name = "SpcEnthUnitLabel"
        Me.SpcEnthUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.SpcEnthUnitLabel.TabIndex = 31
        Me.SpcEnthUnitLabel.Text = "-"
        '
        'S_FoulingFacUnitLabel
        '
        Me.S_FoulingFacUnitLabel.AutoSize = True
        Me.S_FoulingFacUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_FoulingFacUnitLabel.Location = New System.Drawing.Point(603, 215)
        Me.S_FoulingFacUnitLabel.Name = "S_FoulingFacUnitLabel"
        Me.S_FoulingFacUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_FoulingFacUnitLabel.TabIndex = 30
        Me.S_FoulingFacUnitLabel.Text = "-"
        '
        'S_PrCalcCheck
        '
        Me.S_PrCalcCheck.AutoCheck = False
        Me.S_PrCalcCheck.AutoSize = True
        Me.S_PrCalcCheck.ForeColor = System.Drawing.Color.Black
        Me.S_PrCalcCheck.Location = New System.Drawing.Point(278, 188)
        Me.S_PrCalcCheck.Name = "S_PrCalcCheck"
        Me.S_PrCalcCheck.Size = New System.Drawing.Size(47, 17)
        Me.S_PrCalcCheck.TabIndex = 29
        Me.S_PrCalcCheck.Text = "Calc"
        Me.S_PrCalcCheck.UseVisualStyleBackColor = True
        '
        'S_DensityUnitLabel
        '
        Me.S_DensityUnitLabel.AutoSize = True
        Me.S_DensityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_DensityUnitLabel.Location = New System.Drawing.Point(602, 168)
        Me.S_DensityUnitLabel.Name = "S_DensityUnitLabel"
        Me.S_DensityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_DensityUnitLabel.TabIndex = 28
        Me.S_DensityUnitLabel.Text = "-"
        '
        'S_ViscUnitLabel
        '
        Me.S_ViscUnitLabel.AutoSize = True
        Me.S_ViscUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_ViscUnitLabel.Location = New System.Drawing.Point(602, 131)
        Me.S_ViscUnitLabel.Name = "S_ViscUnitLabel"
        Me.S_ViscUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_ViscUnitLabel.TabIndex = 27
        Me.S_ViscUnitLabel.Text = "-"
        '
        'S_KUnitLabel
        '
        Me.S_KUnitLabel.AutoSize = True
        Me.S_KUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_KUnitLabel.Location = New System.Drawing.Point(602, 86)
        Me.S_KUnitLabel.Name = "S_KUnitLabel"
        Me.S_KUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_KUnitLabel.TabIndex = 26
        Me.S_KUnitLabel.Text = "-"
        '
        'S_CpUnitLabel
        '
        Me.S_CpUnitLabel.AutoSize = True
        Me.S_CpUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CpUnitLabel.Location = New System.Drawing.Point(602, 57)
        Me.S_CpUnitLabel.Name = "S_CpUnitLabel"
        Me.S_CpUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_CpUnitLabel.TabIndex = 25
        Me.S_CpUnitLabel.Text = "-"
        '
        'S_HCheck
        '
        Me.S_HCheck.AutoCheck = False
        Me.S_HCheck.AutoSize = True
        Me.S_HCheck.Location = New System.Drawing.Point(278, 240)
        Me.S_HCheck.Name = "S_HCheck"
        Me.S_HCheck.Size = New System.Drawing.Size(51, 17)
        Me.S_HCheck.TabIndex = 24
        Me.S_HCheck.Text = "Enter"
        Me.S_HCheck.UseVisualStyleBackColor = True
        '
        'S_PMaxText
        '
        Me.S_PMaxText.BackColor = System.Drawing.Color.White
        Me.S_PMaxText.Location = New System.Drawing.Point(391, 264)
        Me.S_PMaxText.Name = "S_PMaxText"
        Me.S_PMaxText.ReadOnly = True
        Me.S_PMaxText.Size = New System.Drawing.Size(61, 20)
        Me.S_PMaxText.TabIndex = 23
        Me.S_PMaxText.Tag = "x"
        Me.S_PMaxText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_PhaseCombo
        '
        Me.S_PhaseCombo.FormattingEnabled = True
        Me.S_PhaseCombo.Items.AddRange(New Object() {"Gas", "Liquid"})
        Me.S_PhaseCombo.Location = New System.Drawing.Point(391, 290)
        Me.S_PhaseCombo.Name = "S_PhaseCombo"
        Me.S_PhaseCombo.Size = New System.Drawing.Size(62, 21)
        Me.S_PhaseCombo.TabIndex = 1
        '
        'S_HText
        '
        Me.S_HText.BackColor = System.Drawing.Color.White
        Me.S_HText.Enabled = False
        Me.S_HText.Location = New System.Drawing.Point(392, 238)
        Me.S_HText.Name = "S_HText"
        Me.S_HText.ReadOnly = True
        Me.S_HText.Size = New System.Drawing.Size(61, 20)
        Me.S_HText.TabIndex = 22
        Me.S_HText.Tag = "x"
        Me.S_HText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_FoulingText
        '
        Me.S_FoulingText.BackColor = System.Drawing.Color.White
        Me.S_FoulingText.Location = New System.Drawing.Point(392, 212)
        Me.S_FoulingText.Name = "S_FoulingText"
        Me.S_FoulingText.ReadOnly = True
        Me.S_FoulingText.Size = New System.Drawing.Size(61, 20)
        Me.S_FoulingText.TabIndex = 21
        Me.S_FoulingText.Tag = "x"
        Me.S_FoulingText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_PrText
        '
        Me.S_PrText.BackColor = System.Drawing.Color.White
        Me.S_PrText.Location = New System.Drawing.Point(392, 186)
        Me.S_PrText.Name = "S_PrText"
        Me.S_PrText.ReadOnly = True
        Me.S_PrText.Size = New System.Drawing.Size(61, 20)
        Me.S_PrText.TabIndex = 20
        Me.S_PrText.Tag = "x"
        Me.S_PrText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_DensityText
        '
        Me.S_DensityText.BackColor = System.Drawing.Color.White
        Me.S_DensityText.Location = New System.Drawing.Point(392, 160)
        Me.S_DensityText.Name = "S_DensityText"
        Me.S_DensityText.ReadOnly = True
        Me.S_DensityText.Size = New System.Drawing.Size(61, 20)
        Me.S_DensityText.TabIndex = 19
        Me.S_DensityText.Tag = "x"
        Me.S_DensityText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_ViscText
        '
        Me.S_ViscText.BackColor = System.Drawing.Color.White
        Me.S_ViscText.Location = New System.Drawing.Point(392, 108)
        Me.S_ViscText.Name = "S_ViscText"
        Me.S_ViscText.ReadOnly = True
        Me.S_ViscText.Size = New System.Drawing.Size(61, 20)
        Me.S_ViscText.TabIndex = 18
        Me.S_ViscText.Tag = "x"
        Me.S_ViscText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_KText
        '
        Me.S_KText.BackColor = System.Drawing.Color.White
        Me.S_KText.Location = New System.Drawing.Point(392, 82)
        Me.S_KText.Name = "S_KText"
        Me.S_KText.ReadOnly = True
        Me.S_KText.Size = New System.Drawing.Size(61, 20)
        Me.S_KText.TabIndex = 17
        Me.S_KText.Tag = "x"
        Me.S_KText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_CpText
        '
        Me.S_CpText.BackColor = System.Drawing.Color.White
        Me.S_CpText.Location = New System.Drawing.Point(392, 56)
        Me.S_CpText.Name = "S_CpText"
        Me.S_CpText.ReadOnly = True
        Me.S_CpText.Size = New System.Drawing.Size(61, 20)
        Me.S_CpText.TabIndex = 16
        Me.S_CpText.Tag = "x"
        Me.S_CpText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(185, 267)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(124, 13)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "Maximum Pressure Drop "
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(186, 242)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(89, 13)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "Specific Enthalpy"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(185, 215)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 13)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "Fouling Factor"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(185, 189)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 13)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Prandtl Number"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(185, 163)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 13)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Density"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(185, 110)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 13)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Viscosity"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(185, 86)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 13)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Thermal Conductivity"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(185, 59)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(115, 13)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Specific Heat Capacity"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Black
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(589, 27)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(26, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Unit"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Black
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(407, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Value"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(185, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Property"
        '
        'S_FluidNameLabel
        '
        Me.S_FluidNameLabel.AutoSize = True
        Me.S_FluidNameLabel.BackColor = System.Drawing.Color.Black
        Me.S_FluidNameLabel.ForeColor = System.Drawing.Color.Gainsboro
        Me.S_FluidNameLabel.Location = New System.Drawing.Point(6, 16)
        Me.S_FluidNameLabel.Name = "S_FluidNameLabel"
        Me.S_FluidNameLabel.Size = New System.Drawing.Size(40, 13)
        Me.S_FluidNameLabel.TabIndex = 0
        Me.S_FluidNameLabel.Text = "-----------"
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(0, 16)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(727, 34)
        Me.Label120.TabIndex = 38
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.S_TempUnitCombo)
        Me.GroupBox1.Controls.Add(Me.CalcShellsideFlowCheck)
        Me.GroupBox1.Controls.Add(Me.S_AverageTempLabel)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.S_FlowRateUnitCombo)
        Me.GroupBox1.Controls.Add(Me.S_FlowRateText)
        Me.GroupBox1.Controls.Add(Me.S_typeLabel)
        Me.GroupBox1.Controls.Add(Me.S_CalcT2Check)
        Me.GroupBox1.Controls.Add(Me.S_CalcT1Check)
        Me.GroupBox1.Controls.Add(Me.S_T2Text)
        Me.GroupBox1.Controls.Add(Me.S_T1Text)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.S_FluidNameText)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(733, 136)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Shell Side Specifications"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(13, 105)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(55, 13)
        Me.Label86.TabIndex = 19
        Me.Label86.Text = "Flow Rate"
        '
        'S_TempUnitCombo
        '
        Me.S_TempUnitCombo.AutoSize = True
        Me.S_TempUnitCombo.ForeColor = System.Drawing.Color.Black
        Me.S_TempUnitCombo.Location = New System.Drawing.Point(86, 54)
        Me.S_TempUnitCombo.Name = "S_TempUnitCombo"
        Me.S_TempUnitCombo.Size = New System.Drawing.Size(10, 13)
        Me.S_TempUnitCombo.TabIndex = 17
        Me.S_TempUnitCombo.Text = "-"
        '
        'CalcShellsideFlowCheck
        '
        Me.CalcShellsideFlowCheck.AutoCheck = False
        Me.CalcShellsideFlowCheck.AutoSize = True
        Me.CalcShellsideFlowCheck.ForeColor = System.Drawing.Color.Black
        Me.CalcShellsideFlowCheck.Location = New System.Drawing.Point(349, 105)
        Me.CalcShellsideFlowCheck.Name = "CalcShellsideFlowCheck"
        Me.CalcShellsideFlowCheck.Size = New System.Drawing.Size(212, 17)
        Me.CalcShellsideFlowCheck.TabIndex = 16
        Me.CalcShellsideFlowCheck.Text = "To Calculate select the unit then check"
        Me.CalcShellsideFlowCheck.UseVisualStyleBackColor = True
        '
        'S_AverageTempLabel
        '
        Me.S_AverageTempLabel.AutoSize = True
        Me.S_AverageTempLabel.ForeColor = System.Drawing.Color.Black
        Me.S_AverageTempLabel.Location = New System.Drawing.Point(589, 54)
        Me.S_AverageTempLabel.Name = "S_AverageTempLabel"
        Me.S_AverageTempLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_AverageTempLabel.TabIndex = 15
        Me.S_AverageTempLabel.Text = "-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(482, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Mean Temparature"
        '
        'S_FlowRateUnitCombo
        '
        Me.S_FlowRateUnitCombo.Enabled = False
        Me.S_FlowRateUnitCombo.FormattingEnabled = True
        Me.S_FlowRateUnitCombo.Location = New System.Drawing.Point(289, 102)
        Me.S_FlowRateUnitCombo.Name = "S_FlowRateUnitCombo"
        Me.S_FlowRateUnitCombo.Size = New System.Drawing.Size(54, 21)
        Me.S_FlowRateUnitCombo.TabIndex = 13
        '
        'S_FlowRateText
        '
        Me.S_FlowRateText.BackColor = System.Drawing.Color.White
        Me.S_FlowRateText.Location = New System.Drawing.Point(221, 102)
        Me.S_FlowRateText.Name = "S_FlowRateText"
        Me.S_FlowRateText.ReadOnly = True
        Me.S_FlowRateText.Size = New System.Drawing.Size(62, 20)
        Me.S_FlowRateText.TabIndex = 12
        Me.S_FlowRateText.Tag = "x"
        Me.S_FlowRateText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_typeLabel
        '
        Me.S_typeLabel.AutoSize = True
        Me.S_typeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_typeLabel.ForeColor = System.Drawing.Color.Black
        Me.S_typeLabel.Location = New System.Drawing.Point(229, 25)
        Me.S_typeLabel.Name = "S_typeLabel"
        Me.S_typeLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_typeLabel.TabIndex = 11
        Me.S_typeLabel.Text = "-"
        '
        'S_CalcT2Check
        '
        Me.S_CalcT2Check.AutoCheck = False
        Me.S_CalcT2Check.AutoSize = True
        Me.S_CalcT2Check.ForeColor = System.Drawing.Color.Black
        Me.S_CalcT2Check.Location = New System.Drawing.Point(315, 77)
        Me.S_CalcT2Check.Name = "S_CalcT2Check"
        Me.S_CalcT2Check.Size = New System.Drawing.Size(70, 17)
        Me.S_CalcT2Check.TabIndex = 9
        Me.S_CalcT2Check.Text = "Calculate"
        Me.S_CalcT2Check.UseVisualStyleBackColor = True
        '
        'S_CalcT1Check
        '
        Me.S_CalcT1Check.AutoCheck = False
        Me.S_CalcT1Check.AutoSize = True
        Me.S_CalcT1Check.ForeColor = System.Drawing.Color.Black
        Me.S_CalcT1Check.Location = New System.Drawing.Point(221, 77)
        Me.S_CalcT1Check.Name = "S_CalcT1Check"
        Me.S_CalcT1Check.Size = New System.Drawing.Size(70, 17)
        Me.S_CalcT1Check.TabIndex = 8
        Me.S_CalcT1Check.Text = "Calculate"
        Me.S_CalcT1Check.UseVisualStyleBackColor = True
        '
        'S_T2Text
        '
        Me.S_T2Text.BackColor = System.Drawing.Color.White
        Me.S_T2Text.Location = New System.Drawing.Point(315, 51)
        Me.S_T2Text.Name = "S_T2Text"
        Me.S_T2Text.ReadOnly = True
        Me.S_T2Text.Size = New System.Drawing.Size(62, 20)
        Me.S_T2Text.TabIndex = 7
        Me.S_T2Text.Tag = "x"
        Me.S_T2Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_T1Text
        '
        Me.S_T1Text.BackColor = System.Drawing.Color.White
        Me.S_T1Text.Location = New System.Drawing.Point(221, 51)
        Me.S_T1Text.Name = "S_T1Text"
        Me.S_T1Text.ReadOnly = True
        Me.S_T1Text.Size = New System.Drawing.Size(62, 20)
        Me.S_T1Text.TabIndex = 6
        Me.S_T1Text.Tag = "x"
        Me.S_T1Text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(289, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "To"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(185, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "From"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(13, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Temperature"
        '
        'S_FluidNameText
        '
        Me.S_FluidNameText.BackColor = System.Drawing.Color.White
        Me.S_FluidNameText.Location = New System.Drawing.Point(16, 22)
        Me.S_FluidNameText.Name = "S_FluidNameText"
        Me.S_FluidNameText.ReadOnly = True
        Me.S_FluidNameText.Size = New System.Drawing.Size(207, 20)
        Me.S_FluidNameText.TabIndex = 0
        Me.S_FluidNameText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Step1)
        Me.TabControl1.Controls.Add(Me.Step2)
        Me.TabControl1.Controls.Add(Me.Step3)
        Me.TabControl1.Controls.Add(Me.Step4)
        Me.TabControl1.Controls.Add(Me.Step5)
        Me.TabControl1.Controls.Add(Me.Step6)
        Me.TabControl1.Controls.Add(Me.Step7)
        Me.TabControl1.Controls.Add(Me.Step8)
        Me.TabControl1.Controls.Add(Me.Step9)
        Me.TabControl1.Controls.Add(Me.Step10)
        Me.TabControl1.Controls.Add(Me.Step11)
        Me.TabControl1.Controls.Add(Me.Step12)
        Me.TabControl1.Controls.Add(Me.Step13)
        Me.TabControl1.Controls.Add(Me.Step14)
        Me.TabControl1.Controls.Add(Me.Settings)
        Me.TabControl1.Controls.Add(Me.Summary)
        Me.TabControl1.Location = New System.Drawing.Point(11, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(756, 533)
        Me.TabControl1.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Red
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(12, 562)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(755, 38)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Demo Version will only work with the example set in the main screen - changes to i" & _
    "nput are disabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please click on the ""Calculate"" buttons in the numbered o" & _
    "rder"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Design1Steps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGreen
        Me.ClientSize = New System.Drawing.Size(772, 600)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Xp)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Design1Steps"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shell & Tube Heat Exchanger Design - Design Mode - DEMO VERSION"
        CType(Me.refreshTubeUserNuPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.refreshShellUserNuPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Summary.ResumeLayout(False)
        Me.Summary.PerformLayout()
        Me.Settings.ResumeLayout(False)
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.Step14.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.Step13.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.Step12.ResumeLayout(False)
        Me.Step12.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.Step11.ResumeLayout(False)
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.Step10.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.ShellNuTabControl.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.SCorr2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Step9.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.Step8.ResumeLayout(False)
        Me.Step8.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.Step7.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.TubeNuTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TCorr2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Step6.ResumeLayout(False)
        Me.Step6.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.Step5.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Step4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.TriangularPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SqPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.Step3.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.TempGroupBox.ResumeLayout(False)
        Me.TempGroupBox.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Step2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Step1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
