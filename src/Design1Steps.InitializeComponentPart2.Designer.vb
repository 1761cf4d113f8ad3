Partial Class Design1Steps
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Design1Steps))
        Me.T_FoulingOpenLabel.Name = "T_FoulingOpenLabel"
        Me.T_FoulingOpenLabel.Size = New System.Drawing.Size(14, 13)
        Me.T_FoulingOpenLabel.TabIndex = 43
        Me.T_FoulingOpenLabel.Text = "F"
        Me.ToolTip1.SetToolTip(Me.T_FoulingOpenLabel, "Click here!")
        '
        'S_AddtoFluidDBButton
        '
        Me.S_AddtoFluidDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_AddtoFluidDBButton.ForeColor = System.Drawing.Color.Green
        Me.S_AddtoFluidDBButton.Image = My.Resources.Resources.page_white_database
        Me.S_AddtoFluidDBButton.Location = New System.Drawing.Point(6, 268)
        Me.S_AddtoFluidDBButton.Name = "S_AddtoFluidDBButton"
        Me.S_AddtoFluidDBButton.Size = New System.Drawing.Size(37, 45)
        Me.S_AddtoFluidDBButton.TabIndex = 39
        Me.S_AddtoFluidDBButton.Text = "+"
        Me.ToolTip1.SetToolTip(Me.S_AddtoFluidDBButton, "Add to user database")
        Me.S_AddtoFluidDBButton.UseVisualStyleBackColor = True
        '
        'T_AddtoUserDBButton
        '
        Me.T_AddtoUserDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_AddtoUserDBButton.ForeColor = System.Drawing.Color.Green
        Me.T_AddtoUserDBButton.Image = My.Resources.Resources.page_white_database
        Me.T_AddtoUserDBButton.Location = New System.Drawing.Point(6, 268)
        Me.T_AddtoUserDBButton.Name = "T_AddtoUserDBButton"
        Me.T_AddtoUserDBButton.Size = New System.Drawing.Size(37, 45)
        Me.T_AddtoUserDBButton.TabIndex = 42
        Me.T_AddtoUserDBButton.Text = "+"
        Me.ToolTip1.SetToolTip(Me.T_AddtoUserDBButton, "Add to user database")
        Me.T_AddtoUserDBButton.UseVisualStyleBackColor = True
        '
        'AddTubetoUserDBButton
        '
        Me.AddTubetoUserDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddTubetoUserDBButton.ForeColor = System.Drawing.Color.Green
        Me.AddTubetoUserDBButton.Image = My.Resources.Resources.page_white_database
        Me.AddTubetoUserDBButton.Location = New System.Drawing.Point(490, 10)
        Me.AddTubetoUserDBButton.Name = "AddTubetoUserDBButton"
        Me.AddTubetoUserDBButton.Size = New System.Drawing.Size(37, 45)
        Me.AddTubetoUserDBButton.TabIndex = 46
        Me.AddTubetoUserDBButton.Text = "+"
        Me.ToolTip1.SetToolTip(Me.AddTubetoUserDBButton, "Add to user database")
        Me.AddTubetoUserDBButton.UseVisualStyleBackColor = True
        '
        'Calc7Command
        '
        Me.Calc7Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc7Command.ForeColor = System.Drawing.Color.Black
        Me.Calc7Command.Image = CType(resources.GetObject("Calc7Command.Image"), System.Drawing.Image)
        Me.Calc7Command.Location = New System.Drawing.Point(692, 451)
        Me.Calc7Command.Name = "Calc7Command"
        Me.Calc7Command.Size = New System.Drawing.Size(50, 50)
        Me.Calc7Command.TabIndex = 24
        Me.Calc7Command.Text = "7"
        Me.ToolTip1.SetToolTip(Me.Calc7Command, "Calculate")
        Me.Calc7Command.UseVisualStyleBackColor = True
        '
        'Calc8Command
        '
        Me.Calc8Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc8Command.ForeColor = System.Drawing.Color.Black
        Me.Calc8Command.Image = CType(resources.GetObject("Calc8Command.Image"), System.Drawing.Image)
        Me.Calc8Command.Location = New System.Drawing.Point(689, 437)
        Me.Calc8Command.Name = "Calc8Command"
        Me.Calc8Command.Size = New System.Drawing.Size(50, 50)
        Me.Calc8Command.TabIndex = 27
        Me.Calc8Command.Text = "8"
        Me.ToolTip1.SetToolTip(Me.Calc8Command, "Calculate")
        Me.Calc8Command.UseVisualStyleBackColor = True
        '
        'Calc9Command
        '
        Me.Calc9Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc9Command.Image = CType(resources.GetObject("Calc9Command.Image"), System.Drawing.Image)
        Me.Calc9Command.Location = New System.Drawing.Point(692, 425)
        Me.Calc9Command.Name = "Calc9Command"
        Me.Calc9Command.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Calc9Command.Size = New System.Drawing.Size(50, 50)
        Me.Calc9Command.TabIndex = 25
        Me.Calc9Command.Text = "9"
        Me.ToolTip1.SetToolTip(Me.Calc9Command, "Calculate")
        Me.Calc9Command.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(263, 22)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(23, 23)
        Me.Button8.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Button8, "Chart")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Command16
        '
        Me.Command16.ForeColor = System.Drawing.Color.Black
        Me.Command16.Image = CType(resources.GetObject("Command16.Image"), System.Drawing.Image)
        Me.Command16.Location = New System.Drawing.Point(263, 20)
        Me.Command16.Name = "Command16"
        Me.Command16.Size = New System.Drawing.Size(23, 23)
        Me.Command16.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Command16, "Chart")
        Me.Command16.UseVisualStyleBackColor = True
        '
        'Calc10Command
        '
        Me.Calc10Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc10Command.ForeColor = System.Drawing.Color.Black
        Me.Calc10Command.Image = CType(resources.GetObject("Calc10Command.Image"), System.Drawing.Image)
        Me.Calc10Command.Location = New System.Drawing.Point(692, 451)
        Me.Calc10Command.Name = "Calc10Command"
        Me.Calc10Command.Size = New System.Drawing.Size(50, 50)
        Me.Calc10Command.TabIndex = 26
        Me.Calc10Command.Text = "10"
        Me.ToolTip1.SetToolTip(Me.Calc10Command, "Calculate")
        Me.Calc10Command.UseVisualStyleBackColor = True
        '
        'Calc11Command
        '
        Me.Calc11Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc11Command.ForeColor = System.Drawing.Color.Black
        Me.Calc11Command.Image = CType(resources.GetObject("Calc11Command.Image"), System.Drawing.Image)
        Me.Calc11Command.Location = New System.Drawing.Point(680, 200)
        Me.Calc11Command.Name = "Calc11Command"
        Me.Calc11Command.Size = New System.Drawing.Size(50, 50)
        Me.Calc11Command.TabIndex = 43
        Me.Calc11Command.Text = "11"
        Me.ToolTip1.SetToolTip(Me.Calc11Command, "Calculate")
        Me.Calc11Command.UseVisualStyleBackColor = True
        '
        'exportdatasheetbtn
        '
        Me.exportdatasheetbtn.BackColor = System.Drawing.Color.OldLace
        Me.exportdatasheetbtn.Image = My.Resources.Resources.Summary
        Me.exportdatasheetbtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.exportdatasheetbtn.Location = New System.Drawing.Point(289, 156)
        Me.exportdatasheetbtn.Name = "exportdatasheetbtn"
        Me.exportdatasheetbtn.Size = New System.Drawing.Size(151, 58)
        Me.exportdatasheetbtn.TabIndex = 26
        Me.exportdatasheetbtn.Text = "Export to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Datasheet"
        Me.exportdatasheetbtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.exportdatasheetbtn, "Export to Datasheet")
        Me.exportdatasheetbtn.UseVisualStyleBackColor = False
        '
        'TUserNuLabelButton
        '
        Me.TUserNuLabelButton.AutoSize = True
        Me.TUserNuLabelButton.BackColor = System.Drawing.Color.Purple
        Me.TUserNuLabelButton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TUserNuLabelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TUserNuLabelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TUserNuLabelButton.ForeColor = System.Drawing.Color.White
        Me.TUserNuLabelButton.Location = New System.Drawing.Point(102, 214)
        Me.TUserNuLabelButton.Name = "TUserNuLabelButton"
        Me.TUserNuLabelButton.Size = New System.Drawing.Size(23, 15)
        Me.TUserNuLabelButton.TabIndex = 25
        Me.TUserNuLabelButton.Text = "Nu"
        Me.TUserNuLabelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.TUserNuLabelButton, "Open User correlations database")
        '
        'refreshTubeUserNuPictureBox
        '
        Me.refreshTubeUserNuPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.refreshTubeUserNuPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.refreshTubeUserNuPictureBox.Image = My.Resources.Resources.arrow_refresh
        Me.refreshTubeUserNuPictureBox.Location = New System.Drawing.Point(574, 211)
        Me.refreshTubeUserNuPictureBox.Name = "refreshTubeUserNuPictureBox"
        Me.refreshTubeUserNuPictureBox.Size = New System.Drawing.Size(23, 18)
        Me.refreshTubeUserNuPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.refreshTubeUserNuPictureBox.TabIndex = 26
        Me.refreshTubeUserNuPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.refreshTubeUserNuPictureBox, "Refresh User Correlations Grid")
        '
        'SUserNuLabelButton
        '
        Me.SUserNuLabelButton.AutoSize = True
        Me.SUserNuLabelButton.BackColor = System.Drawing.Color.Purple
        Me.SUserNuLabelButton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SUserNuLabelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SUserNuLabelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUserNuLabelButton.ForeColor = System.Drawing.Color.White
        Me.SUserNuLabelButton.Location = New System.Drawing.Point(100, 208)
        Me.SUserNuLabelButton.Name = "SUserNuLabelButton"
        Me.SUserNuLabelButton.Size = New System.Drawing.Size(23, 15)
        Me.SUserNuLabelButton.TabIndex = 28
        Me.SUserNuLabelButton.Text = "Nu"
        Me.SUserNuLabelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.SUserNuLabelButton, "Open User correlations database")
        '
        'refreshShellUserNuPictureBox
        '
        Me.refreshShellUserNuPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.refreshShellUserNuPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.refreshShellUserNuPictureBox.Image = My.Resources.Resources.arrow_refresh
        Me.refreshShellUserNuPictureBox.Location = New System.Drawing.Point(574, 208)
        Me.refreshShellUserNuPictureBox.Name = "refreshShellUserNuPictureBox"
        Me.refreshShellUserNuPictureBox.Size = New System.Drawing.Size(23, 18)
        Me.refreshShellUserNuPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.refreshShellUserNuPictureBox.TabIndex = 30
        Me.refreshShellUserNuPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.refreshShellUserNuPictureBox, "Refresh User Correlations Grid")
        '
        'Xp
        '
        Me.Xp.Location = New System.Drawing.Point(11, 548)
        Me.Xp.Name = "Xp"
        Me.Xp.Size = New System.Drawing.Size(756, 11)
        Me.Xp.TabIndex = 35
        '
        'Summary
        '
        Me.Summary.Controls.Add(Me.LinkLabel5)
        Me.Summary.Controls.Add(Me.LinkLabel3)
        Me.Summary.Controls.Add(Me.LinkLabel4)
        Me.Summary.Controls.Add(Me.Label145)
        Me.Summary.Controls.Add(Me.Label144)
        Me.Summary.Controls.Add(Me.ChartButton)
        Me.Summary.Controls.Add(Me.SummaryButton)
        Me.Summary.Controls.Add(Me.B15Button)
        Me.Summary.Controls.Add(Me.exportdatasheetbtn)
        Me.Summary.Location = New System.Drawing.Point(4, 22)
        Me.Summary.Name = "Summary"
        Me.Summary.Padding = New System.Windows.Forms.Padding(3)
        Me.Summary.Size = New System.Drawing.Size(748, 507)
        Me.Summary.TabIndex = 15
        Me.Summary.Text = "Summary"
        Me.Summary.UseVisualStyleBackColor = True
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(34, 488)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(215, 13)
        Me.LinkLabel5.TabIndex = 35
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "https://www.product-site.example"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(167, 469)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel3.TabIndex = 30
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "http://www.vendor-one.example"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(6, 469)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(145, 13)
        Me.LinkLabel4.TabIndex = 29
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "http://www.vendor-two.example "
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(6, 446)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(243, 13)
        Me.Label145.TabIndex = 28
        Me.Label145.Text = "Shell and Tube Heat Exchanger Design (S&&THex)"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(277, 42)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(172, 13)
        Me.Label144.TabIndex = 13
        Me.Label144.Text = "Summary of Proposed Design"
        '
        'ChartButton
        '
        Me.ChartButton.BackColor = System.Drawing.Color.OldLace
        Me.ChartButton.Image = My.Resources.Resources.chart_line
        Me.ChartButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ChartButton.Location = New System.Drawing.Point(289, 236)
        Me.ChartButton.Name = "ChartButton"
        Me.ChartButton.Size = New System.Drawing.Size(151, 58)
        Me.ChartButton.TabIndex = 34
        Me.ChartButton.Text = "Plot A Chart"
        Me.ChartButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChartButton.UseVisualStyleBackColor = False
        '
        'SummaryButton
        '
        Me.SummaryButton.BackColor = System.Drawing.Color.OldLace
        Me.SummaryButton.Image = My.Resources.Resources.Summary1
        Me.SummaryButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SummaryButton.Location = New System.Drawing.Point(289, 79)
        Me.SummaryButton.Name = "SummaryButton"
        Me.SummaryButton.Size = New System.Drawing.Size(151, 58)
        Me.SummaryButton.TabIndex = 33
        Me.SummaryButton.Text = "Generate Summary " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Word and Excel)"
        Me.SummaryButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SummaryButton.UseVisualStyleBackColor = False
        '
        'B15Button
        '
        Me.B15Button.Image = CType(resources.GetObject("B15Button.Image"), System.Drawing.Image)
        Me.B15Button.Location = New System.Drawing.Point(365, 478)
        Me.B15Button.Name = "B15Button"
        Me.B15Button.Size = New System.Drawing.Size(49, 23)
        Me.B15Button.TabIndex = 32
        Me.B15Button.UseVisualStyleBackColor = True
        '
        'Settings
        '
        Me.Settings.Controls.Add(Me.GroupBox49)
        Me.Settings.Controls.Add(Me.GroupBox40)
        Me.Settings.Controls.Add(Me.GroupBox20)
        Me.Settings.Controls.Add(Me.GroupBox31)
        Me.Settings.Controls.Add(Me.B14Button)
        Me.Settings.Controls.Add(Me.N15Button)
        Me.Settings.Location = New System.Drawing.Point(4, 22)
        Me.Settings.Name = "Settings"
        Me.Settings.Padding = New System.Windows.Forms.Padding(3)
        Me.Settings.Size = New System.Drawing.Size(748, 507)
        Me.Settings.TabIndex = 14
        Me.Settings.Text = "Settings"
        Me.Settings.UseVisualStyleBackColor = True
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.Label198)
        Me.GroupBox49.Controls.Add(Me.OverdesignTextBox)
        Me.GroupBox49.Controls.Add(Me.Label199)
        Me.GroupBox49.Controls.Add(Me.Label202)
        Me.GroupBox49.Controls.Add(Me.UwithinTextBox)
        Me.GroupBox49.Controls.Add(Me.Label203)
        Me.GroupBox49.Controls.Add(Me.Label207)
        Me.GroupBox49.Location = New System.Drawing.Point(6, 298)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(736, 136)
        Me.GroupBox49.TabIndex = 41
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Advisory Design notes settings"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(329, 110)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(15, 13)
        Me.Label198.TabIndex = 68
        Me.Label198.Text = "%"
        '
        'OverdesignTextBox
        '
        Me.OverdesignTextBox.BackColor = System.Drawing.Color.White
        Me.OverdesignTextBox.Location = New System.Drawing.Point(282, 107)
        Me.OverdesignTextBox.Name = "OverdesignTextBox"
        Me.OverdesignTextBox.ReadOnly = True
        Me.OverdesignTextBox.Size = New System.Drawing.Size(41, 20)
        Me.OverdesignTextBox.TabIndex = 67
        Me.OverdesignTextBox.Tag = ""
        Me.OverdesignTextBox.Text = "15"
        Me.OverdesignTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(14, 110)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(262, 13)
        Me.Label199.TabIndex = 66
        Me.Label199.Text = "Calculated Over design value has a maximum value of"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(287, 87)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(102, 13)
        Me.Label202.TabIndex = 65
        Me.Label202.Text = "% of Assumed value"
        '
        'UwithinTextBox
        '
        Me.UwithinTextBox.BackColor = System.Drawing.Color.White
        Me.UwithinTextBox.Location = New System.Drawing.Point(240, 84)
        Me.UwithinTextBox.Name = "UwithinTextBox"
        Me.UwithinTextBox.ReadOnly = True
        Me.UwithinTextBox.Size = New System.Drawing.Size(41, 20)
        Me.UwithinTextBox.TabIndex = 64
        Me.UwithinTextBox.Tag = ""
        Me.UwithinTextBox.Text = "30"
        Me.UwithinTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(14, 87)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(220, 13)
        Me.Label203.TabIndex = 1
        Me.Label203.Text = "Calculated overall design coefficient is within "
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(14, 21)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(327, 52)
        Me.Label207.TabIndex = 0
        Me.Label207.Text = "Several parameters should be considered when accepting a design," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The " & _
            "software allows settings alterations for the parameters below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accept design " & _
            "when:"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.QuestionM1Label)
        Me.GroupBox40.Controls.Add(Me.S_VelSettingTextBox)
        Me.GroupBox40.Controls.Add(Me.T_VelSettingTextBox)
        Me.GroupBox40.Controls.Add(Me.S_VelSettingUnitLabel)
        Me.GroupBox40.Controls.Add(Me.T_VelSettingUnitLabel)
        Me.GroupBox40.Controls.Add(Me.Label149)
        Me.GroupBox40.Controls.Add(Me.Label101)
        Me.GroupBox40.ForeColor = System.Drawing.Color.Black
        Me.GroupBox40.Location = New System.Drawing.Point(6, 207)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(736, 85)
        Me.GroupBox40.TabIndex = 36
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Maximum Velocities"
        '
        'S_VelSettingTextBox
        '
        Me.S_VelSettingTextBox.BackColor = System.Drawing.Color.White
        Me.S_VelSettingTextBox.Location = New System.Drawing.Point(145, 50)
        Me.S_VelSettingTextBox.Name = "S_VelSettingTextBox"
        Me.S_VelSettingTextBox.ReadOnly = True
        Me.S_VelSettingTextBox.Size = New System.Drawing.Size(40, 20)
        Me.S_VelSettingTextBox.TabIndex = 20
        Me.S_VelSettingTextBox.Tag = "x"
        Me.S_VelSettingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_VelSettingTextBox
        '
        Me.T_VelSettingTextBox.BackColor = System.Drawing.Color.White
        Me.T_VelSettingTextBox.Location = New System.Drawing.Point(145, 24)
        Me.T_VelSettingTextBox.Name = "T_VelSettingTextBox"
        Me.T_VelSettingTextBox.ReadOnly = True
        Me.T_VelSettingTextBox.Size = New System.Drawing.Size(40, 20)
        Me.T_VelSettingTextBox.TabIndex = 19
        Me.T_VelSettingTextBox.Tag = "x"
        Me.T_VelSettingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_VelSettingUnitLabel
        '
        Me.S_VelSettingUnitLabel.AutoSize = True
        Me.S_VelSettingUnitLabel.Location = New System.Drawing.Point(192, 53)
        Me.S_VelSettingUnitLabel.Name = "S_VelSettingUnitLabel"
        Me.S_VelSettingUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_VelSettingUnitLabel.TabIndex = 3
        Me.S_VelSettingUnitLabel.Text = "-"
        '
        'T_VelSettingUnitLabel
        '
        Me.T_VelSettingUnitLabel.AutoSize = True
        Me.T_VelSettingUnitLabel.Location = New System.Drawing.Point(191, 27)
        Me.T_VelSettingUnitLabel.Name = "T_VelSettingUnitLabel"
        Me.T_VelSettingUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_VelSettingUnitLabel.TabIndex = 2
        Me.T_VelSettingUnitLabel.Text = "-"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(6, 53)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(54, 13)
        Me.Label149.TabIndex = 1
        Me.Label149.Text = "Shell Side"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 27)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(56, 13)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "Tube Side"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.BaffleSpacingFactorTextBox)
        Me.GroupBox20.Controls.Add(Me.Label44)
        Me.GroupBox20.Controls.Add(Me.Label45)
        Me.GroupBox20.ForeColor = System.Drawing.Color.Black
        Me.GroupBox20.Location = New System.Drawing.Point(6, 136)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(736, 65)
        Me.GroupBox20.TabIndex = 35
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Baffle Spacing"
        '
        'BaffleSpacingFactorTextBox
        '
        Me.BaffleSpacingFactorTextBox.BackColor = System.Drawing.Color.White
        Me.BaffleSpacingFactorTextBox.Location = New System.Drawing.Point(145, 23)
        Me.BaffleSpacingFactorTextBox.Name = "BaffleSpacingFactorTextBox"
        Me.BaffleSpacingFactorTextBox.ReadOnly = True
        Me.BaffleSpacingFactorTextBox.Size = New System.Drawing.Size(40, 20)
        Me.BaffleSpacingFactorTextBox.TabIndex = 18
        Me.BaffleSpacingFactorTextBox.Tag = "x"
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
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label133)
        Me.GroupBox31.Controls.Add(Me.Label135)
        Me.GroupBox31.Controls.Add(Me.SettingDesignTempUnitLabel)
        Me.GroupBox31.Controls.Add(Me.Label136)
        Me.GroupBox31.Controls.Add(Me.SettingDesignTempTextbox)
        Me.GroupBox31.Controls.Add(Me.SettingDesignPressureTextbox)
        Me.GroupBox31.Controls.Add(Me.Label137)
        Me.GroupBox31.Controls.Add(Me.Label138)
        Me.GroupBox31.ForeColor = System.Drawing.Color.Black
        Me.GroupBox31.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(736, 124)
        Me.GroupBox31.TabIndex = 1
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Settings"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(226, 80)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(362, 26)
        Me.Label133.TabIndex = 7
        Me.Label133.Text = "Enter how many degrees you want to increase the working temperature by -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Usu" & _
            "ally 5 or 10 degrees higher than the maximum temperature)"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(226, 31)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(310, 13)
        Me.Label135.TabIndex = 6
        Me.Label135.Text = "Enter how many % you want to increase the working pressure by"
        '
        'SettingDesignTempUnitLabel
        '
        Me.SettingDesignTempUnitLabel.AutoSize = True
        Me.SettingDesignTempUnitLabel.Location = New System.Drawing.Point(187, 84)
        Me.SettingDesignTempUnitLabel.Name = "SettingDesignTempUnitLabel"
        Me.SettingDesignTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.SettingDesignTempUnitLabel.TabIndex = 5
        Me.SettingDesignTempUnitLabel.Text = "-"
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
        Me.SettingDesignTempTextbox.BackColor = System.Drawing.Color.White
        Me.SettingDesignTempTextbox.Location = New System.Drawing.Point(145, 77)
        Me.SettingDesignTempTextbox.Name = "SettingDesignTempTextbox"
        Me.SettingDesignTempTextbox.ReadOnly = True
        Me.SettingDesignTempTextbox.Size = New System.Drawing.Size(36, 20)
        Me.SettingDesignTempTextbox.TabIndex = 3
        Me.SettingDesignTempTextbox.Tag = "x"
        Me.SettingDesignTempTextbox.Text = "5"
        Me.SettingDesignTempTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SettingDesignPressureTextbox
        '
        Me.SettingDesignPressureTextbox.BackColor = System.Drawing.Color.White
        Me.SettingDesignPressureTextbox.Location = New System.Drawing.Point(145, 28)
        Me.SettingDesignPressureTextbox.Name = "SettingDesignPressureTextbox"
        Me.SettingDesignPressureTextbox.ReadOnly = True
        Me.SettingDesignPressureTextbox.Size = New System.Drawing.Size(36, 20)
        Me.SettingDesignPressureTextbox.TabIndex = 2
        Me.SettingDesignPressureTextbox.Tag = "x"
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
        'B14Button
        '
        Me.B14Button.Image = CType(resources.GetObject("B14Button.Image"), System.Drawing.Image)
        Me.B14Button.Location = New System.Drawing.Point(319, 478)
        Me.B14Button.Name = "B14Button"
        Me.B14Button.Size = New System.Drawing.Size(49, 23)
        Me.B14Button.TabIndex = 38
        Me.B14Button.UseVisualStyleBackColor = True
        '
        'N15Button
        '
        Me.N15Button.Image = CType(resources.GetObject("N15Button.Image"), System.Drawing.Image)
        Me.N15Button.Location = New System.Drawing.Point(374, 478)
        Me.N15Button.Name = "N15Button"
        Me.N15Button.Size = New System.Drawing.Size(49, 23)
        Me.N15Button.TabIndex = 37
        Me.N15Button.UseVisualStyleBackColor = True
        '
        'Step14
        '
        Me.Step14.Controls.Add(Me.GroupBox47)
        Me.Step14.Controls.Add(Me.GroupBox42)
        Me.Step14.Location = New System.Drawing.Point(4, 22)
        Me.Step14.Name = "Step14"
        Me.Step14.Padding = New System.Windows.Forms.Padding(3)
        Me.Step14.Size = New System.Drawing.Size(748, 507)
        Me.Step14.TabIndex = 13
        Me.Step14.Text = "Step 14"
        Me.Step14.UseVisualStyleBackColor = True
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.T_NozThikcknessOutletUnit)
        Me.GroupBox47.Controls.Add(Me.T_NozThikcknessOutlet)
        Me.GroupBox47.Controls.Add(Me.Label119)
        Me.GroupBox47.Controls.Add(Me.Label118)
        Me.GroupBox47.Controls.Add(Me.B13Button)
        Me.GroupBox47.Controls.Add(Me.N14Button)
        Me.GroupBox47.Controls.Add(Me.T_DesignTempUnitLabel)
        Me.GroupBox47.Controls.Add(Me.T_ChannelThicknessUnitLabel)
        Me.GroupBox47.Controls.Add(Me.T_ChannelThicknessLabel)
        Me.GroupBox47.Controls.Add(Me.Label191)
        Me.GroupBox47.Controls.Add(Me.T_NozzleThicknessUnitLabel)
        Me.GroupBox47.Controls.Add(Me.T_SheetThicknessUnitLabel)
        Me.GroupBox47.Controls.Add(Me.T_DesignPressureUnitLabel)
        Me.GroupBox47.Controls.Add(Me.T_NozzleThicknessLabel)
        Me.GroupBox47.Controls.Add(Me.T_SheetThicknessLabel)
        Me.GroupBox47.Controls.Add(Me.T_DesignTempLabel)
        Me.GroupBox47.Controls.Add(Me.T_DesignPressureLabel)
        Me.GroupBox47.Controls.Add(Me.Label192)
        Me.GroupBox47.Controls.Add(Me.Label193)
        Me.GroupBox47.Controls.Add(Me.Label194)
        Me.GroupBox47.Controls.Add(Me.Label195)
        Me.GroupBox47.Controls.Add(Me.GroupBox45)
        Me.GroupBox47.Controls.Add(Me.GroupBox46)
        Me.GroupBox47.ForeColor = System.Drawing.Color.Black
        Me.GroupBox47.Location = New System.Drawing.Point(6, 268)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(736, 233)
        Me.GroupBox47.TabIndex = 4
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Tube Side"
        '
        'T_NozThikcknessOutletUnit
        '
        Me.T_NozThikcknessOutletUnit.AutoSize = True
        Me.T_NozThikcknessOutletUnit.Location = New System.Drawing.Point(669, 172)
        Me.T_NozThikcknessOutletUnit.Name = "T_NozThikcknessOutletUnit"
        Me.T_NozThikcknessOutletUnit.Size = New System.Drawing.Size(10, 13)
        Me.T_NozThikcknessOutletUnit.TabIndex = 48
        Me.T_NozThikcknessOutletUnit.Text = "-"
        '
        'T_NozThikcknessOutlet
        '
        Me.T_NozThikcknessOutlet.AutoSize = True
        Me.T_NozThikcknessOutlet.Location = New System.Drawing.Point(579, 172)
        Me.T_NozThikcknessOutlet.Name = "T_NozThikcknessOutlet"
        Me.T_NozThikcknessOutlet.Size = New System.Drawing.Size(13, 13)
        Me.T_NozThikcknessOutlet.TabIndex = 47
        Me.T_NozThikcknessOutlet.Text = "0"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(407, 172)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(35, 13)
        Me.Label119.TabIndex = 27
        Me.Label119.Text = "Outlet"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(407, 150)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(27, 13)
        Me.Label118.TabIndex = 46
        Me.Label118.Text = "Inlet"
        '
        'B13Button
        '
        Me.B13Button.Image = CType(resources.GetObject("B13Button.Image"), System.Drawing.Image)
        Me.B13Button.Location = New System.Drawing.Point(337, 204)
        Me.B13Button.Name = "B13Button"
        Me.B13Button.Size = New System.Drawing.Size(49, 23)
        Me.B13Button.TabIndex = 45
        Me.B13Button.UseVisualStyleBackColor = True
        '
        'N14Button
        '
        Me.N14Button.Image = CType(resources.GetObject("N14Button.Image"), System.Drawing.Image)
        Me.N14Button.Location = New System.Drawing.Point(392, 204)
        Me.N14Button.Name = "N14Button"
        Me.N14Button.Size = New System.Drawing.Size(49, 23)
        Me.N14Button.TabIndex = 44
        Me.N14Button.UseVisualStyleBackColor = True
        '
        'T_DesignTempUnitLabel
        '
        Me.T_DesignTempUnitLabel.AutoSize = True
        Me.T_DesignTempUnitLabel.Location = New System.Drawing.Point(669, 44)
        Me.T_DesignTempUnitLabel.Name = "T_DesignTempUnitLabel"
        Me.T_DesignTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_DesignTempUnitLabel.TabIndex = 42
        Me.T_DesignTempUnitLabel.Text = "-"
        '
        'T_ChannelThicknessUnitLabel
        '
        Me.T_ChannelThicknessUnitLabel.AutoSize = True
        Me.T_ChannelThicknessUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_ChannelThicknessUnitLabel.Location = New System.Drawing.Point(669, 96)
        Me.T_ChannelThicknessUnitLabel.Name = "T_ChannelThicknessUnitLabel"
        Me.T_ChannelThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_ChannelThicknessUnitLabel.TabIndex = 41
        Me.T_ChannelThicknessUnitLabel.Text = "-"
        '
        'T_ChannelThicknessLabel
        '
        Me.T_ChannelThicknessLabel.AutoSize = True
        Me.T_ChannelThicknessLabel.ForeColor = System.Drawing.Color.Black
        Me.T_ChannelThicknessLabel.Location = New System.Drawing.Point(580, 96)
        Me.T_ChannelThicknessLabel.Name = "T_ChannelThicknessLabel"
        Me.T_ChannelThicknessLabel.Size = New System.Drawing.Size(13, 13)
        Me.T_ChannelThicknessLabel.TabIndex = 40
        Me.T_ChannelThicknessLabel.Text = "0"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Location = New System.Drawing.Point(389, 96)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(98, 13)
        Me.Label191.TabIndex = 39
        Me.Label191.Text = "Channel Thickness"
        '
        'T_NozzleThicknessUnitLabel
        '
        Me.T_NozzleThicknessUnitLabel.AutoSize = True
        Me.T_NozzleThicknessUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_NozzleThicknessUnitLabel.Location = New System.Drawing.Point(669, 150)
        Me.T_NozzleThicknessUnitLabel.Name = "T_NozzleThicknessUnitLabel"
        Me.T_NozzleThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_NozzleThicknessUnitLabel.TabIndex = 38
        Me.T_NozzleThicknessUnitLabel.Text = "-"
        '
        'T_SheetThicknessUnitLabel
        '
        Me.T_SheetThicknessUnitLabel.AutoSize = True
        Me.T_SheetThicknessUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_SheetThicknessUnitLabel.Location = New System.Drawing.Point(669, 69)
        Me.T_SheetThicknessUnitLabel.Name = "T_SheetThicknessUnitLabel"
        Me.T_SheetThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_SheetThicknessUnitLabel.TabIndex = 37
        Me.T_SheetThicknessUnitLabel.Text = "-"
        '
        'T_DesignPressureUnitLabel
        '
        Me.T_DesignPressureUnitLabel.AutoSize = True
        Me.T_DesignPressureUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_DesignPressureUnitLabel.Location = New System.Drawing.Point(669, 19)
        Me.T_DesignPressureUnitLabel.Name = "T_DesignPressureUnitLabel"
        Me.T_DesignPressureUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_DesignPressureUnitLabel.TabIndex = 36
        Me.T_DesignPressureUnitLabel.Text = "-"
        '
        'T_NozzleThicknessLabel
        '
        Me.T_NozzleThicknessLabel.AutoSize = True
        Me.T_NozzleThicknessLabel.ForeColor = System.Drawing.Color.Black
        Me.T_NozzleThicknessLabel.Location = New System.Drawing.Point(579, 150)
        Me.T_NozzleThicknessLabel.Name = "T_NozzleThicknessLabel"
        Me.T_NozzleThicknessLabel.Size = New System.Drawing.Size(13, 13)
        Me.T_NozzleThicknessLabel.TabIndex = 35
        Me.T_NozzleThicknessLabel.Text = "0"
        '
        'T_SheetThicknessLabel
        '
        Me.T_SheetThicknessLabel.AutoSize = True
        Me.T_SheetThicknessLabel.ForeColor = System.Drawing.Color.Black
        Me.T_SheetThicknessLabel.Location = New System.Drawing.Point(579, 69)
        Me.T_SheetThicknessLabel.Name = "T_SheetThicknessLabel"
        Me.T_SheetThicknessLabel.Size = New System.Drawing.Size(13, 13)
        Me.T_SheetThicknessLabel.TabIndex = 34
        Me.T_SheetThicknessLabel.Text = "0"
        '
        'T_DesignTempLabel
        '
        Me.T_DesignTempLabel.AutoSize = True
        Me.T_DesignTempLabel.ForeColor = System.Drawing.Color.Black
        Me.T_DesignTempLabel.Location = New System.Drawing.Point(579, 44)
        Me.T_DesignTempLabel.Name = "T_DesignTempLabel"
        Me.T_DesignTempLabel.Size = New System.Drawing.Size(13, 13)
        Me.T_DesignTempLabel.TabIndex = 33
        Me.T_DesignTempLabel.Text = "0"
        '
        'T_DesignPressureLabel
        '
        Me.T_DesignPressureLabel.AutoSize = True
        Me.T_DesignPressureLabel.ForeColor = System.Drawing.Color.Black
        Me.T_DesignPressureLabel.Location = New System.Drawing.Point(579, 19)
        Me.T_DesignPressureLabel.Name = "T_DesignPressureLabel"
        Me.T_DesignPressureLabel.Size = New System.Drawing.Size(13, 13)
        Me.T_DesignPressureLabel.TabIndex = 32
        Me.T_DesignPressureLabel.Text = "0"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(389, 125)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(91, 13)
        Me.Label192.TabIndex = 31
        Me.Label192.Text = "Nozzle Thickness"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(389, 69)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(113, 13)
        Me.Label193.TabIndex = 30
        Me.Label193.Text = "Tube sheet Thickness"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Location = New System.Drawing.Point(389, 44)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(155, 13)
        Me.Label194.TabIndex = 29
        Me.Label194.Text = "Tube Side Design Temperature"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(389, 19)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(136, 13)
        Me.Label195.TabIndex = 28
        Me.Label195.Text = "Tube Side Design Pressure"
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.TubeHoleDiameterUnitLabel)
        Me.GroupBox45.Controls.Add(Me.TubeHoleDiameterLabel)
        Me.GroupBox45.Controls.Add(Me.Label183)
        Me.GroupBox45.Controls.Add(Me.Label185)
        Me.GroupBox45.ForeColor = System.Drawing.Color.Black
        Me.GroupBox45.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(371, 58)
        Me.GroupBox45.TabIndex = 2
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Tube Holes in Buffles"
        '
        'TubeHoleDiameterUnitLabel
        '
        Me.TubeHoleDiameterUnitLabel.AutoSize = True
        Me.TubeHoleDiameterUnitLabel.Location = New System.Drawing.Point(303, 37)
        Me.TubeHoleDiameterUnitLabel.Name = "TubeHoleDiameterUnitLabel"
        Me.TubeHoleDiameterUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.TubeHoleDiameterUnitLabel.TabIndex = 3
        Me.TubeHoleDiameterUnitLabel.Text = "-"
        '
        'TubeHoleDiameterLabel
        '
        Me.TubeHoleDiameterLabel.AutoSize = True
        Me.TubeHoleDiameterLabel.Location = New System.Drawing.Point(219, 37)
        Me.TubeHoleDiameterLabel.Name = "TubeHoleDiameterLabel"
        Me.TubeHoleDiameterLabel.Size = New System.Drawing.Size(13, 13)
        Me.TubeHoleDiameterLabel.TabIndex = 2
        Me.TubeHoleDiameterLabel.Text = "0"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(191, 16)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(80, 13)
        Me.Label183.TabIndex = 1
        Me.Label183.Text = "Standard Value"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(6, 37)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(89, 13)
        Me.Label185.TabIndex = 0
        Me.Label185.Text = "Diameter of Hole "
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.MinNoTieRodsLabel)
        Me.GroupBox46.Controls.Add(Me.Label188)
        Me.GroupBox46.Controls.Add(Me.TieRodDiameterUnitLabel)
        Me.GroupBox46.Controls.Add(Me.TieRodDiameterLabel)
        Me.GroupBox46.Controls.Add(Me.Label189)
        Me.GroupBox46.ForeColor = System.Drawing.Color.Black
        Me.GroupBox46.Location = New System.Drawing.Point(6, 85)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(371, 58)
        Me.GroupBox46.TabIndex = 3
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Tie Rods"
        '
        'MinNoTieRodsLabel
        '
        Me.MinNoTieRodsLabel.AutoSize = True
        Me.MinNoTieRodsLabel.Location = New System.Drawing.Point(219, 38)
        Me.MinNoTieRodsLabel.Name = "MinNoTieRodsLabel"
        Me.MinNoTieRodsLabel.Size = New System.Drawing.Size(13, 13)
        Me.MinNoTieRodsLabel.TabIndex = 6
        Me.MinNoTieRodsLabel.Text = "0"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(6, 38)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(146, 13)
        Me.Label188.TabIndex = 5
        Me.Label188.Text = "Minimum Number of Tie Rods"
        '
        'TieRodDiameterUnitLabel
        '
        Me.TieRodDiameterUnitLabel.AutoSize = True
        Me.TieRodDiameterUnitLabel.Location = New System.Drawing.Point(303, 16)
        Me.TieRodDiameterUnitLabel.Name = "TieRodDiameterUnitLabel"
        Me.TieRodDiameterUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.TieRodDiameterUnitLabel.TabIndex = 4
        Me.TieRodDiameterUnitLabel.Text = "-"
        '
        'TieRodDiameterLabel
        '
        Me.TieRodDiameterLabel.AutoSize = True
        Me.TieRodDiameterLabel.Location = New System.Drawing.Point(219, 16)
        Me.TieRodDiameterLabel.Name = "TieRodDiameterLabel"
        Me.TieRodDiameterLabel.Size = New System.Drawing.Size(13, 13)
        Me.TieRodDiameterLabel.TabIndex = 4
        Me.TieRodDiameterLabel.Text = "0"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(6, 16)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(165, 13)
        Me.Label189.TabIndex = 0
        Me.Label189.Text = "Recommended Tie Rod Diameter"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.S_NozThikcknessOutletUnit)
        Me.GroupBox42.Controls.Add(Me.S_NozThicknessOutletLabel)
        Me.GroupBox42.Controls.Add(Me.Label50)
        Me.GroupBox42.Controls.Add(Me.S_DesignTempUnitLabel)
        Me.GroupBox42.Controls.Add(Me.S_NozzleThicknessUnitLabel)
        Me.GroupBox42.Controls.Add(Me.S_HeadThicknessUnitLabel)
        Me.GroupBox42.Controls.Add(Me.Calc11Command)
        Me.GroupBox42.Controls.Add(Me.S_DesignPressureUnitLabel)
        Me.GroupBox42.Controls.Add(Me.S_NozzleThicknessLabel)
        Me.GroupBox42.Controls.Add(Me.S_HeadThicknessLabel)
        Me.GroupBox42.Controls.Add(Me.S_DesignTempLabel)
        Me.GroupBox42.Controls.Add(Me.S_DesignPressureLabel)
        Me.GroupBox42.Controls.Add(Me.Label176)
        Me.GroupBox42.Controls.Add(Me.Label177)
        Me.GroupBox42.Controls.Add(Me.Label178)
        Me.GroupBox42.Controls.Add(Me.Label180)
        Me.GroupBox42.Controls.Add(Me.Label182)
        Me.GroupBox42.Controls.Add(Me.GroupBox43)
        Me.GroupBox42.Controls.Add(Me.GroupBox44)
        Me.GroupBox42.ForeColor = System.Drawing.Color.Black
        Me.GroupBox42.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(736, 256)
        Me.GroupBox42.TabIndex = 1
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Shell Side"
        '
        'S_NozThikcknessOutletUnit
        '
        Me.S_NozThikcknessOutletUnit.AutoSize = True
        Me.S_NozThikcknessOutletUnit.Location = New System.Drawing.Point(669, 183)
        Me.S_NozThikcknessOutletUnit.Name = "S_NozThikcknessOutletUnit"
        Me.S_NozThikcknessOutletUnit.Size = New System.Drawing.Size(10, 13)
        Me.S_NozThikcknessOutletUnit.TabIndex = 28
        Me.S_NozThikcknessOutletUnit.Text = "-"
        '
        'S_NozThicknessOutletLabel
        '
        Me.S_NozThicknessOutletLabel.AutoSize = True
        Me.S_NozThicknessOutletLabel.Location = New System.Drawing.Point(579, 183)
        Me.S_NozThicknessOutletLabel.Name = "S_NozThicknessOutletLabel"
        Me.S_NozThicknessOutletLabel.Size = New System.Drawing.Size(13, 13)
        Me.S_NozThicknessOutletLabel.TabIndex = 27
        Me.S_NozThicknessOutletLabel.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(407, 183)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(35, 13)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "Outlet"
        '
        'S_DesignTempUnitLabel
        '
        Me.S_DesignTempUnitLabel.AutoSize = True
        Me.S_DesignTempUnitLabel.Location = New System.Drawing.Point(669, 76)
        Me.S_DesignTempUnitLabel.Name = "S_DesignTempUnitLabel"
        Me.S_DesignTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_DesignTempUnitLabel.TabIndex = 25
        Me.S_DesignTempUnitLabel.Text = "-"
        '
        'S_NozzleThicknessUnitLabel
        '
        Me.S_NozzleThicknessUnitLabel.AutoSize = True
        Me.S_NozzleThicknessUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_NozzleThicknessUnitLabel.Location = New System.Drawing.Point(669, 159)
        Me.S_NozzleThicknessUnitLabel.Name = "S_NozzleThicknessUnitLabel"
        Me.S_NozzleThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_NozzleThicknessUnitLabel.TabIndex = 24
        Me.S_NozzleThicknessUnitLabel.Text = "-"
        '
        'S_HeadThicknessUnitLabel
        '
        Me.S_HeadThicknessUnitLabel.AutoSize = True
        Me.S_HeadThicknessUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_HeadThicknessUnitLabel.Location = New System.Drawing.Point(669, 110)
        Me.S_HeadThicknessUnitLabel.Name = "S_HeadThicknessUnitLabel"
        Me.S_HeadThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_HeadThicknessUnitLabel.TabIndex = 23
        Me.S_HeadThicknessUnitLabel.Text = "-"
        '
        'S_DesignPressureUnitLabel
        '
        Me.S_DesignPressureUnitLabel.AutoSize = True
        Me.S_DesignPressureUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_DesignPressureUnitLabel.Location = New System.Drawing.Point(669, 45)
        Me.S_DesignPressureUnitLabel.Name = "S_DesignPressureUnitLabel"
        Me.S_DesignPressureUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_DesignPressureUnitLabel.TabIndex = 22
        Me.S_DesignPressureUnitLabel.Text = "-"
        '
        'S_NozzleThicknessLabel
        '
        Me.S_NozzleThicknessLabel.AutoSize = True
        Me.S_NozzleThicknessLabel.ForeColor = System.Drawing.Color.Black
        Me.S_NozzleThicknessLabel.Location = New System.Drawing.Point(579, 159)
        Me.S_NozzleThicknessLabel.Name = "S_NozzleThicknessLabel"
        Me.S_NozzleThicknessLabel.Size = New System.Drawing.Size(13, 13)
        Me.S_NozzleThicknessLabel.TabIndex = 21
        Me.S_NozzleThicknessLabel.Text = "0"
        '
        'S_HeadThicknessLabel
        '
        Me.S_HeadThicknessLabel.AutoSize = True
        Me.S_HeadThicknessLabel.ForeColor = System.Drawing.Color.Black
        Me.S_HeadThicknessLabel.Location = New System.Drawing.Point(579, 110)
        Me.S_HeadThicknessLabel.Name = "S_HeadThicknessLabel"
        Me.S_HeadThicknessLabel.Size = New System.Drawing.Size(13, 13)
        Me.S_HeadThicknessLabel.TabIndex = 20
        Me.S_HeadThicknessLabel.Text = "0"
        '
        'S_DesignTempLabel
        '
        Me.S_DesignTempLabel.AutoSize = True
        Me.S_DesignTempLabel.ForeColor = System.Drawing.Color.Black
        Me.S_DesignTempLabel.Location = New System.Drawing.Point(579, 76)
        Me.S_DesignTempLabel.Name = "S_DesignTempLabel"
        Me.S_DesignTempLabel.Size = New System.Drawing.Size(13, 13)
        Me.S_DesignTempLabel.TabIndex = 19
        Me.S_DesignTempLabel.Text = "0"
        '
        'S_DesignPressureLabel
        '
        Me.S_DesignPressureLabel.AutoSize = True
        Me.S_DesignPressureLabel.ForeColor = System.Drawing.Color.Black
        Me.S_DesignPressureLabel.Location = New System.Drawing.Point(579, 45)
        Me.S_DesignPressureLabel.Name = "S_DesignPressureLabel"
        Me.S_DesignPressureLabel.Size = New System.Drawing.Size(13, 13)
        Me.S_DesignPressureLabel.TabIndex = 18
        Me.S_DesignPressureLabel.Text = "0"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Location = New System.Drawing.Point(407, 159)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(27, 13)
        Me.Label176.TabIndex = 17
        Me.Label176.Text = "Inlet"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Location = New System.Drawing.Point(389, 139)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(96, 13)
        Me.Label177.TabIndex = 16
        Me.Label177.Text = "Nozzles Thickness"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(389, 110)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(85, 13)
        Me.Label178.TabIndex = 15
        Me.Label178.Text = "Head Thickness"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(389, 76)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(153, 13)
        Me.Label180.TabIndex = 14
        Me.Label180.Text = "Shell Side Design Temperature"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Location = New System.Drawing.Point(389, 45)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(134, 13)
        Me.Label182.TabIndex = 13
        Me.Label182.Text = "Shell Side Design Pressure"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.AdjustShellThicknessCheckBox)
        Me.GroupBox43.Controls.Add(Me.AdjustedShellThicknessUnitLabel)
        Me.GroupBox43.Controls.Add(Me.AdjustedShellThicknessText)
        Me.GroupBox43.Controls.Add(Me.ODsUnitLabel)
        Me.GroupBox43.Controls.Add(Me.Ds_unitLabel)
        Me.GroupBox43.Controls.Add(Me.ShellThicknessUnitLabel)
        Me.GroupBox43.Controls.Add(Me.MinRecommendedShellThicknessUnitLabel)
        Me.GroupBox43.Controls.Add(Me.ODsLabel)
        Me.GroupBox43.Controls.Add(Me.Ds_Label)
        Me.GroupBox43.Controls.Add(Me.ShellThicknessLabel)
        Me.GroupBox43.Controls.Add(Me.MinRecommendedShellThicknessLabel)
        Me.GroupBox43.Controls.Add(Me.Label158)
        Me.GroupBox43.Controls.Add(Me.Label160)
        Me.GroupBox43.Controls.Add(Me.Label163)
        Me.GroupBox43.Controls.Add(Me.Label165)
        Me.GroupBox43.Location = New System.Drawing.Point(6, 88)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(371, 162)
        Me.GroupBox43.TabIndex = 1
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Shell Thickness"
        '
        'AdjustShellThicknessCheckBox
        '
        Me.AdjustShellThicknessCheckBox.AutoCheck = False
        Me.AdjustShellThicknessCheckBox.AutoSize = True
        Me.AdjustShellThicknessCheckBox.ForeColor = System.Drawing.Color.Black
        Me.AdjustShellThicknessCheckBox.Location = New System.Drawing.Point(126, 47)
        Me.AdjustShellThicknessCheckBox.Name = "AdjustShellThicknessCheckBox"
        Me.AdjustShellThicknessCheckBox.Size = New System.Drawing.Size(55, 17)
        Me.AdjustShellThicknessCheckBox.TabIndex = 15
        Me.AdjustShellThicknessCheckBox.Text = "Adjust"
        Me.AdjustShellThicknessCheckBox.UseVisualStyleBackColor = True
        '
        'AdjustedShellThicknessUnitLabel
        '
        Me.AdjustedShellThicknessUnitLabel.AutoSize = True
        Me.AdjustedShellThicknessUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.AdjustedShellThicknessUnitLabel.Location = New System.Drawing.Point(297, 71)
        Me.AdjustedShellThicknessUnitLabel.Name = "AdjustedShellThicknessUnitLabel"
        Me.AdjustedShellThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.AdjustedShellThicknessUnitLabel.TabIndex = 14
        Me.AdjustedShellThicknessUnitLabel.Text = "-"
        Me.AdjustedShellThicknessUnitLabel.Visible = False
        '
        'AdjustedShellThicknessText
        '
        Me.AdjustedShellThicknessText.BackColor = System.Drawing.Color.White
        Me.AdjustedShellThicknessText.Location = New System.Drawing.Point(194, 68)
        Me.AdjustedShellThicknessText.Name = "AdjustedShellThicknessText"
        Me.AdjustedShellThicknessText.ReadOnly = True
        Me.AdjustedShellThicknessText.Size = New System.Drawing.Size(52, 20)
        Me.AdjustedShellThicknessText.TabIndex = 8
        Me.AdjustedShellThicknessText.Tag = "x"
        Me.AdjustedShellThicknessText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AdjustedShellThicknessText.Visible = False
        '
        'ODsUnitLabel
        '
        Me.ODsUnitLabel.AutoSize = True
        Me.ODsUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ODsUnitLabel.Location = New System.Drawing.Point(297, 129)
        Me.ODsUnitLabel.Name = "ODsUnitLabel"
        Me.ODsUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ODsUnitLabel.TabIndex = 13
        Me.ODsUnitLabel.Text = "-"
        '
        'Ds_unitLabel
        '
        Me.Ds_unitLabel.AutoSize = True
        Me.Ds_unitLabel.ForeColor = System.Drawing.Color.Black
        Me.Ds_unitLabel.Location = New System.Drawing.Point(297, 107)
        Me.Ds_unitLabel.Name = "Ds_unitLabel"
        Me.Ds_unitLabel.Size = New System.Drawing.Size(10, 13)
        Me.Ds_unitLabel.TabIndex = 12
        Me.Ds_unitLabel.Text = "-"
        '
        'ShellThicknessUnitLabel
        '
        Me.ShellThicknessUnitLabel.AutoSize = True
        Me.ShellThicknessUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ShellThicknessUnitLabel.Location = New System.Drawing.Point(297, 48)
        Me.ShellThicknessUnitLabel.Name = "ShellThicknessUnitLabel"
        Me.ShellThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ShellThicknessUnitLabel.TabIndex = 11
        Me.ShellThicknessUnitLabel.Text = "-"
        '
        'MinRecommendedShellThicknessUnitLabel
        '
        Me.MinRecommendedShellThicknessUnitLabel.AutoSize = True
        Me.MinRecommendedShellThicknessUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.MinRecommendedShellThicknessUnitLabel.Location = New System.Drawing.Point(297, 22)
        Me.MinRecommendedShellThicknessUnitLabel.Name = "MinRecommendedShellThicknessUnitLabel"
        Me.MinRecommendedShellThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.MinRecommendedShellThicknessUnitLabel.TabIndex = 10
        Me.MinRecommendedShellThicknessUnitLabel.Text = "-"
        '
        'ODsLabel
        '
        Me.ODsLabel.AutoSize = True
        Me.ODsLabel.ForeColor = System.Drawing.Color.Black
        Me.ODsLabel.Location = New System.Drawing.Point(213, 129)
        Me.ODsLabel.Name = "ODsLabel"
        Me.ODsLabel.Size = New System.Drawing.Size(13, 13)
        Me.ODsLabel.TabIndex = 9
        Me.ODsLabel.Text = "0"
        '
        'Ds_Label
        '
        Me.Ds_Label.AutoSize = True
        Me.Ds_Label.ForeColor = System.Drawing.Color.Black
        Me.Ds_Label.Location = New System.Drawing.Point(213, 107)
        Me.Ds_Label.Name = "Ds_Label"
        Me.Ds_Label.Size = New System.Drawing.Size(13, 13)
        Me.Ds_Label.TabIndex = 8
        Me.Ds_Label.Text = "0"
        '
        'ShellThicknessLabel
        '
        Me.ShellThicknessLabel.AutoSize = True
        Me.ShellThicknessLabel.ForeColor = System.Drawing.Color.Black
        Me.ShellThicknessLabel.Location = New System.Drawing.Point(213, 48)
        Me.ShellThicknessLabel.Name = "ShellThicknessLabel"
        Me.ShellThicknessLabel.Size = New System.Drawing.Size(13, 13)
        Me.ShellThicknessLabel.TabIndex = 7
        Me.ShellThicknessLabel.Text = "0"
        '
        'MinRecommendedShellThicknessLabel
        '
        Me.MinRecommendedShellThicknessLabel.AutoSize = True
        Me.MinRecommendedShellThicknessLabel.ForeColor = System.Drawing.Color.Black
        Me.MinRecommendedShellThicknessLabel.Location = New System.Drawing.Point(213, 22)
        Me.MinRecommendedShellThicknessLabel.Name = "MinRecommendedShellThicknessLabel"
        Me.MinRecommendedShellThicknessLabel.Size = New System.Drawing.Size(13, 13)
        Me.MinRecommendedShellThicknessLabel.TabIndex = 6
        Me.MinRecommendedShellThicknessLabel.Text = "0"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Location = New System.Drawing.Point(6, 129)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(134, 13)
    End Sub

End Class
