Partial Class Design1Steps
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Design1Steps))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ReCalculateLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.ReCalculateLabel.Location = New System.Drawing.Point(666, 164)
        Me.ReCalculateLabel.Name = "ReCalculateLabel"
        Me.ReCalculateLabel.Size = New System.Drawing.Size(68, 13)
        Me.ReCalculateLabel.TabIndex = 27
        Me.ReCalculateLabel.Text = "Re-Calculate"
        Me.ReCalculateLabel.Visible = False
        '
        'Calc3Command
        '
        Me.Calc3Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc3Command.ForeColor = System.Drawing.Color.Black
        Me.Calc3Command.Image = CType(resources.GetObject("Calc3Command.Image"), System.Drawing.Image)
        Me.Calc3Command.Location = New System.Drawing.Point(675, 180)
        Me.Calc3Command.Name = "Calc3Command"
        Me.Calc3Command.Size = New System.Drawing.Size(50, 50)
        Me.Calc3Command.TabIndex = 26
        Me.Calc3Command.Text = "3"
        Me.Calc3Command.UseVisualStyleBackColor = True
        '
        'TubesLabel
        '
        Me.TubesLabel.AutoSize = True
        Me.TubesLabel.ForeColor = System.Drawing.Color.Black
        Me.TubesLabel.Location = New System.Drawing.Point(442, 57)
        Me.TubesLabel.Name = "TubesLabel"
        Me.TubesLabel.Size = New System.Drawing.Size(37, 13)
        Me.TubesLabel.TabIndex = 21
        Me.TubesLabel.Text = "Tubes"
        Me.TubesLabel.Visible = False
        '
        'NumberofTubesTextbox
        '
        Me.NumberofTubesTextbox.BackColor = System.Drawing.Color.White
        Me.NumberofTubesTextbox.Location = New System.Drawing.Point(386, 54)
        Me.NumberofTubesTextbox.Name = "NumberofTubesTextbox"
        Me.NumberofTubesTextbox.ReadOnly = True
        Me.NumberofTubesTextbox.Size = New System.Drawing.Size(50, 20)
        Me.NumberofTubesTextbox.TabIndex = 20
        Me.NumberofTubesTextbox.Tag = ""
        Me.NumberofTubesTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumberofTubesTextbox.Visible = False
        '
        'AdjustNumberofTubeCheckbox
        '
        Me.AdjustNumberofTubeCheckbox.AutoCheck = False
        Me.AdjustNumberofTubeCheckbox.AutoSize = True
        Me.AdjustNumberofTubeCheckbox.ForeColor = System.Drawing.Color.Black
        Me.AdjustNumberofTubeCheckbox.Location = New System.Drawing.Point(318, 56)
        Me.AdjustNumberofTubeCheckbox.Name = "AdjustNumberofTubeCheckbox"
        Me.AdjustNumberofTubeCheckbox.Size = New System.Drawing.Size(55, 17)
        Me.AdjustNumberofTubeCheckbox.TabIndex = 19
        Me.AdjustNumberofTubeCheckbox.Text = "Adjust"
        Me.AdjustNumberofTubeCheckbox.UseVisualStyleBackColor = True
        '
        'TubeSideVelocityUnitLabel
        '
        Me.TubeSideVelocityUnitLabel.AutoSize = True
        Me.TubeSideVelocityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.TubeSideVelocityUnitLabel.Location = New System.Drawing.Point(404, 206)
        Me.TubeSideVelocityUnitLabel.Name = "TubeSideVelocityUnitLabel"
        Me.TubeSideVelocityUnitLabel.Size = New System.Drawing.Size(25, 13)
        Me.TubeSideVelocityUnitLabel.TabIndex = 18
        Me.TubeSideVelocityUnitLabel.Text = "m/s"
        '
        'TubeSideVolFlowUnitLabel
        '
        Me.TubeSideVolFlowUnitLabel.AutoSize = True
        Me.TubeSideVolFlowUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.TubeSideVolFlowUnitLabel.Location = New System.Drawing.Point(405, 176)
        Me.TubeSideVolFlowUnitLabel.Name = "TubeSideVolFlowUnitLabel"
        Me.TubeSideVolFlowUnitLabel.Size = New System.Drawing.Size(31, 13)
        Me.TubeSideVolFlowUnitLabel.TabIndex = 17
        Me.TubeSideVolFlowUnitLabel.Text = "m3/s"
        '
        'AreaperPassUnitLabel
        '
        Me.AreaperPassUnitLabel.AutoSize = True
        Me.AreaperPassUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.AreaperPassUnitLabel.Location = New System.Drawing.Point(404, 147)
        Me.AreaperPassUnitLabel.Name = "AreaperPassUnitLabel"
        Me.AreaperPassUnitLabel.Size = New System.Drawing.Size(21, 13)
        Me.AreaperPassUnitLabel.TabIndex = 16
        Me.AreaperPassUnitLabel.Text = "m2"
        '
        'TubeCrossSectAreaUnitLabel
        '
        Me.TubeCrossSectAreaUnitLabel.AutoSize = True
        Me.TubeCrossSectAreaUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.TubeCrossSectAreaUnitLabel.Location = New System.Drawing.Point(404, 116)
        Me.TubeCrossSectAreaUnitLabel.Name = "TubeCrossSectAreaUnitLabel"
        Me.TubeCrossSectAreaUnitLabel.Size = New System.Drawing.Size(21, 13)
        Me.TubeCrossSectAreaUnitLabel.TabIndex = 15
        Me.TubeCrossSectAreaUnitLabel.Text = "m2"
        '
        'AreaofOneTubeUnitLabel
        '
        Me.AreaofOneTubeUnitLabel.AutoSize = True
        Me.AreaofOneTubeUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.AreaofOneTubeUnitLabel.Location = New System.Drawing.Point(405, 29)
        Me.AreaofOneTubeUnitLabel.Name = "AreaofOneTubeUnitLabel"
        Me.AreaofOneTubeUnitLabel.Size = New System.Drawing.Size(21, 13)
        Me.AreaofOneTubeUnitLabel.TabIndex = 14
        Me.AreaofOneTubeUnitLabel.Text = "m2"
        '
        'TubeSideVelocityLabel
        '
        Me.TubeSideVelocityLabel.AutoSize = True
        Me.TubeSideVelocityLabel.ForeColor = System.Drawing.Color.Black
        Me.TubeSideVelocityLabel.Location = New System.Drawing.Point(242, 206)
        Me.TubeSideVelocityLabel.Name = "TubeSideVelocityLabel"
        Me.TubeSideVelocityLabel.Size = New System.Drawing.Size(10, 13)
        Me.TubeSideVelocityLabel.TabIndex = 13
        Me.TubeSideVelocityLabel.Text = "-"
        '
        'TubeSideVolFlowLabel
        '
        Me.TubeSideVolFlowLabel.AutoSize = True
        Me.TubeSideVolFlowLabel.ForeColor = System.Drawing.Color.Black
        Me.TubeSideVolFlowLabel.Location = New System.Drawing.Point(242, 176)
        Me.TubeSideVolFlowLabel.Name = "TubeSideVolFlowLabel"
        Me.TubeSideVolFlowLabel.Size = New System.Drawing.Size(10, 13)
        Me.TubeSideVolFlowLabel.TabIndex = 12
        Me.TubeSideVolFlowLabel.Text = "-"
        '
        'AreaperPassLabel
        '
        Me.AreaperPassLabel.AutoSize = True
        Me.AreaperPassLabel.ForeColor = System.Drawing.Color.Black
        Me.AreaperPassLabel.Location = New System.Drawing.Point(243, 147)
        Me.AreaperPassLabel.Name = "AreaperPassLabel"
        Me.AreaperPassLabel.Size = New System.Drawing.Size(10, 13)
        Me.AreaperPassLabel.TabIndex = 11
        Me.AreaperPassLabel.Text = "-"
        '
        'TubeCrossSectAreaLabel
        '
        Me.TubeCrossSectAreaLabel.AutoSize = True
        Me.TubeCrossSectAreaLabel.ForeColor = System.Drawing.Color.Black
        Me.TubeCrossSectAreaLabel.Location = New System.Drawing.Point(242, 116)
        Me.TubeCrossSectAreaLabel.Name = "TubeCrossSectAreaLabel"
        Me.TubeCrossSectAreaLabel.Size = New System.Drawing.Size(10, 13)
        Me.TubeCrossSectAreaLabel.TabIndex = 10
        Me.TubeCrossSectAreaLabel.Text = "-"
        '
        'NumberofTubeperPassLabel
        '
        Me.NumberofTubeperPassLabel.AutoSize = True
        Me.NumberofTubeperPassLabel.ForeColor = System.Drawing.Color.Black
        Me.NumberofTubeperPassLabel.Location = New System.Drawing.Point(242, 86)
        Me.NumberofTubeperPassLabel.Name = "NumberofTubeperPassLabel"
        Me.NumberofTubeperPassLabel.Size = New System.Drawing.Size(10, 13)
        Me.NumberofTubeperPassLabel.TabIndex = 9
        Me.NumberofTubeperPassLabel.Text = "-"
        '
        'NumberofTubesLabel
        '
        Me.NumberofTubesLabel.AutoSize = True
        Me.NumberofTubesLabel.ForeColor = System.Drawing.Color.Black
        Me.NumberofTubesLabel.Location = New System.Drawing.Point(242, 57)
        Me.NumberofTubesLabel.Name = "NumberofTubesLabel"
        Me.NumberofTubesLabel.Size = New System.Drawing.Size(10, 13)
        Me.NumberofTubesLabel.TabIndex = 8
        Me.NumberofTubesLabel.Text = "-"
        '
        'AreaofOneTubeLabel
        '
        Me.AreaofOneTubeLabel.AutoSize = True
        Me.AreaofOneTubeLabel.ForeColor = System.Drawing.Color.Black
        Me.AreaofOneTubeLabel.Location = New System.Drawing.Point(242, 29)
        Me.AreaofOneTubeLabel.Name = "AreaofOneTubeLabel"
        Me.AreaofOneTubeLabel.Size = New System.Drawing.Size(10, 13)
        Me.AreaofOneTubeLabel.TabIndex = 7
        Me.AreaofOneTubeLabel.Text = "-"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(6, 206)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(129, 13)
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "Tube Side Velocity (Vel_t)"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(6, 176)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(133, 13)
        Me.Label99.TabIndex = 5
        Me.Label99.Text = "Tube Side Volumetric Flow"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(6, 147)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(74, 13)
        Me.Label98.TabIndex = 4
        Me.Label98.Text = "Area Per Pass"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(6, 116)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(133, 13)
        Me.Label97.TabIndex = 3
        Me.Label97.Text = "Tube Cross Sectional Area"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(6, 86)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(134, 13)
        Me.Label96.TabIndex = 2
        Me.Label96.Text = "Number of Tubes Per Pass"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(6, 57)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(89, 13)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "Number of Tubes"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(6, 29)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(92, 13)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Area of One Tube"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.HeatTransferAreaUnitLabel)
        Me.GroupBox13.Controls.Add(Me.HeatTransferAreaLabel)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(740, 71)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Heat Transfer Area"
        '
        'HeatTransferAreaUnitLabel
        '
        Me.HeatTransferAreaUnitLabel.AutoSize = True
        Me.HeatTransferAreaUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HeatTransferAreaUnitLabel.Location = New System.Drawing.Point(170, 30)
        Me.HeatTransferAreaUnitLabel.Name = "HeatTransferAreaUnitLabel"
        Me.HeatTransferAreaUnitLabel.Size = New System.Drawing.Size(21, 13)
        Me.HeatTransferAreaUnitLabel.TabIndex = 1
        Me.HeatTransferAreaUnitLabel.Text = "m2"
        '
        'HeatTransferAreaLabel
        '
        Me.HeatTransferAreaLabel.AutoSize = True
        Me.HeatTransferAreaLabel.ForeColor = System.Drawing.Color.Black
        Me.HeatTransferAreaLabel.Location = New System.Drawing.Point(6, 30)
        Me.HeatTransferAreaLabel.Name = "HeatTransferAreaLabel"
        Me.HeatTransferAreaLabel.Size = New System.Drawing.Size(10, 13)
        Me.HeatTransferAreaLabel.TabIndex = 0
        Me.HeatTransferAreaLabel.Text = "-"
        '
        'Step4
        '
        Me.Step4.Controls.Add(Me.B3Button)
        Me.Step4.Controls.Add(Me.N4Button)
        Me.Step4.Controls.Add(Me.GroupBox12)
        Me.Step4.Controls.Add(Me.GroupBox10)
        Me.Step4.Controls.Add(Me.GroupBox11)
        Me.Step4.Controls.Add(Me.GroupBox8)
        Me.Step4.Controls.Add(Me.GroupBox7)
        Me.Step4.Controls.Add(Me.CalculateButton2)
        Me.Step4.Location = New System.Drawing.Point(4, 22)
        Me.Step4.Name = "Step4"
        Me.Step4.Padding = New System.Windows.Forms.Padding(3)
        Me.Step4.Size = New System.Drawing.Size(748, 507)
        Me.Step4.TabIndex = 3
        Me.Step4.Text = "Step 4"
        Me.Step4.UseVisualStyleBackColor = True
        '
        'B3Button
        '
        Me.B3Button.Image = CType(resources.GetObject("B3Button.Image"), System.Drawing.Image)
        Me.B3Button.Location = New System.Drawing.Point(355, 478)
        Me.B3Button.Name = "B3Button"
        Me.B3Button.Size = New System.Drawing.Size(49, 23)
        Me.B3Button.TabIndex = 26
        Me.B3Button.UseVisualStyleBackColor = True
        '
        'N4Button
        '
        Me.N4Button.Image = CType(resources.GetObject("N4Button.Image"), System.Drawing.Image)
        Me.N4Button.Location = New System.Drawing.Point(410, 478)
        Me.N4Button.Name = "N4Button"
        Me.N4Button.Size = New System.Drawing.Size(49, 23)
        Me.N4Button.TabIndex = 25
        Me.N4Button.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.EstimateFLabel)
        Me.GroupBox12.Controls.Add(Me.TrueTempDifferenceUnitLabel)
        Me.GroupBox12.Controls.Add(Me.TrueTempDifferenceLabel)
        Me.GroupBox12.Controls.Add(Me.Label90)
        Me.GroupBox12.Controls.Add(Me.EnterTempCorrectionFactorTextbox)
        Me.GroupBox12.Controls.Add(Me.EnterTempCorrectionFactorRadiobutton)
        Me.GroupBox12.Controls.Add(Me.Label89)
        Me.GroupBox12.Controls.Add(Me.EstTempCorrectionFactorRadiobuton)
        Me.GroupBox12.Controls.Add(Me.SLabel)
        Me.GroupBox12.Controls.Add(Me.Label88)
        Me.GroupBox12.Controls.Add(Me.RLabel)
        Me.GroupBox12.Controls.Add(Me.Label87)
        Me.GroupBox12.Controls.Add(Me.Label186)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(8, 281)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(738, 169)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "True Temperature Difference"
        '
        'EstimateFLabel
        '
        Me.EstimateFLabel.AutoSize = True
        Me.EstimateFLabel.Location = New System.Drawing.Point(243, 47)
        Me.EstimateFLabel.Name = "EstimateFLabel"
        Me.EstimateFLabel.Size = New System.Drawing.Size(10, 13)
        Me.EstimateFLabel.TabIndex = 25
        Me.EstimateFLabel.Text = "-"
        '
        'TrueTempDifferenceUnitLabel
        '
        Me.TrueTempDifferenceUnitLabel.AutoSize = True
        Me.TrueTempDifferenceUnitLabel.Location = New System.Drawing.Point(305, 137)
        Me.TrueTempDifferenceUnitLabel.Name = "TrueTempDifferenceUnitLabel"
        Me.TrueTempDifferenceUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.TrueTempDifferenceUnitLabel.TabIndex = 11
        Me.TrueTempDifferenceUnitLabel.Text = "-"
        '
        'TrueTempDifferenceLabel
        '
        Me.TrueTempDifferenceLabel.AutoSize = True
        Me.TrueTempDifferenceLabel.Location = New System.Drawing.Point(243, 137)
        Me.TrueTempDifferenceLabel.Name = "TrueTempDifferenceLabel"
        Me.TrueTempDifferenceLabel.Size = New System.Drawing.Size(13, 13)
        Me.TrueTempDifferenceLabel.TabIndex = 10
        Me.TrueTempDifferenceLabel.Text = "0"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(10, 137)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(157, 13)
        Me.Label90.TabIndex = 9
        Me.Label90.Text = "True Temperature Defference ="
        '
        'EnterTempCorrectionFactorTextbox
        '
        Me.EnterTempCorrectionFactorTextbox.BackColor = System.Drawing.Color.White
        Me.EnterTempCorrectionFactorTextbox.Location = New System.Drawing.Point(241, 100)
        Me.EnterTempCorrectionFactorTextbox.Name = "EnterTempCorrectionFactorTextbox"
        Me.EnterTempCorrectionFactorTextbox.ReadOnly = True
        Me.EnterTempCorrectionFactorTextbox.Size = New System.Drawing.Size(62, 20)
        Me.EnterTempCorrectionFactorTextbox.TabIndex = 8
        Me.EnterTempCorrectionFactorTextbox.Tag = "x"
        Me.EnterTempCorrectionFactorTextbox.Text = "1"
        '
        'EnterTempCorrectionFactorRadiobutton
        '
        Me.EnterTempCorrectionFactorRadiobutton.AutoSize = True
        Me.EnterTempCorrectionFactorRadiobutton.Location = New System.Drawing.Point(9, 101)
        Me.EnterTempCorrectionFactorRadiobutton.Name = "EnterTempCorrectionFactorRadiobutton"
        Me.EnterTempCorrectionFactorRadiobutton.Size = New System.Drawing.Size(197, 17)
        Me.EnterTempCorrectionFactorRadiobutton.TabIndex = 7
        Me.EnterTempCorrectionFactorRadiobutton.Text = "Enter Temperature Correction Factor"
        Me.EnterTempCorrectionFactorRadiobutton.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.Color.Red
        Me.Label89.Location = New System.Drawing.Point(10, 68)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(537, 13)
        Me.Label89.TabIndex = 6
        Me.Label89.Text = "Note: The estimated correction factor is only true for any exchanger with an EVEN" & _
    " NUMBER OF TUBE PASSES"
        '
        'EstTempCorrectionFactorRadiobuton
        '
        Me.EstTempCorrectionFactorRadiobuton.AutoSize = True
        Me.EstTempCorrectionFactorRadiobuton.Location = New System.Drawing.Point(9, 45)
        Me.EstTempCorrectionFactorRadiobuton.Name = "EstTempCorrectionFactorRadiobuton"
        Me.EstTempCorrectionFactorRadiobuton.Size = New System.Drawing.Size(212, 17)
        Me.EstTempCorrectionFactorRadiobuton.TabIndex = 5
        Me.EstTempCorrectionFactorRadiobuton.Text = "Estimate Temperature Correction Factor"
        Me.EstTempCorrectionFactorRadiobuton.UseVisualStyleBackColor = True
        '
        'SLabel
        '
        Me.SLabel.AutoSize = True
        Me.SLabel.Location = New System.Drawing.Point(487, 16)
        Me.SLabel.Name = "SLabel"
        Me.SLabel.Size = New System.Drawing.Size(13, 13)
        Me.SLabel.TabIndex = 4
        Me.SLabel.Text = "0"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(456, 16)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(26, 13)
        Me.Label88.TabIndex = 3
        Me.Label88.Text = "S = "
        '
        'RLabel
        '
        Me.RLabel.AutoSize = True
        Me.RLabel.Location = New System.Drawing.Point(409, 16)
        Me.RLabel.Name = "RLabel"
        Me.RLabel.Size = New System.Drawing.Size(13, 13)
        Me.RLabel.TabIndex = 2
        Me.RLabel.Text = "0"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(376, 16)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(27, 13)
        Me.Label87.TabIndex = 1
        Me.Label87.Text = "R = "
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.ForeColor = System.Drawing.Color.DarkRed
        Me.Label186.Location = New System.Drawing.Point(6, 16)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(357, 13)
        Me.Label186.TabIndex = 0
        Me.Label186.Text = "Use R and S values to find the temperature correction factor from literature"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CLUnitLabel)
        Me.GroupBox10.Controls.Add(Me.CLLabel)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.TriangularPictureBox)
        Me.GroupBox10.Controls.Add(Me.SqPictureBox)
        Me.GroupBox10.Controls.Add(Me.AddTubetoUserDBButton)
        Me.GroupBox10.Controls.Add(Me.LengthTipLabel)
        Me.GroupBox10.Controls.Add(Me.BWGLabel)
        Me.GroupBox10.Controls.Add(Me.SPSLabel)
        Me.GroupBox10.Controls.Add(Me.TubeArrangementCombo)
        Me.GroupBox10.Controls.Add(Me.TubeThicknessUnitLabel1)
        Me.GroupBox10.Controls.Add(Me.TubeThicknessText)
        Me.GroupBox10.Controls.Add(Me.BWGText)
        Me.GroupBox10.Controls.Add(Me.Label181)
        Me.GroupBox10.Controls.Add(Me.Label78)
        Me.GroupBox10.Controls.Add(Me.Label76)
        Me.GroupBox10.Controls.Add(Me.IDUnitLabel)
        Me.GroupBox10.Controls.Add(Me.LUnitLabel)
        Me.GroupBox10.Controls.Add(Me.PtUnitLabel)
        Me.GroupBox10.Controls.Add(Me.ODUnitLabel)
        Me.GroupBox10.Controls.Add(Me.IDText)
        Me.GroupBox10.Controls.Add(Me.LText)
        Me.GroupBox10.Controls.Add(Me.PtText)
        Me.GroupBox10.Controls.Add(Me.ODText)
        Me.GroupBox10.Controls.Add(Me.Label168)
        Me.GroupBox10.Controls.Add(Me.Label75)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 66)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(738, 131)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Tube Size"
        '
        'CLUnitLabel
        '
        Me.CLUnitLabel.AutoSize = True
        Me.CLUnitLabel.Location = New System.Drawing.Point(418, 99)
        Me.CLUnitLabel.Name = "CLUnitLabel"
        Me.CLUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.CLUnitLabel.TabIndex = 50
        Me.CLUnitLabel.Text = "mm"
        '
        'CLLabel
        '
        Me.CLLabel.AutoSize = True
        Me.CLLabel.Location = New System.Drawing.Point(363, 99)
        Me.CLLabel.Name = "CLLabel"
        Me.CLLabel.Size = New System.Drawing.Size(0, 13)
        Me.CLLabel.TabIndex = 49
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(239, 99)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(105, 13)
        Me.Label46.TabIndex = 48
        Me.Label46.Text = "Tube Clearance (CL)"
        '
        'TriangularPictureBox
        '
        Me.TriangularPictureBox.Image = My.Resources.Resources.triangular_pt
        Me.TriangularPictureBox.Location = New System.Drawing.Point(567, 10)
        Me.TriangularPictureBox.Name = "TriangularPictureBox"
        Me.TriangularPictureBox.Size = New System.Drawing.Size(167, 113)
        Me.TriangularPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TriangularPictureBox.TabIndex = 25
        Me.TriangularPictureBox.TabStop = False
        Me.TriangularPictureBox.Visible = False
        '
        'SqPictureBox
        '
        Me.SqPictureBox.Image = My.Resources.Resources.square_pt
        Me.SqPictureBox.Location = New System.Drawing.Point(549, 10)
        Me.SqPictureBox.Name = "SqPictureBox"
        Me.SqPictureBox.Size = New System.Drawing.Size(183, 108)
        Me.SqPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SqPictureBox.TabIndex = 47
        Me.SqPictureBox.TabStop = False
        Me.SqPictureBox.Visible = False
        '
        'BWGLabel
        '
        Me.BWGLabel.AutoSize = True
        Me.BWGLabel.BackColor = System.Drawing.Color.Red
        Me.BWGLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BWGLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BWGLabel.ForeColor = System.Drawing.Color.White
        Me.BWGLabel.Location = New System.Drawing.Point(418, 19)
        Me.BWGLabel.Name = "BWGLabel"
        Me.BWGLabel.Size = New System.Drawing.Size(30, 12)
        Me.BWGLabel.TabIndex = 44
        Me.BWGLabel.Text = "BWG"
        '
        'SPSLabel
        '
        Me.SPSLabel.BackColor = System.Drawing.Color.Red
        Me.SPSLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SPSLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SPSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPSLabel.ForeColor = System.Drawing.Color.White
        Me.SPSLabel.Location = New System.Drawing.Point(478, 78)
        Me.SPSLabel.Name = "SPSLabel"
        Me.SPSLabel.Size = New System.Drawing.Size(56, 40)
        Me.SPSLabel.TabIndex = 23
        Me.SPSLabel.Text = "Standard pipe sizes"
        Me.SPSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TubeArrangementCombo
        '
        Me.TubeArrangementCombo.FormattingEnabled = True
        Me.TubeArrangementCombo.Items.AddRange(New Object() {"Triangular", "Square"})
        Me.TubeArrangementCombo.Location = New System.Drawing.Point(126, 17)
        Me.TubeArrangementCombo.Name = "TubeArrangementCombo"
        Me.TubeArrangementCombo.Size = New System.Drawing.Size(78, 21)
        Me.TubeArrangementCombo.TabIndex = 19
        Me.TubeArrangementCombo.Text = "Square"
        '
        'TubeThicknessUnitLabel1
        '
        Me.TubeThicknessUnitLabel1.AutoSize = True
        Me.TubeThicknessUnitLabel1.ForeColor = System.Drawing.Color.Black
        Me.TubeThicknessUnitLabel1.Location = New System.Drawing.Point(418, 46)
        Me.TubeThicknessUnitLabel1.Name = "TubeThicknessUnitLabel1"
        Me.TubeThicknessUnitLabel1.Size = New System.Drawing.Size(23, 13)
        Me.TubeThicknessUnitLabel1.TabIndex = 18
        Me.TubeThicknessUnitLabel1.Text = "mm"
        '
        'TubeThicknessText
        '
        Me.TubeThicknessText.BackColor = System.Drawing.Color.White
        Me.TubeThicknessText.Location = New System.Drawing.Point(349, 43)
        Me.TubeThicknessText.Name = "TubeThicknessText"
        Me.TubeThicknessText.ReadOnly = True
        Me.TubeThicknessText.Size = New System.Drawing.Size(63, 20)
        Me.TubeThicknessText.TabIndex = 16
        Me.TubeThicknessText.Tag = "x"
        Me.TubeThicknessText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BWGText
        '
        Me.BWGText.BackColor = System.Drawing.Color.White
        Me.BWGText.Location = New System.Drawing.Point(349, 16)
        Me.BWGText.Name = "BWGText"
        Me.BWGText.ReadOnly = True
        Me.BWGText.Size = New System.Drawing.Size(63, 20)
        Me.BWGText.TabIndex = 15
        Me.BWGText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Location = New System.Drawing.Point(6, 22)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(95, 13)
        Me.Label181.TabIndex = 14
        Me.Label181.Text = "Tube Arrangement"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(239, 45)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(100, 13)
        Me.Label78.TabIndex = 13
        Me.Label78.Text = "Tube Thickness (T)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(239, 19)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(33, 13)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "BWG"
        '
        'IDUnitLabel
        '
        Me.IDUnitLabel.AutoSize = True
        Me.IDUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.IDUnitLabel.Location = New System.Drawing.Point(195, 99)
        Me.IDUnitLabel.Name = "IDUnitLabel"
        Me.IDUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.IDUnitLabel.TabIndex = 11
        Me.IDUnitLabel.Text = "mm"
        '
        'LUnitLabel
        '
        Me.LUnitLabel.AutoSize = True
        Me.LUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.LUnitLabel.Location = New System.Drawing.Point(418, 74)
        Me.LUnitLabel.Name = "LUnitLabel"
        Me.LUnitLabel.Size = New System.Drawing.Size(15, 13)
        Me.LUnitLabel.TabIndex = 10
        Me.LUnitLabel.Text = "m"
        '
        'PtUnitLabel
        '
        Me.PtUnitLabel.AutoSize = True
        Me.PtUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.PtUnitLabel.Location = New System.Drawing.Point(195, 74)
        Me.PtUnitLabel.Name = "PtUnitLabel"
        Me.PtUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.PtUnitLabel.TabIndex = 9
        Me.PtUnitLabel.Text = "mm"
        '
        'ODUnitLabel
        '
        Me.ODUnitLabel.AutoSize = True
        Me.ODUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ODUnitLabel.Location = New System.Drawing.Point(195, 47)
        Me.ODUnitLabel.Name = "ODUnitLabel"
        Me.ODUnitLabel.Size = New System.Drawing.Size(23, 13)
        Me.ODUnitLabel.TabIndex = 8
        Me.ODUnitLabel.Text = "mm"
        '
        'IDText
        '
        Me.IDText.BackColor = System.Drawing.SystemColors.Control
        Me.IDText.Enabled = False
        Me.IDText.Location = New System.Drawing.Point(126, 96)
        Me.IDText.Name = "IDText"
        Me.IDText.Size = New System.Drawing.Size(63, 20)
        Me.IDText.TabIndex = 7
        Me.IDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LText
        '
        Me.LText.BackColor = System.Drawing.Color.White
        Me.LText.Location = New System.Drawing.Point(349, 69)
        Me.LText.Name = "LText"
        Me.LText.ReadOnly = True
        Me.LText.Size = New System.Drawing.Size(63, 20)
        Me.LText.TabIndex = 6
        Me.LText.Tag = "x"
        Me.LText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PtText
        '
        Me.PtText.BackColor = System.Drawing.Color.White
        Me.PtText.Location = New System.Drawing.Point(126, 70)
        Me.PtText.Name = "PtText"
        Me.PtText.ReadOnly = True
        Me.PtText.Size = New System.Drawing.Size(63, 20)
        Me.PtText.TabIndex = 5
        Me.PtText.Tag = "x"
        Me.PtText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ODText
        '
        Me.ODText.BackColor = System.Drawing.Color.White
        Me.ODText.Location = New System.Drawing.Point(126, 44)
        Me.ODText.Name = "ODText"
        Me.ODText.ReadOnly = True
        Me.ODText.Size = New System.Drawing.Size(63, 20)
        Me.ODText.TabIndex = 4
        Me.ODText.Tag = "x"
        Me.ODText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Location = New System.Drawing.Point(6, 101)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(102, 13)
        Me.Label168.TabIndex = 3
        Me.Label168.Text = "Inside Diameter (Di) "
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(239, 72)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(83, 13)
        Me.Label75.TabIndex = 2
        Me.Label75.Text = "Tube Length (L)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(6, 74)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(50, 13)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "Pitch (Pt)"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(6, 47)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(116, 13)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "Outside Diameter (OD) "
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.LMTUntiLabel)
        Me.GroupBox11.Controls.Add(Me.LMTDLabel)
        Me.GroupBox11.Controls.Add(Me.CoCurrentFlowRadiobutton)
        Me.GroupBox11.Controls.Add(Me.Label85)
        Me.GroupBox11.Controls.Add(Me.CounterCurrentFlowRadiobutton)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 200)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(738, 75)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Log Mean Temperature Difference"
        '
        'LMTUntiLabel
        '
        Me.LMTUntiLabel.AutoSize = True
        Me.LMTUntiLabel.ForeColor = System.Drawing.Color.Black
        Me.LMTUntiLabel.Location = New System.Drawing.Point(399, 51)
        Me.LMTUntiLabel.Name = "LMTUntiLabel"
        Me.LMTUntiLabel.Size = New System.Drawing.Size(10, 13)
        Me.LMTUntiLabel.TabIndex = 24
        Me.LMTUntiLabel.Text = "-"
        '
        'LMTDLabel
        '
        Me.LMTDLabel.AutoSize = True
        Me.LMTDLabel.ForeColor = System.Drawing.Color.Black
        Me.LMTDLabel.Location = New System.Drawing.Point(325, 51)
        Me.LMTDLabel.Name = "LMTDLabel"
        Me.LMTDLabel.Size = New System.Drawing.Size(10, 13)
        Me.LMTDLabel.TabIndex = 2
        Me.LMTDLabel.Text = "-"
        '
        'CoCurrentFlowRadiobutton
        '
        Me.CoCurrentFlowRadiobutton.AutoSize = True
        Me.CoCurrentFlowRadiobutton.ForeColor = System.Drawing.Color.Black
        Me.CoCurrentFlowRadiobutton.Location = New System.Drawing.Point(6, 51)
        Me.CoCurrentFlowRadiobutton.Name = "CoCurrentFlowRadiobutton"
        Me.CoCurrentFlowRadiobutton.Size = New System.Drawing.Size(100, 17)
        Me.CoCurrentFlowRadiobutton.TabIndex = 1
        Me.CoCurrentFlowRadiobutton.Text = "Co-Current Flow"
        Me.CoCurrentFlowRadiobutton.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(265, 51)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(49, 13)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "LMTD = "
        '
        'CounterCurrentFlowRadiobutton
        '
        Me.CounterCurrentFlowRadiobutton.AutoSize = True
        Me.CounterCurrentFlowRadiobutton.Checked = True
        Me.CounterCurrentFlowRadiobutton.ForeColor = System.Drawing.Color.Black
        Me.CounterCurrentFlowRadiobutton.Location = New System.Drawing.Point(6, 28)
        Me.CounterCurrentFlowRadiobutton.Name = "CounterCurrentFlowRadiobutton"
        Me.CounterCurrentFlowRadiobutton.Size = New System.Drawing.Size(124, 17)
        Me.CounterCurrentFlowRadiobutton.TabIndex = 0
        Me.CounterCurrentFlowRadiobutton.TabStop = True
        Me.CounterCurrentFlowRadiobutton.Text = "Counter Current Flow"
        Me.CounterCurrentFlowRadiobutton.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TubePassesText)
        Me.GroupBox8.Controls.Add(Me.ShellPassesText)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.Label164)
        Me.GroupBox8.Location = New System.Drawing.Point(267, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(479, 54)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Exchanger Layout"
        '
        'TubePassesText
        '
        Me.TubePassesText.BackColor = System.Drawing.Color.White
        Me.TubePassesText.Location = New System.Drawing.Point(334, 24)
        Me.TubePassesText.Name = "TubePassesText"
        Me.TubePassesText.ReadOnly = True
        Me.TubePassesText.Size = New System.Drawing.Size(39, 20)
        Me.TubePassesText.TabIndex = 3
        Me.TubePassesText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShellPassesText
        '
        Me.ShellPassesText.BackColor = System.Drawing.Color.White
        Me.ShellPassesText.Location = New System.Drawing.Point(120, 24)
        Me.ShellPassesText.Name = "ShellPassesText"
        Me.ShellPassesText.ReadOnly = True
        Me.ShellPassesText.Size = New System.Drawing.Size(39, 20)
        Me.ShellPassesText.TabIndex = 2
        Me.ShellPassesText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(218, 27)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(110, 13)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "No. of Tube Passes ="
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(6, 27)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(108, 13)
        Me.Label164.TabIndex = 0
        Me.Label164.Text = "No. of Shell Passes ="
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ExchangerTypeCombo)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(253, 54)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Exchanger Type"
        '
        'ExchangerTypeCombo
        '
        Me.ExchangerTypeCombo.FormattingEnabled = True
        Me.ExchangerTypeCombo.Items.AddRange(New Object() {"Fixed-tube plate", "U-tube", "Split-ring Floating Head", "Pull-through Floating Head", "Outside Packed Head"})
        Me.ExchangerTypeCombo.Location = New System.Drawing.Point(6, 19)
        Me.ExchangerTypeCombo.Name = "ExchangerTypeCombo"
        Me.ExchangerTypeCombo.Size = New System.Drawing.Size(241, 21)
        Me.ExchangerTypeCombo.TabIndex = 0
        '
        'CalculateButton2
        '
        Me.CalculateButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton2.ForeColor = System.Drawing.Color.Black
        Me.CalculateButton2.Image = CType(resources.GetObject("CalculateButton2.Image"), System.Drawing.Image)
        Me.CalculateButton2.Location = New System.Drawing.Point(694, 452)
        Me.CalculateButton2.Name = "CalculateButton2"
        Me.CalculateButton2.Size = New System.Drawing.Size(50, 50)
        Me.CalculateButton2.TabIndex = 24
        Me.CalculateButton2.Text = "2"
        Me.CalculateButton2.UseVisualStyleBackColor = True
        '
        'Step3
        '
        Me.Step3.Controls.Add(Me.B2Button)
        Me.Step3.Controls.Add(Me.N3Button)
        Me.Step3.Controls.Add(Me.GroupBox41)
        Me.Step3.Controls.Add(Me.TempGroupBox)
        Me.Step3.Controls.Add(Me.GroupBox6)
        Me.Step3.Controls.Add(Me.GroupBox5)
        Me.Step3.Controls.Add(Me.CalcButton3)
        Me.Step3.Location = New System.Drawing.Point(4, 22)
        Me.Step3.Name = "Step3"
        Me.Step3.Padding = New System.Windows.Forms.Padding(3)
        Me.Step3.Size = New System.Drawing.Size(748, 507)
        Me.Step3.TabIndex = 2
        Me.Step3.Text = "Step 3"
        Me.Step3.UseVisualStyleBackColor = True
        '
        'B2Button
        '
        Me.B2Button.Image = CType(resources.GetObject("B2Button.Image"), System.Drawing.Image)
        Me.B2Button.Location = New System.Drawing.Point(349, 478)
        Me.B2Button.Name = "B2Button"
        Me.B2Button.Size = New System.Drawing.Size(49, 23)
        Me.B2Button.TabIndex = 10
        Me.B2Button.UseVisualStyleBackColor = True
        '
        'N3Button
        '
        Me.N3Button.Image = CType(resources.GetObject("N3Button.Image"), System.Drawing.Image)
        Me.N3Button.Location = New System.Drawing.Point(404, 478)
        Me.N3Button.Name = "N3Button"
        Me.N3Button.Size = New System.Drawing.Size(49, 23)
        Me.N3Button.TabIndex = 9
        Me.N3Button.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.TwUnitLabel)
        Me.GroupBox41.Controls.Add(Me.TwLabel)
        Me.GroupBox41.Controls.Add(Me.Label150)
        Me.GroupBox41.ForeColor = System.Drawing.Color.Black
        Me.GroupBox41.Location = New System.Drawing.Point(404, 305)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(332, 44)
        Me.GroupBox41.TabIndex = 8
        Me.GroupBox41.TabStop = False
        '
        'TwUnitLabel
        '
        Me.TwUnitLabel.AutoSize = True
        Me.TwUnitLabel.Location = New System.Drawing.Point(247, 16)
        Me.TwUnitLabel.Name = "TwUnitLabel"
        Me.TwUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.TwUnitLabel.TabIndex = 2
        Me.TwUnitLabel.Text = "-"
        '
        'TwLabel
        '
        Me.TwLabel.AutoSize = True
        Me.TwLabel.Location = New System.Drawing.Point(202, 16)
        Me.TwLabel.Name = "TwLabel"
        Me.TwLabel.Size = New System.Drawing.Size(10, 13)
        Me.TwLabel.TabIndex = 1
        Me.TwLabel.Text = "-"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(5, 16)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(119, 13)
        Me.Label150.TabIndex = 0
        Me.Label150.Text = "Tube Wall Temperature"
        '
        'TempGroupBox
        '
        Me.TempGroupBox.Controls.Add(Me.ShellSideUnknownTempLabel)
        Me.TempGroupBox.Controls.Add(Me.S_UnknownTempLabel)
        Me.TempGroupBox.Controls.Add(Me.T_UnknownTempUnitLabel)
        Me.TempGroupBox.Controls.Add(Me.T_UnknownTempLabel)
        Me.TempGroupBox.Controls.Add(Me.TubeSideUnknownTempLabel)
        Me.TempGroupBox.Controls.Add(Me.S_UnknowTempUnitLabel)
        Me.TempGroupBox.Location = New System.Drawing.Point(404, 355)
        Me.TempGroupBox.Name = "TempGroupBox"
        Me.TempGroupBox.Size = New System.Drawing.Size(332, 90)
        Me.TempGroupBox.TabIndex = 7
        Me.TempGroupBox.TabStop = False
        Me.TempGroupBox.Visible = False
        '
        'ShellSideUnknownTempLabel
        '
        Me.ShellSideUnknownTempLabel.AutoSize = True
        Me.ShellSideUnknownTempLabel.ForeColor = System.Drawing.Color.Black
        Me.ShellSideUnknownTempLabel.Location = New System.Drawing.Point(5, 16)
        Me.ShellSideUnknownTempLabel.Name = "ShellSideUnknownTempLabel"
        Me.ShellSideUnknownTempLabel.Size = New System.Drawing.Size(166, 13)
        Me.ShellSideUnknownTempLabel.TabIndex = 13
        Me.ShellSideUnknownTempLabel.Text = "Shell Side Unknown Temperature"
        Me.ShellSideUnknownTempLabel.Visible = False
        '
        'S_UnknownTempLabel
        '
        Me.S_UnknownTempLabel.AutoSize = True
        Me.S_UnknownTempLabel.ForeColor = System.Drawing.Color.Black
        Me.S_UnknownTempLabel.Location = New System.Drawing.Point(202, 16)
        Me.S_UnknownTempLabel.Name = "S_UnknownTempLabel"
        Me.S_UnknownTempLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_UnknownTempLabel.TabIndex = 14
        Me.S_UnknownTempLabel.Text = "-"
        Me.S_UnknownTempLabel.Visible = False
        '
        'T_UnknownTempUnitLabel
        '
        Me.T_UnknownTempUnitLabel.AutoSize = True
        Me.T_UnknownTempUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_UnknownTempUnitLabel.Location = New System.Drawing.Point(247, 44)
        Me.T_UnknownTempUnitLabel.Name = "T_UnknownTempUnitLabel"
        Me.T_UnknownTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_UnknownTempUnitLabel.TabIndex = 17
        Me.T_UnknownTempUnitLabel.Text = "-"
        Me.T_UnknownTempUnitLabel.Visible = False
        '
        'T_UnknownTempLabel
        '
        Me.T_UnknownTempLabel.AutoSize = True
        Me.T_UnknownTempLabel.ForeColor = System.Drawing.Color.Black
        Me.T_UnknownTempLabel.Location = New System.Drawing.Point(202, 44)
        Me.T_UnknownTempLabel.Name = "T_UnknownTempLabel"
        Me.T_UnknownTempLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_UnknownTempLabel.TabIndex = 16
        Me.T_UnknownTempLabel.Text = "-"
        Me.T_UnknownTempLabel.Visible = False
        '
        'TubeSideUnknownTempLabel
        '
        Me.TubeSideUnknownTempLabel.AutoSize = True
        Me.TubeSideUnknownTempLabel.ForeColor = System.Drawing.Color.Black
        Me.TubeSideUnknownTempLabel.Location = New System.Drawing.Point(5, 44)
        Me.TubeSideUnknownTempLabel.Name = "TubeSideUnknownTempLabel"
        Me.TubeSideUnknownTempLabel.Size = New System.Drawing.Size(168, 13)
        Me.TubeSideUnknownTempLabel.TabIndex = 14
        Me.TubeSideUnknownTempLabel.Text = "Tube Side Unknown Temperature"
        Me.TubeSideUnknownTempLabel.Visible = False
        '
        'S_UnknowTempUnitLabel
        '
        Me.S_UnknowTempUnitLabel.AutoSize = True
        Me.S_UnknowTempUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_UnknowTempUnitLabel.Location = New System.Drawing.Point(247, 16)
        Me.S_UnknowTempUnitLabel.Name = "S_UnknowTempUnitLabel"
        Me.S_UnknowTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_UnknowTempUnitLabel.TabIndex = 15
        Me.S_UnknowTempUnitLabel.Text = "-"
        Me.S_UnknowTempUnitLabel.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox39)
        Me.GroupBox6.Controls.Add(Me.UassUnitLabel)
        Me.GroupBox6.Controls.Add(Me.UassText)
        Me.GroupBox6.Controls.Add(Me.Label162)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(723, 293)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Assumed Overall Heat Transfer Coefficient"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label10)
        Me.GroupBox39.Controls.Add(Me.DataGridView1)
        Me.GroupBox39.Controls.Add(Me.Data5LoadButton)
        Me.GroupBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox39.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox39.Location = New System.Drawing.Point(7, 68)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(710, 217)
        Me.GroupBox39.TabIndex = 2
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Select a Fluid"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 185)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(246, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Values in English Units are converted from SI Units"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(6, 19)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Size = New System.Drawing.Size(695, 160)
        Me.DataGridView1.TabIndex = 44
        '
        'UassUnitLabel
        '
        Me.UassUnitLabel.AutoSize = True
        Me.UassUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.UassUnitLabel.Location = New System.Drawing.Point(336, 31)
        Me.UassUnitLabel.Name = "UassUnitLabel"
        Me.UassUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.UassUnitLabel.TabIndex = 10
        Me.UassUnitLabel.Text = "-"
        '
        'UassText
        '
        Me.UassText.BackColor = System.Drawing.Color.White
        Me.UassText.Location = New System.Drawing.Point(192, 28)
        Me.UassText.Name = "UassText"
        Me.UassText.ReadOnly = True
        Me.UassText.Size = New System.Drawing.Size(64, 20)
        Me.UassText.TabIndex = 11
        Me.UassText.Tag = "x"
        Me.UassText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(18, 41)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(37, 13)
        Me.Label162.TabIndex = 10
        Me.Label162.Text = "o,ass"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(6, 28)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(63, 13)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "U          ="
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.SpecifyQRadioButton)
        Me.GroupBox5.Controls.Add(Me.CalculateQRadioButton)
        Me.GroupBox5.Controls.Add(Me.EnterQTextBox)
        Me.GroupBox5.Controls.Add(Me.EnterQLabel)
        Me.GroupBox5.Controls.Add(Me.QAmendedUnitLabel)
        Me.GroupBox5.Controls.Add(Me.QAmendedLabel)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.AmendQText)
        Me.GroupBox5.Controls.Add(Me.AmendQCheck)
        Me.GroupBox5.Controls.Add(Me.QUnitLabel)
        Me.GroupBox5.Controls.Add(Me.QLabel)
        Me.GroupBox5.Controls.Add(Me.QcalcLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 305)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(385, 140)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Duty (Q)"
        '
        'SpecifyQRadioButton
        '
        Me.SpecifyQRadioButton.AutoCheck = False
        Me.SpecifyQRadioButton.AutoSize = True
        Me.SpecifyQRadioButton.Location = New System.Drawing.Point(192, 20)
        Me.SpecifyQRadioButton.Name = "SpecifyQRadioButton"
        Me.SpecifyQRadioButton.Size = New System.Drawing.Size(77, 17)
        Me.SpecifyQRadioButton.TabIndex = 13
        Me.SpecifyQRadioButton.Text = "Specify (Q)"
        Me.SpecifyQRadioButton.UseVisualStyleBackColor = True
        Me.SpecifyQRadioButton.Visible = False
        '
        'CalculateQRadioButton
        '
        Me.CalculateQRadioButton.AutoCheck = False
        Me.CalculateQRadioButton.AutoSize = True
        Me.CalculateQRadioButton.Checked = True
        Me.CalculateQRadioButton.Location = New System.Drawing.Point(7, 20)
        Me.CalculateQRadioButton.Name = "CalculateQRadioButton"
        Me.CalculateQRadioButton.Size = New System.Drawing.Size(86, 17)
        Me.CalculateQRadioButton.TabIndex = 12
        Me.CalculateQRadioButton.TabStop = True
        Me.CalculateQRadioButton.Text = "Calculate (Q)"
        Me.CalculateQRadioButton.UseVisualStyleBackColor = True
        Me.CalculateQRadioButton.Visible = False
        '
        'EnterQTextBox
        '
        Me.EnterQTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnterQTextBox.Enabled = False
        Me.EnterQTextBox.Location = New System.Drawing.Point(50, 43)
        Me.EnterQTextBox.Name = "EnterQTextBox"
        Me.EnterQTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EnterQTextBox.TabIndex = 11
        Me.EnterQTextBox.Tag = "x"
        Me.EnterQTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnterQLabel
        '
        Me.EnterQLabel.AutoSize = True
        Me.EnterQLabel.Enabled = False
        Me.EnterQLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterQLabel.Location = New System.Drawing.Point(6, 46)
        Me.EnterQLabel.Name = "EnterQLabel"
        Me.EnterQLabel.Size = New System.Drawing.Size(27, 13)
        Me.EnterQLabel.TabIndex = 10
        Me.EnterQLabel.Text = "Q= "
        '
        'QAmendedUnitLabel
        '
        Me.QAmendedUnitLabel.AutoSize = True
        Me.QAmendedUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.QAmendedUnitLabel.Location = New System.Drawing.Point(336, 117)
        Me.QAmendedUnitLabel.Name = "QAmendedUnitLabel"
        Me.QAmendedUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.QAmendedUnitLabel.TabIndex = 9
        Me.QAmendedUnitLabel.Text = "-"
        '
        'QAmendedLabel
        '
        Me.QAmendedLabel.AutoSize = True
        Me.QAmendedLabel.ForeColor = System.Drawing.Color.Black
        Me.QAmendedLabel.Location = New System.Drawing.Point(35, 117)
        Me.QAmendedLabel.Name = "QAmendedLabel"
        Me.QAmendedLabel.Size = New System.Drawing.Size(10, 13)
        Me.QAmendedLabel.TabIndex = 8
        Me.QAmendedLabel.Text = "-"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(6, 117)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 13)
        Me.Label58.TabIndex = 7
        Me.Label58.Text = "Q="
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(230, 94)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 13)
        Me.Label52.TabIndex = 5
        Me.Label52.Text = "%"
        '
        'AmendQText
        '
        Me.AmendQText.BackColor = System.Drawing.Color.White
        Me.AmendQText.Location = New System.Drawing.Point(192, 91)
        Me.AmendQText.Name = "AmendQText"
        Me.AmendQText.ReadOnly = True
        Me.AmendQText.Size = New System.Drawing.Size(32, 20)
        Me.AmendQText.TabIndex = 4
        Me.AmendQText.Tag = "x"
        Me.AmendQText.Text = "10"
        Me.AmendQText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmendQCheck
        '
        Me.AmendQCheck.AutoCheck = False
        Me.AmendQCheck.AutoSize = True
        Me.AmendQCheck.ForeColor = System.Drawing.Color.Black
        Me.AmendQCheck.Location = New System.Drawing.Point(9, 93)
        Me.AmendQCheck.Name = "AmendQCheck"
        Me.AmendQCheck.Size = New System.Drawing.Size(177, 17)
        Me.AmendQCheck.TabIndex = 3
        Me.AmendQCheck.Text = "Check to Amend Duty for losses"
        Me.AmendQCheck.UseVisualStyleBackColor = True
        '
        'QUnitLabel
        '
        Me.QUnitLabel.AutoSize = True
        Me.QUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.QUnitLabel.Location = New System.Drawing.Point(336, 70)
        Me.QUnitLabel.Name = "QUnitLabel"
        Me.QUnitLabel.Size = New System.Drawing.Size(24, 13)
        Me.QUnitLabel.TabIndex = 2
        Me.QUnitLabel.Text = "kW"
        '
        'QLabel
        '
        Me.QLabel.AutoSize = True
        Me.QLabel.ForeColor = System.Drawing.Color.Black
        Me.QLabel.Location = New System.Drawing.Point(47, 70)
        Me.QLabel.Name = "QLabel"
        Me.QLabel.Size = New System.Drawing.Size(10, 13)
        Me.QLabel.TabIndex = 1
        Me.QLabel.Text = "-"
        '
        'QcalcLabel
        '
        Me.QcalcLabel.AutoSize = True
        Me.QcalcLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcalcLabel.ForeColor = System.Drawing.Color.Black
        Me.QcalcLabel.Location = New System.Drawing.Point(6, 70)
        Me.QcalcLabel.Name = "QcalcLabel"
        Me.QcalcLabel.Size = New System.Drawing.Size(23, 13)
        Me.QcalcLabel.TabIndex = 0
        Me.QcalcLabel.Text = "Q="
        '
        'CalcButton3
        '
        Me.CalcButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton3.ForeColor = System.Drawing.Color.Black
        Me.CalcButton3.Image = CType(resources.GetObject("CalcButton3.Image"), System.Drawing.Image)
        Me.CalcButton3.Location = New System.Drawing.Point(692, 451)
        Me.CalcButton3.Name = "CalcButton3"
        Me.CalcButton3.Size = New System.Drawing.Size(50, 50)
        Me.CalcButton3.TabIndex = 6
        Me.CalcButton3.Text = "1"
        Me.CalcButton3.UseVisualStyleBackColor = True
        '
        'Step2
        '
        Me.Step2.Controls.Add(Me.B1Button)
        Me.Step2.Controls.Add(Me.N2Button)
        Me.Step2.Controls.Add(Me.GroupBox2)
        Me.Step2.Controls.Add(Me.GroupBox4)
        Me.Step2.Location = New System.Drawing.Point(4, 22)
        Me.Step2.Name = "Step2"
        Me.Step2.Padding = New System.Windows.Forms.Padding(3)
        Me.Step2.Size = New System.Drawing.Size(748, 507)
        Me.Step2.TabIndex = 1
        Me.Step2.Text = "Step 2"
        Me.Step2.UseVisualStyleBackColor = True
        '
        'B1Button
        '
        Me.B1Button.Image = CType(resources.GetObject("B1Button.Image"), System.Drawing.Image)
        Me.B1Button.Location = New System.Drawing.Point(339, 478)
        Me.B1Button.Name = "B1Button"
        Me.B1Button.Size = New System.Drawing.Size(49, 23)
        Me.B1Button.TabIndex = 4
        Me.B1Button.UseVisualStyleBackColor = True
        '
        'N2Button
        '
        Me.N2Button.Image = CType(resources.GetObject("N2Button.Image"), System.Drawing.Image)
        Me.N2Button.Location = New System.Drawing.Point(394, 478)
        Me.N2Button.Name = "N2Button"
        Me.N2Button.Size = New System.Drawing.Size(49, 23)
        Me.N2Button.TabIndex = 3
        Me.N2Button.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label94)
        Me.GroupBox2.Controls.Add(Me.T_TempUnitCombo)
        Me.GroupBox2.Controls.Add(Me.CalcTubeSideFlowCheck)
        Me.GroupBox2.Controls.Add(Me.T_AverageTempLabel)
        Me.GroupBox2.Controls.Add(Me.Label130)
        Me.GroupBox2.Controls.Add(Me.T_FlowRateUnitCombo)
        Me.GroupBox2.Controls.Add(Me.T_FlowRateText)
        Me.GroupBox2.Controls.Add(Me.T_typeLabel)
        Me.GroupBox2.Controls.Add(Me.T_CalcT2Check)
        Me.GroupBox2.Controls.Add(Me.T_CalcT1Check)
        Me.GroupBox2.Controls.Add(Me.T_T2Text)
        Me.GroupBox2.Controls.Add(Me.T_T1Text)
        Me.GroupBox2.Controls.Add(Me.Label9)
    End Sub

End Class
