Partial Class rate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label12)
        Me.GroupBox19.Controls.Add(Me.T_TubeArrangementTextbox)
        Me.GroupBox19.Controls.Add(Me.Label70)
        Me.GroupBox19.Controls.Add(Me.T_ODTextbox)
        Me.GroupBox19.Controls.Add(Me.T_ODUnitLabel)
        Me.GroupBox19.Controls.Add(Me.Label74)
        Me.GroupBox19.Controls.Add(Me.T_PtTextbox)
        Me.GroupBox19.Controls.Add(Me.T_PtUnitLabel)
        Me.GroupBox19.Controls.Add(Me.Label168)
        Me.GroupBox19.Controls.Add(Me.T_DITextbox)
        Me.GroupBox19.Controls.Add(Me.T_DIUnitLabel)
        Me.GroupBox19.Controls.Add(Me.T_IDUnitLabel)
        Me.GroupBox19.Controls.Add(Me.Label13)
        Me.GroupBox19.Controls.Add(Me.T_NoofTubesTextbox)
        Me.GroupBox19.Controls.Add(Me.Label6)
        Me.GroupBox19.Controls.Add(Me.T_BWGTextbox)
        Me.GroupBox19.Controls.Add(Me.BWGLabel)
        Me.GroupBox19.Controls.Add(Me.Label78)
        Me.GroupBox19.Controls.Add(Me.T_TubeThicknessTextbox)
        Me.GroupBox19.Controls.Add(Me.T_TubeThicknessUnitLAbel)
        Me.GroupBox19.Controls.Add(Me.Label8)
        Me.GroupBox19.Controls.Add(Me.T_LTextbox)
        Me.GroupBox19.Controls.Add(Me.T_LUnitLabel)
        Me.GroupBox19.Controls.Add(Me.Label46)
        Me.GroupBox19.Controls.Add(Me.CLLabel)
        Me.GroupBox19.Controls.Add(Me.CLUnitLabel)
        Me.GroupBox19.Controls.Add(Me.SPSLabel)
        Me.GroupBox19.Controls.Add(Me.AddTubetoUserDBButton)
        Me.GroupBox19.Controls.Add(Me.TriangularPictureBox)
        Me.GroupBox19.Controls.Add(Me.SqPictureBox)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 66)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(736, 160)
        Me.GroupBox19.TabIndex = 2
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Tube Size"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(6, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Tube Arrangement"
        '
        'T_TubeArrangementTextbox
        '
        Me.T_TubeArrangementTextbox.FormattingEnabled = True
        Me.T_TubeArrangementTextbox.Items.AddRange(New Object() {"Triangular", "Square"})
        Me.T_TubeArrangementTextbox.Location = New System.Drawing.Point(132, 17)
        Me.T_TubeArrangementTextbox.Name = "T_TubeArrangementTextbox"
        Me.T_TubeArrangementTextbox.Size = New System.Drawing.Size(78, 21)
        Me.T_TubeArrangementTextbox.TabIndex = 1
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(6, 48)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(136, 13)
        Me.Label70.TabIndex = 2
        Me.Label70.Text = "Outside Diameter (OD) "
        '
        'T_ODTextbox
        '
        Me.T_ODTextbox.BackColor = System.Drawing.Color.White
        Me.T_ODTextbox.Location = New System.Drawing.Point(132, 45)
        Me.T_ODTextbox.Name = "T_ODTextbox"
        Me.T_ODTextbox.ReadOnly = True
        Me.T_ODTextbox.Size = New System.Drawing.Size(63, 20)
        Me.T_ODTextbox.TabIndex = 3
        Me.T_ODTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_ODUnitLabel
        '
        Me.T_ODUnitLabel.AutoSize = True
        Me.T_ODUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_ODUnitLabel.Location = New System.Drawing.Point(201, 48)
        Me.T_ODUnitLabel.Name = "T_ODUnitLabel"
        Me.T_ODUnitLabel.Size = New System.Drawing.Size(16, 13)
        Me.T_ODUnitLabel.TabIndex = 4
        Me.T_ODUnitLabel.Text = "mm"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(6, 75)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(64, 13)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Pitch (Pt)"
        '
        'T_PtTextbox
        '
        Me.T_PtTextbox.BackColor = System.Drawing.Color.White
        Me.T_PtTextbox.Location = New System.Drawing.Point(132, 72)
        Me.T_PtTextbox.Name = "T_PtTextbox"
        Me.T_PtTextbox.ReadOnly = True
        Me.T_PtTextbox.Size = New System.Drawing.Size(63, 20)
        Me.T_PtTextbox.TabIndex = 6
        Me.T_PtTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_PtUnitLabel
        '
        Me.T_PtUnitLabel.AutoSize = True
        Me.T_PtUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_PtUnitLabel.Location = New System.Drawing.Point(201, 75)
        Me.T_PtUnitLabel.Name = "T_PtUnitLabel"
        Me.T_PtUnitLabel.Size = New System.Drawing.Size(16, 13)
        Me.T_PtUnitLabel.TabIndex = 7
        Me.T_PtUnitLabel.Text = "mm"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Location = New System.Drawing.Point(6, 102)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(130, 13)
        Me.Label168.TabIndex = 8
        Me.Label168.Text = "Inside Diameter (Di) "
        '
        'T_DITextbox
        '
        Me.T_DITextbox.BackColor = System.Drawing.SystemColors.Control
        Me.T_DITextbox.Location = New System.Drawing.Point(132, 99)
        Me.T_DITextbox.Name = "T_DITextbox"
        Me.T_DITextbox.ReadOnly = True
        Me.T_DITextbox.Size = New System.Drawing.Size(63, 20)
        Me.T_DITextbox.TabIndex = 9
        Me.T_DITextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_DIUnitLabel
        '
        Me.T_DIUnitLabel.AutoSize = True
        Me.T_DIUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_DIUnitLabel.Location = New System.Drawing.Point(201, 102)
        Me.T_DIUnitLabel.Name = "T_DIUnitLabel"
        Me.T_DIUnitLabel.Size = New System.Drawing.Size(16, 13)
        Me.T_DIUnitLabel.TabIndex = 10
        Me.T_DIUnitLabel.Text = "mm"
        '
        'T_IDUnitLabel
        '
        Me.T_IDUnitLabel.AutoSize = True
        Me.T_IDUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_IDUnitLabel.Location = New System.Drawing.Point(225, 102)
        Me.T_IDUnitLabel.Name = "T_IDUnitLabel"
        Me.T_IDUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_IDUnitLabel.TabIndex = 11
        Me.T_IDUnitLabel.Text = "-"
        Me.T_IDUnitLabel.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(6, 129)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Number of Tubes"
        '
        'T_NoofTubesTextbox
        '
        Me.T_NoofTubesTextbox.BackColor = System.Drawing.Color.White
        Me.T_NoofTubesTextbox.Location = New System.Drawing.Point(132, 126)
        Me.T_NoofTubesTextbox.Name = "T_NoofTubesTextbox"
        Me.T_NoofTubesTextbox.ReadOnly = True
        Me.T_NoofTubesTextbox.Size = New System.Drawing.Size(63, 20)
        Me.T_NoofTubesTextbox.TabIndex = 13
        Me.T_NoofTubesTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(250, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "BWG"
        '
        'T_BWGTextbox
        '
        Me.T_BWGTextbox.BackColor = System.Drawing.Color.White
        Me.T_BWGTextbox.Location = New System.Drawing.Point(365, 19)
        Me.T_BWGTextbox.Name = "T_BWGTextbox"
        Me.T_BWGTextbox.ReadOnly = True
        Me.T_BWGTextbox.Size = New System.Drawing.Size(63, 20)
        Me.T_BWGTextbox.TabIndex = 15
        Me.T_BWGTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BWGLabel
        '
        Me.BWGLabel.AutoSize = True
        Me.BWGLabel.BackColor = System.Drawing.Color.Red
        Me.BWGLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BWGLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BWGLabel.ForeColor = System.Drawing.Color.White
        Me.BWGLabel.Location = New System.Drawing.Point(434, 22)
        Me.BWGLabel.Name = "BWGLabel"
        Me.BWGLabel.Size = New System.Drawing.Size(20, 13)
        Me.BWGLabel.TabIndex = 16
        Me.BWGLabel.Text = "BWG"
        Me.ToolTip1.SetToolTip(Me.BWGLabel, "Click here!")
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(250, 48)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(112, 13)
        Me.Label78.TabIndex = 17
        Me.Label78.Text = "Tube Thickness (T)"
        '
        'T_TubeThicknessTextbox
        '
        Me.T_TubeThicknessTextbox.BackColor = System.Drawing.Color.White
        Me.T_TubeThicknessTextbox.Location = New System.Drawing.Point(365, 45)
        Me.T_TubeThicknessTextbox.Name = "T_TubeThicknessTextbox"
        Me.T_TubeThicknessTextbox.ReadOnly = True
        Me.T_TubeThicknessTextbox.Size = New System.Drawing.Size(63, 20)
        Me.T_TubeThicknessTextbox.TabIndex = 18
        Me.T_TubeThicknessTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_TubeThicknessUnitLAbel
        '
        Me.T_TubeThicknessUnitLAbel.AutoSize = True
        Me.T_TubeThicknessUnitLAbel.ForeColor = System.Drawing.Color.Black
        Me.T_TubeThicknessUnitLAbel.Location = New System.Drawing.Point(434, 48)
        Me.T_TubeThicknessUnitLAbel.Name = "T_TubeThicknessUnitLAbel"
        Me.T_TubeThicknessUnitLAbel.Size = New System.Drawing.Size(16, 13)
        Me.T_TubeThicknessUnitLAbel.TabIndex = 19
        Me.T_TubeThicknessUnitLAbel.Text = "mm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(250, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Tube Length (L)"
        '
        'T_LTextbox
        '
        Me.T_LTextbox.BackColor = System.Drawing.Color.White
        Me.T_LTextbox.Location = New System.Drawing.Point(365, 72)
        Me.T_LTextbox.Name = "T_LTextbox"
        Me.T_LTextbox.ReadOnly = True
        Me.T_LTextbox.Size = New System.Drawing.Size(63, 20)
        Me.T_LTextbox.TabIndex = 21
        Me.T_LTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_LUnitLabel
        '
        Me.T_LUnitLabel.AutoSize = True
        Me.T_LUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_LUnitLabel.Location = New System.Drawing.Point(434, 75)
        Me.T_LUnitLabel.Name = "T_LUnitLabel"
        Me.T_LUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_LUnitLabel.TabIndex = 22
        Me.T_LUnitLabel.Text = "m"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(250, 102)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(118, 13)
        Me.Label46.TabIndex = 23
        Me.Label46.Text = "Tube Clearance (CL)"
        '
        'CLLabel
        '
        Me.CLLabel.AutoSize = True
        Me.CLLabel.Location = New System.Drawing.Point(365, 102)
        Me.CLLabel.Name = "CLLabel"
        Me.CLLabel.Size = New System.Drawing.Size(4, 13)
        Me.CLLabel.TabIndex = 24
        Me.CLLabel.Text = ""
        '
        'CLUnitLabel
        '
        Me.CLUnitLabel.AutoSize = True
        Me.CLUnitLabel.Location = New System.Drawing.Point(434, 102)
        Me.CLUnitLabel.Name = "CLUnitLabel"
        Me.CLUnitLabel.Size = New System.Drawing.Size(16, 13)
        Me.CLUnitLabel.TabIndex = 25
        Me.CLUnitLabel.Text = "mm"
        '
        'SPSLabel
        '
        Me.SPSLabel.AutoSize = False
        Me.SPSLabel.BackColor = System.Drawing.Color.Red
        Me.SPSLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SPSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPSLabel.ForeColor = System.Drawing.Color.White
        Me.SPSLabel.Location = New System.Drawing.Point(480, 82)
        Me.SPSLabel.Name = "SPSLabel"
        Me.SPSLabel.Size = New System.Drawing.Size(56, 40)
        Me.SPSLabel.TabIndex = 26
        Me.SPSLabel.Text = "Standard pipe sizes"
        Me.SPSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.SPSLabel, "Click here!")
        '
        'AddTubetoUserDBButton
        '
        Me.AddTubetoUserDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddTubetoUserDBButton.ForeColor = System.Drawing.Color.Green
        Me.AddTubetoUserDBButton.Image = My.Resources.Resources.page_white_database
        Me.AddTubetoUserDBButton.Location = New System.Drawing.Point(490, 16)
        Me.AddTubetoUserDBButton.Name = "AddTubetoUserDBButton"
        Me.AddTubetoUserDBButton.Size = New System.Drawing.Size(37, 45)
        Me.AddTubetoUserDBButton.TabIndex = 27
        Me.AddTubetoUserDBButton.Text = "+"
        Me.AddTubetoUserDBButton.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.AddTubetoUserDBButton, "Add to user database")
        '
        'TriangularPictureBox
        '
        Me.TriangularPictureBox.Image = My.Resources.Resources.triangular_pt
        Me.TriangularPictureBox.Location = New System.Drawing.Point(549, 16)
        Me.TriangularPictureBox.Name = "TriangularPictureBox"
        Me.TriangularPictureBox.Size = New System.Drawing.Size(183, 135)
        Me.TriangularPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TriangularPictureBox.TabIndex = 28
        Me.TriangularPictureBox.TabStop = False
        Me.TriangularPictureBox.Visible = False
        '
        'SqPictureBox
        '
        Me.SqPictureBox.Image = My.Resources.Resources.square_pt
        Me.SqPictureBox.Location = New System.Drawing.Point(549, 16)
        Me.SqPictureBox.Name = "SqPictureBox"
        Me.SqPictureBox.Size = New System.Drawing.Size(183, 135)
        Me.SqPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SqPictureBox.TabIndex = 29
        Me.SqPictureBox.TabStop = False
        Me.SqPictureBox.Visible = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label133)
        Me.GroupBox20.Controls.Add(Me.S_DSTextbox)
        Me.GroupBox20.Controls.Add(Me.S_DsUnitLabel)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 232)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(253, 60)
        Me.GroupBox20.TabIndex = 3
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Shell Diameter"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.ForeColor = System.Drawing.Color.Black
        Me.Label133.Location = New System.Drawing.Point(6, 27)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(160, 13)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "Shell Inside Diameter (Ds)"
        '
        'S_DSTextbox
        '
        Me.S_DSTextbox.BackColor = System.Drawing.Color.White
        Me.S_DSTextbox.Location = New System.Drawing.Point(150, 24)
        Me.S_DSTextbox.Name = "S_DSTextbox"
        Me.S_DSTextbox.ReadOnly = True
        Me.S_DSTextbox.Size = New System.Drawing.Size(55, 20)
        Me.S_DSTextbox.TabIndex = 1
        Me.S_DSTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_DsUnitLabel
        '
        Me.S_DsUnitLabel.AutoSize = True
        Me.S_DsUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_DsUnitLabel.Location = New System.Drawing.Point(211, 27)
        Me.S_DsUnitLabel.Name = "S_DsUnitLabel"
        Me.S_DsUnitLabel.Size = New System.Drawing.Size(16, 13)
        Me.S_DsUnitLabel.TabIndex = 2
        Me.S_DsUnitLabel.Text = "mm"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label9)
        Me.GroupBox21.Controls.Add(Me.NumberofBafflesTextbox)
        Me.GroupBox21.Controls.Add(Me.Label120)
        Me.GroupBox21.Controls.Add(Me.BaffleCutTextbox)
        Me.GroupBox21.Controls.Add(Me.BuffleCutLabel)
        Me.GroupBox21.Controls.Add(Me.Label117)
        Me.GroupBox21.Controls.Add(Me.BaffleSpacingTextbox)
        Me.GroupBox21.Controls.Add(Me.BaffleSpacingUnitLabel)
        Me.GroupBox21.Location = New System.Drawing.Point(265, 232)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(477, 60)
        Me.GroupBox21.TabIndex = 4
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Baffles"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Number of Baffles"
        '
        'NumberofBafflesTextbox
        '
        Me.NumberofBafflesTextbox.BackColor = System.Drawing.Color.White
        Me.NumberofBafflesTextbox.Location = New System.Drawing.Point(110, 24)
        Me.NumberofBafflesTextbox.Name = "NumberofBafflesTextbox"
        Me.NumberofBafflesTextbox.ReadOnly = True
        Me.NumberofBafflesTextbox.Size = New System.Drawing.Size(40, 20)
        Me.NumberofBafflesTextbox.TabIndex = 1
        Me.NumberofBafflesTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(165, 27)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(64, 13)
        Me.Label120.TabIndex = 2
        Me.Label120.Text = "Baffle Cut"
        '
        'BaffleCutTextbox
        '
        Me.BaffleCutTextbox.BackColor = System.Drawing.Color.White
        Me.BaffleCutTextbox.Location = New System.Drawing.Point(225, 24)
        Me.BaffleCutTextbox.Name = "BaffleCutTextbox"
        Me.BaffleCutTextbox.ReadOnly = True
        Me.BaffleCutTextbox.Size = New System.Drawing.Size(40, 20)
        Me.BaffleCutTextbox.TabIndex = 3
        Me.BaffleCutTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BuffleCutLabel
        '
        Me.BuffleCutLabel.AutoSize = True
        Me.BuffleCutLabel.ForeColor = System.Drawing.Color.Black
        Me.BuffleCutLabel.Location = New System.Drawing.Point(268, 27)
        Me.BuffleCutLabel.Name = "BuffleCutLabel"
        Me.BuffleCutLabel.Size = New System.Drawing.Size(10, 13)
        Me.BuffleCutLabel.TabIndex = 4
        Me.BuffleCutLabel.Text = "%"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(295, 27)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(46, 13)
        Me.Label117.TabIndex = 5
        Me.Label117.Text = "Spacing"
        '
        'BaffleSpacingTextbox
        '
        Me.BaffleSpacingTextbox.BackColor = System.Drawing.Color.White
        Me.BaffleSpacingTextbox.Location = New System.Drawing.Point(350, 24)
        Me.BaffleSpacingTextbox.Name = "BaffleSpacingTextbox"
        Me.BaffleSpacingTextbox.ReadOnly = True
        Me.BaffleSpacingTextbox.Size = New System.Drawing.Size(55, 20)
        Me.BaffleSpacingTextbox.TabIndex = 6
        Me.BaffleSpacingTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BaffleSpacingUnitLabel
        '
        Me.BaffleSpacingUnitLabel.AutoSize = True
        Me.BaffleSpacingUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.BaffleSpacingUnitLabel.Location = New System.Drawing.Point(411, 27)
        Me.BaffleSpacingUnitLabel.Name = "BaffleSpacingUnitLabel"
        Me.BaffleSpacingUnitLabel.Size = New System.Drawing.Size(16, 13)
        Me.BaffleSpacingUnitLabel.TabIndex = 7
        Me.BaffleSpacingUnitLabel.Text = "mm"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TubeMaterialTextbox)
        Me.GroupBox16.Controls.Add(Me.KLabel)
        Me.GroupBox16.Controls.Add(Me.Label75)
        Me.GroupBox16.Controls.Add(Me.ThermalConductivityTextbox)
        Me.GroupBox16.Controls.Add(Me.ThermalConductivityUnitLabel)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 298)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(736, 60)
        Me.GroupBox16.TabIndex = 5
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Tube Material of Construction"
        '
        'TubeMaterialTextbox
        '
        Me.TubeMaterialTextbox.BackColor = System.Drawing.Color.White
        Me.TubeMaterialTextbox.Location = New System.Drawing.Point(10, 24)
        Me.TubeMaterialTextbox.Name = "TubeMaterialTextbox"
        Me.TubeMaterialTextbox.ReadOnly = True
        Me.TubeMaterialTextbox.Size = New System.Drawing.Size(125, 20)
        Me.TubeMaterialTextbox.TabIndex = 0
        Me.TubeMaterialTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KLabel
        '
        Me.KLabel.AutoSize = True
        Me.KLabel.BackColor = System.Drawing.Color.SaddleBrown
        Me.KLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KLabel.ForeColor = System.Drawing.Color.White
        Me.KLabel.Location = New System.Drawing.Point(141, 27)
        Me.KLabel.Name = "KLabel"
        Me.KLabel.Size = New System.Drawing.Size(14, 13)
        Me.KLabel.TabIndex = 1
        Me.KLabel.Text = "K"
        Me.ToolTip1.SetToolTip(Me.KLabel, "Check Material Thermal conductivity")
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(250, 27)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(148, 13)
        Me.Label75.TabIndex = 2
        Me.Label75.Text = "Thermal Conductivity (k)"
        '
        'ThermalConductivityTextbox
        '
        Me.ThermalConductivityTextbox.BackColor = System.Drawing.Color.White
        Me.ThermalConductivityTextbox.Location = New System.Drawing.Point(400, 24)
        Me.ThermalConductivityTextbox.Name = "ThermalConductivityTextbox"
        Me.ThermalConductivityTextbox.ReadOnly = True
        Me.ThermalConductivityTextbox.Size = New System.Drawing.Size(66, 20)
        Me.ThermalConductivityTextbox.TabIndex = 3
        Me.ThermalConductivityTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThermalConductivityUnitLabel
        '
        Me.ThermalConductivityUnitLabel.AutoSize = True
        Me.ThermalConductivityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ThermalConductivityUnitLabel.Location = New System.Drawing.Point(472, 27)
        Me.ThermalConductivityUnitLabel.Name = "ThermalConductivityUnitLabel"
        Me.ThermalConductivityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ThermalConductivityUnitLabel.TabIndex = 4
        Me.ThermalConductivityUnitLabel.Text = "-"
        '
        'Calculate2Button
        '
        Me.Calculate2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calculate2Button.ForeColor = System.Drawing.Color.Black
        Me.Calculate2Button.Image = My.Resources.Resources.calculator
        Me.Calculate2Button.Location = New System.Drawing.Point(692, 451)
        Me.Calculate2Button.Name = "Calculate2Button"
        Me.Calculate2Button.Size = New System.Drawing.Size(50, 50)
        Me.Calculate2Button.TabIndex = 6
        Me.Calculate2Button.Text = "1"
        Me.Calculate2Button.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Calculate2Button, "Calculate")
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.arrow_left
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(339, 478)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Back"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.arrow_right
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(409, 478)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Next"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TP4
        '
        Me.TP4.Controls.Add(Me.GroupBox23)
        Me.TP4.Controls.Add(Me.B2Button)
        Me.TP4.Controls.Add(Me.N3Button)
        Me.TP4.Location = New System.Drawing.Point(4, 22)
        Me.TP4.Name = "TP4"
        Me.TP4.Padding = New System.Windows.Forms.Padding(3)
        Me.TP4.Size = New System.Drawing.Size(748, 507)
        Me.TP4.TabIndex = 3
        Me.TP4.Text = "Step 4"
        Me.TP4.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TubeSideFluidLabel)
        Me.GroupBox23.Controls.Add(Me.Label115)
        Me.GroupBox23.Controls.Add(Me.T_VolumetricFlowLabel)
        Me.GroupBox23.Controls.Add(Me.T_VolumetricFlowUnitLabel)
        Me.GroupBox23.Controls.Add(Me.Label112)
        Me.GroupBox23.Controls.Add(Me.T_VelocityLabel)
        Me.GroupBox23.Controls.Add(Me.T_VelocityUnitLabel)
        Me.GroupBox23.Controls.Add(Me.Label19)
        Me.GroupBox23.Controls.Add(Me.T_NoofTubeperPassLabel)
        Me.GroupBox23.Controls.Add(Me.Label18)
        Me.GroupBox23.Controls.Add(Me.T_CrosssectionalAreaLabel)
        Me.GroupBox23.Controls.Add(Me.T_CrosssectionalAreaUnitLabel)
        Me.GroupBox23.Controls.Add(Me.Label116)
        Me.GroupBox23.Controls.Add(Me.T_AreaperPassLabel)
        Me.GroupBox23.Controls.Add(Me.T_AreaperPassUnitLabel)
        Me.GroupBox23.Controls.Add(Me.Label136)
        Me.GroupBox23.Controls.Add(Me.T_ReynoldNoLabel)
        Me.GroupBox23.Controls.Add(Me.Label137)
        Me.GroupBox23.Controls.Add(Me.T_PrandtlNoLabel)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(736, 290)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Tube Side"
        '
        'TubeSideFluidLabel
        '
        Me.TubeSideFluidLabel.AutoSize = True
        Me.TubeSideFluidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TubeSideFluidLabel.ForeColor = System.Drawing.Color.Navy
        Me.TubeSideFluidLabel.Location = New System.Drawing.Point(10, 22)
        Me.TubeSideFluidLabel.Name = "TubeSideFluidLabel"
        Me.TubeSideFluidLabel.Size = New System.Drawing.Size(10, 15)
        Me.TubeSideFluidLabel.TabIndex = 0
        Me.TubeSideFluidLabel.Text = "-"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(10, 56)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(154, 13)
        Me.Label115.TabIndex = 1
        Me.Label115.Text = "Tube Side Volumetric Flow"
        '
        'T_VolumetricFlowLabel
        '
        Me.T_VolumetricFlowLabel.AutoSize = True
        Me.T_VolumetricFlowLabel.ForeColor = System.Drawing.Color.Black
        Me.T_VolumetricFlowLabel.Location = New System.Drawing.Point(300, 56)
        Me.T_VolumetricFlowLabel.Name = "T_VolumetricFlowLabel"
        Me.T_VolumetricFlowLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_VolumetricFlowLabel.TabIndex = 2
        Me.T_VolumetricFlowLabel.Text = "-"
        '
        'T_VolumetricFlowUnitLabel
        '
        Me.T_VolumetricFlowUnitLabel.AutoSize = True
        Me.T_VolumetricFlowUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_VolumetricFlowUnitLabel.Location = New System.Drawing.Point(460, 56)
        Me.T_VolumetricFlowUnitLabel.Name = "T_VolumetricFlowUnitLabel"
        Me.T_VolumetricFlowUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_VolumetricFlowUnitLabel.TabIndex = 3
        Me.T_VolumetricFlowUnitLabel.Text = "-"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(10, 88)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(160, 13)
        Me.Label112.TabIndex = 4
        Me.Label112.Text = "Tube Side Velocity (Vel_t)"
        '
        'T_VelocityLabel
        '
        Me.T_VelocityLabel.AutoSize = True
        Me.T_VelocityLabel.ForeColor = System.Drawing.Color.Black
        Me.T_VelocityLabel.Location = New System.Drawing.Point(300, 88)
        Me.T_VelocityLabel.Name = "T_VelocityLabel"
        Me.T_VelocityLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_VelocityLabel.TabIndex = 5
        Me.T_VelocityLabel.Text = "-"
        '
        'T_VelocityUnitLabel
        '
        Me.T_VelocityUnitLabel.AutoSize = True
        Me.T_VelocityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_VelocityUnitLabel.Location = New System.Drawing.Point(460, 88)
        Me.T_VelocityUnitLabel.Name = "T_VelocityUnitLabel"
        Me.T_VelocityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_VelocityUnitLabel.TabIndex = 6
        Me.T_VelocityUnitLabel.Text = "-"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(10, 120)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(148, 13)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Number of Tubes Per Pass"
        '
        'T_NoofTubeperPassLabel
        '
        Me.T_NoofTubeperPassLabel.AutoSize = True
        Me.T_NoofTubeperPassLabel.ForeColor = System.Drawing.Color.Black
        Me.T_NoofTubeperPassLabel.Location = New System.Drawing.Point(300, 120)
        Me.T_NoofTubeperPassLabel.Name = "T_NoofTubeperPassLabel"
        Me.T_NoofTubeperPassLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_NoofTubeperPassLabel.TabIndex = 8
        Me.T_NoofTubeperPassLabel.Text = "-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(10, 152)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(154, 13)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Tube Cross Sectional Area"
        '
        'T_CrosssectionalAreaLabel
        '
        Me.T_CrosssectionalAreaLabel.AutoSize = True
        Me.T_CrosssectionalAreaLabel.ForeColor = System.Drawing.Color.Black
        Me.T_CrosssectionalAreaLabel.Location = New System.Drawing.Point(300, 152)
        Me.T_CrosssectionalAreaLabel.Name = "T_CrosssectionalAreaLabel"
        Me.T_CrosssectionalAreaLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_CrosssectionalAreaLabel.TabIndex = 10
        Me.T_CrosssectionalAreaLabel.Text = "-"
        '
        'T_CrosssectionalAreaUnitLabel
        '
        Me.T_CrosssectionalAreaUnitLabel.AutoSize = True
        Me.T_CrosssectionalAreaUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_CrosssectionalAreaUnitLabel.Location = New System.Drawing.Point(460, 152)
        Me.T_CrosssectionalAreaUnitLabel.Name = "T_CrosssectionalAreaUnitLabel"
        Me.T_CrosssectionalAreaUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_CrosssectionalAreaUnitLabel.TabIndex = 11
        Me.T_CrosssectionalAreaUnitLabel.Text = "-"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(10, 184)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(82, 13)
        Me.Label116.TabIndex = 12
        Me.Label116.Text = "Area Per Pass"
        '
        'T_AreaperPassLabel
        '
        Me.T_AreaperPassLabel.AutoSize = True
        Me.T_AreaperPassLabel.ForeColor = System.Drawing.Color.Black
        Me.T_AreaperPassLabel.Location = New System.Drawing.Point(300, 184)
        Me.T_AreaperPassLabel.Name = "T_AreaperPassLabel"
        Me.T_AreaperPassLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_AreaperPassLabel.TabIndex = 13
        Me.T_AreaperPassLabel.Text = "-"
        '
        'T_AreaperPassUnitLabel
        '
        Me.T_AreaperPassUnitLabel.AutoSize = True
        Me.T_AreaperPassUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_AreaperPassUnitLabel.Location = New System.Drawing.Point(460, 184)
        Me.T_AreaperPassUnitLabel.Name = "T_AreaperPassUnitLabel"
        Me.T_AreaperPassUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_AreaperPassUnitLabel.TabIndex = 14
        Me.T_AreaperPassUnitLabel.Text = "-"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(10, 216)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(124, 13)
        Me.Label136.TabIndex = 15
        Me.Label136.Text = "Reynolds number (Re)"
        '
        'T_ReynoldNoLabel
        '
        Me.T_ReynoldNoLabel.AutoSize = True
        Me.T_ReynoldNoLabel.ForeColor = System.Drawing.Color.Black
        Me.T_ReynoldNoLabel.Location = New System.Drawing.Point(300, 216)
        Me.T_ReynoldNoLabel.Name = "T_ReynoldNoLabel"
        Me.T_ReynoldNoLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_ReynoldNoLabel.TabIndex = 16
        Me.T_ReynoldNoLabel.Text = "-"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(10, 248)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(118, 13)
        Me.Label137.TabIndex = 17
        Me.Label137.Text = "Prandtl number (Pr)"
        '
        'T_PrandtlNoLabel
        '
        Me.T_PrandtlNoLabel.AutoSize = True
        Me.T_PrandtlNoLabel.ForeColor = System.Drawing.Color.Black
        Me.T_PrandtlNoLabel.Location = New System.Drawing.Point(300, 248)
        Me.T_PrandtlNoLabel.Name = "T_PrandtlNoLabel"
        Me.T_PrandtlNoLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_PrandtlNoLabel.TabIndex = 18
        Me.T_PrandtlNoLabel.Text = "-"
        '
        'B2Button
        '
        Me.B2Button.Image = My.Resources.Resources.arrow_left
        Me.B2Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B2Button.Location = New System.Drawing.Point(339, 478)
        Me.B2Button.Name = "B2Button"
        Me.B2Button.Size = New System.Drawing.Size(64, 23)
        Me.B2Button.TabIndex = 1
        Me.B2Button.Text = "Back"
        Me.B2Button.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B2Button.UseVisualStyleBackColor = True
        '
        'N3Button
        '
        Me.N3Button.Image = My.Resources.Resources.arrow_right
        Me.N3Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.N3Button.Location = New System.Drawing.Point(409, 478)
        Me.N3Button.Name = "N3Button"
        Me.N3Button.Size = New System.Drawing.Size(64, 23)
        Me.N3Button.TabIndex = 2
        Me.N3Button.Text = "Next"
        Me.N3Button.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.N3Button.UseVisualStyleBackColor = True
    End Sub
End Class
