Partial Class rate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TP5
        '
        Me.TP5.Controls.Add(Me.GroupBox24)
        Me.TP5.Controls.Add(Me.Button3)
        Me.TP5.Controls.Add(Me.Button4)
        Me.TP5.Location = New System.Drawing.Point(4, 22)
        Me.TP5.Name = "TP5"
        Me.TP5.Padding = New System.Windows.Forms.Padding(3)
        Me.TP5.Size = New System.Drawing.Size(748, 507)
        Me.TP5.TabIndex = 4
        Me.TP5.Text = "Step 5"
        Me.TP5.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.ShellSideFluidLabel)
        Me.GroupBox24.Controls.Add(Me.Label81)
        Me.GroupBox24.Controls.Add(Me.S_AreacrossflowLabel)
        Me.GroupBox24.Controls.Add(Me.S_AreacrossflowUnitLabel)
        Me.GroupBox24.Controls.Add(Me.Label84)
        Me.GroupBox24.Controls.Add(Me.S_BaffleSpacingLabel)
        Me.GroupBox24.Controls.Add(Me.S_BaffleSpacingUnitLabel)
        Me.GroupBox24.Controls.Add(Me.Label85)
        Me.GroupBox24.Controls.Add(Me.S_DeLabel)
        Me.GroupBox24.Controls.Add(Me.S_DeUnitLabel)
        Me.GroupBox24.Controls.Add(Me.Label86)
        Me.GroupBox24.Controls.Add(Me.S_VolumetricFlowLabel)
        Me.GroupBox24.Controls.Add(Me.S_VolumetricFlowUnitLabel)
        Me.GroupBox24.Controls.Add(Me.Label89)
        Me.GroupBox24.Controls.Add(Me.S_VelocityLabel)
        Me.GroupBox24.Controls.Add(Me.S_VelocityUnitLabel)
        Me.GroupBox24.Controls.Add(Me.Label118)
        Me.GroupBox24.Controls.Add(Me.S_ReynoldnumberLabel)
        Me.GroupBox24.Controls.Add(Me.Label91)
        Me.GroupBox24.Controls.Add(Me.S_PrandtlNumberLabel)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(736, 290)
        Me.GroupBox24.TabIndex = 0
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Shell Side"
        '
        'ShellSideFluidLabel
        '
        Me.ShellSideFluidLabel.AutoSize = True
        Me.ShellSideFluidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShellSideFluidLabel.ForeColor = System.Drawing.Color.Navy
        Me.ShellSideFluidLabel.Location = New System.Drawing.Point(10, 22)
        Me.ShellSideFluidLabel.Name = "ShellSideFluidLabel"
        Me.ShellSideFluidLabel.Size = New System.Drawing.Size(10, 15)
        Me.ShellSideFluidLabel.TabIndex = 0
        Me.ShellSideFluidLabel.Text = "-"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(10, 56)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(148, 13)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "Area for Cross Flow (As)"
        '
        'S_AreacrossflowLabel
        '
        Me.S_AreacrossflowLabel.AutoSize = True
        Me.S_AreacrossflowLabel.ForeColor = System.Drawing.Color.Black
        Me.S_AreacrossflowLabel.Location = New System.Drawing.Point(300, 56)
        Me.S_AreacrossflowLabel.Name = "S_AreacrossflowLabel"
        Me.S_AreacrossflowLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_AreacrossflowLabel.TabIndex = 2
        Me.S_AreacrossflowLabel.Text = "-"
        '
        'S_AreacrossflowUnitLabel
        '
        Me.S_AreacrossflowUnitLabel.AutoSize = True
        Me.S_AreacrossflowUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_AreacrossflowUnitLabel.Location = New System.Drawing.Point(460, 56)
        Me.S_AreacrossflowUnitLabel.Name = "S_AreacrossflowUnitLabel"
        Me.S_AreacrossflowUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_AreacrossflowUnitLabel.TabIndex = 3
        Me.S_AreacrossflowUnitLabel.Text = "-"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(10, 88)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(88, 13)
        Me.Label84.TabIndex = 4
        Me.Label84.Text = "Baffle Spacing"
        '
        'S_BaffleSpacingLabel
        '
        Me.S_BaffleSpacingLabel.AutoSize = True
        Me.S_BaffleSpacingLabel.ForeColor = System.Drawing.Color.Black
        Me.S_BaffleSpacingLabel.Location = New System.Drawing.Point(300, 88)
        Me.S_BaffleSpacingLabel.Name = "S_BaffleSpacingLabel"
        Me.S_BaffleSpacingLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_BaffleSpacingLabel.TabIndex = 5
        Me.S_BaffleSpacingLabel.Text = "-"
        '
        'S_BaffleSpacingUnitLabel
        '
        Me.S_BaffleSpacingUnitLabel.AutoSize = True
        Me.S_BaffleSpacingUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_BaffleSpacingUnitLabel.Location = New System.Drawing.Point(460, 88)
        Me.S_BaffleSpacingUnitLabel.Name = "S_BaffleSpacingUnitLabel"
        Me.S_BaffleSpacingUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_BaffleSpacingUnitLabel.TabIndex = 6
        Me.S_BaffleSpacingUnitLabel.Text = "-"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(10, 120)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(148, 13)
        Me.Label85.TabIndex = 7
        Me.Label85.Text = "Equivalent Diameter (De)"
        '
        'S_DeLabel
        '
        Me.S_DeLabel.AutoSize = True
        Me.S_DeLabel.ForeColor = System.Drawing.Color.Black
        Me.S_DeLabel.Location = New System.Drawing.Point(300, 120)
        Me.S_DeLabel.Name = "S_DeLabel"
        Me.S_DeLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_DeLabel.TabIndex = 8
        Me.S_DeLabel.Text = "-"
        '
        'S_DeUnitLabel
        '
        Me.S_DeUnitLabel.AutoSize = True
        Me.S_DeUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_DeUnitLabel.Location = New System.Drawing.Point(460, 120)
        Me.S_DeUnitLabel.Name = "S_DeUnitLabel"
        Me.S_DeUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_DeUnitLabel.TabIndex = 9
        Me.S_DeUnitLabel.Text = "-"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(10, 152)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(160, 13)
        Me.Label86.TabIndex = 10
        Me.Label86.Text = "Shell Side Volumetric Flow"
        '
        'S_VolumetricFlowLabel
        '
        Me.S_VolumetricFlowLabel.AutoSize = True
        Me.S_VolumetricFlowLabel.ForeColor = System.Drawing.Color.Black
        Me.S_VolumetricFlowLabel.Location = New System.Drawing.Point(300, 152)
        Me.S_VolumetricFlowLabel.Name = "S_VolumetricFlowLabel"
        Me.S_VolumetricFlowLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_VolumetricFlowLabel.TabIndex = 11
        Me.S_VolumetricFlowLabel.Text = "-"
        '
        'S_VolumetricFlowUnitLabel
        '
        Me.S_VolumetricFlowUnitLabel.AutoSize = True
        Me.S_VolumetricFlowUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_VolumetricFlowUnitLabel.Location = New System.Drawing.Point(460, 152)
        Me.S_VolumetricFlowUnitLabel.Name = "S_VolumetricFlowUnitLabel"
        Me.S_VolumetricFlowUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_VolumetricFlowUnitLabel.TabIndex = 12
        Me.S_VolumetricFlowUnitLabel.Text = "-"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(10, 184)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(118, 13)
        Me.Label89.TabIndex = 13
        Me.Label89.Text = "Shell Side Velocity"
        '
        'S_VelocityLabel
        '
        Me.S_VelocityLabel.AutoSize = True
        Me.S_VelocityLabel.ForeColor = System.Drawing.Color.Black
        Me.S_VelocityLabel.Location = New System.Drawing.Point(300, 184)
        Me.S_VelocityLabel.Name = "S_VelocityLabel"
        Me.S_VelocityLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_VelocityLabel.TabIndex = 14
        Me.S_VelocityLabel.Text = "-"
        '
        'S_VelocityUnitLabel
        '
        Me.S_VelocityUnitLabel.AutoSize = True
        Me.S_VelocityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_VelocityUnitLabel.Location = New System.Drawing.Point(460, 184)
        Me.S_VelocityUnitLabel.Name = "S_VelocityUnitLabel"
        Me.S_VelocityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_VelocityUnitLabel.TabIndex = 15
        Me.S_VelocityUnitLabel.Text = "-"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(10, 216)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(124, 13)
        Me.Label118.TabIndex = 16
        Me.Label118.Text = "Reynolds number (Re)"
        '
        'S_ReynoldnumberLabel
        '
        Me.S_ReynoldnumberLabel.AutoSize = True
        Me.S_ReynoldnumberLabel.ForeColor = System.Drawing.Color.Black
        Me.S_ReynoldnumberLabel.Location = New System.Drawing.Point(300, 216)
        Me.S_ReynoldnumberLabel.Name = "S_ReynoldnumberLabel"
        Me.S_ReynoldnumberLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_ReynoldnumberLabel.TabIndex = 17
        Me.S_ReynoldnumberLabel.Text = "-"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(10, 248)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(118, 13)
        Me.Label91.TabIndex = 18
        Me.Label91.Text = "Prandtl number (Pr)"
        '
        'S_PrandtlNumberLabel
        '
        Me.S_PrandtlNumberLabel.AutoSize = True
        Me.S_PrandtlNumberLabel.ForeColor = System.Drawing.Color.Black
        Me.S_PrandtlNumberLabel.Location = New System.Drawing.Point(300, 248)
        Me.S_PrandtlNumberLabel.Name = "S_PrandtlNumberLabel"
        Me.S_PrandtlNumberLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_PrandtlNumberLabel.TabIndex = 19
        Me.S_PrandtlNumberLabel.Text = "-"
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.arrow_left
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(339, 478)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(64, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Back"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.arrow_right
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(409, 478)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(64, 23)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Next"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TP6
        '
        Me.TP6.Controls.Add(Me.GroupBox33)
        Me.TP6.Controls.Add(Me.GroupBox29)
        Me.TP6.Controls.Add(Me.Calculate3Button)
        Me.TP6.Controls.Add(Me.Button5)
        Me.TP6.Controls.Add(Me.Button6)
        Me.TP6.Location = New System.Drawing.Point(4, 22)
        Me.TP6.Name = "TP6"
        Me.TP6.Padding = New System.Windows.Forms.Padding(3)
        Me.TP6.Size = New System.Drawing.Size(748, 507)
        Me.TP6.TabIndex = 5
        Me.TP6.Text = "Step 6"
        Me.TP6.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.T_CorrelationDescLabel)
        Me.GroupBox33.Controls.Add(Me.TubeNuTabControl)
        Me.GroupBox33.Controls.Add(Me.Label51)
        Me.GroupBox33.Controls.Add(Me.T_NuTextBox)
        Me.GroupBox33.Controls.Add(Me.JhLabel)
        Me.GroupBox33.Controls.Add(Me.T_JhTextBox)
        Me.GroupBox33.Controls.Add(Me.T_RePrLabel)
        Me.GroupBox33.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(739, 356)
        Me.GroupBox33.TabIndex = 0
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Select A Tube Side Correlation"
        '
        'T_CorrelationDescLabel
        '
        Me.T_CorrelationDescLabel.AutoSize = True
        Me.T_CorrelationDescLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CorrelationDescLabel.Location = New System.Drawing.Point(11, 16)
        Me.T_CorrelationDescLabel.Name = "T_CorrelationDescLabel"
        Me.T_CorrelationDescLabel.Size = New System.Drawing.Size(33, 18)
        Me.T_CorrelationDescLabel.TabIndex = 0
        Me.T_CorrelationDescLabel.Text = "-----"
        '
        'TubeNuTabControl
        '
        Me.TubeNuTabControl.Controls.Add(Me.TabPage1)
        Me.TubeNuTabControl.Controls.Add(Me.TabPage2)
        Me.TubeNuTabControl.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TubeNuTabControl.Location = New System.Drawing.Point(6, 85)
        Me.TubeNuTabControl.Name = "TubeNuTabControl"
        Me.TubeNuTabControl.SelectedIndex = 0
        Me.TubeNuTabControl.Size = New System.Drawing.Size(611, 261)
        Me.TubeNuTabControl.TabIndex = 1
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
        Me.TubeCorrelationsListBox.Items.AddRange(New Object() {"Nu = 0.027 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.023 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.021 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 1.86 * ([Re * Pr * (Di/L)]^0.33) * [u/u wall]^0.14", "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.036 * [Re^0.8] * [Pr^0.33] * [Di/L]^0.055", "Nu = 0.0225 * [Re^0.8] * [Pr^0.3]", "Nu = 0.0225 * [Re^0.8] * [Pr^0.4]", "Nu = f/2 * (Re - 1000) * Pr / 1 + 12.7 * [(f/2)^0.5] * [(Pr^0.67) - 1]", "Nu = [(f/2) * Re * Pr] / [1.07 + 12.7 * (f/2)^0.5 * (Pr ^0.67 - 1)]"})
        Me.TubeCorrelationsListBox.Location = New System.Drawing.Point(6, 3)
        Me.TubeCorrelationsListBox.Name = "TubeCorrelationsListBox"
        Me.TubeCorrelationsListBox.Size = New System.Drawing.Size(591, 220)
        Me.TubeCorrelationsListBox.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TCorr2DataGridView)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.TUserNuLabelButton)
        Me.TabPage2.Controls.Add(Me.refreshTubeUserNuPictureBox)
        Me.TabPage2.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(603, 232)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "User Correlations"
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
        Me.TCorr2DataGridView.TabIndex = 0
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
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 214)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(106, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Add a Correlation"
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
        Me.TUserNuLabelButton.TabIndex = 2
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
        Me.refreshTubeUserNuPictureBox.TabIndex = 3
        Me.refreshTubeUserNuPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.refreshTubeUserNuPictureBox, "Refresh User Correlations Grid")
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(623, 85)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(94, 26)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Nusselt Number " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Nu) = "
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
        'JhLabel
        '
        Me.JhLabel.AutoSize = True
        Me.JhLabel.Location = New System.Drawing.Point(623, 159)
        Me.JhLabel.Name = "JhLabel"
        Me.JhLabel.Size = New System.Drawing.Size(28, 13)
        Me.JhLabel.TabIndex = 4
        Me.JhLabel.Text = "Jh ="
        Me.JhLabel.Visible = False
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
        'T_RePrLabel
        '
        Me.T_RePrLabel.Location = New System.Drawing.Point(623, 192)
        Me.T_RePrLabel.Name = "T_RePrLabel"
        Me.T_RePrLabel.Size = New System.Drawing.Size(105, 51)
        Me.T_RePrLabel.TabIndex = 6
        Me.T_RePrLabel.Text = "-"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.T_EnterRadioButton)
        Me.GroupBox29.Controls.Add(Me.T_CalculateRadioButton)
        Me.GroupBox29.Controls.Add(Me.T_HDatabaseLabel)
        Me.GroupBox29.Controls.Add(Me.T_EnterHiLabel)
        Me.GroupBox29.Controls.Add(Me.T_EnterHiTextBox)
        Me.GroupBox29.Controls.Add(Me.T_EnterHiUnitLabel)
        Me.GroupBox29.Controls.Add(Me.T_CalcualteHiLabel)
        Me.GroupBox29.Controls.Add(Me.HeatTransferCoeff_hi_Label)
        Me.GroupBox29.Controls.Add(Me.HeatTransferCoeff_hi_UnitLabel)
        Me.GroupBox29.Location = New System.Drawing.Point(3, 365)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(739, 82)
        Me.GroupBox29.TabIndex = 1
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Tube Side Heat Transfer Coefficient"
        '
        'T_EnterRadioButton
        '
        Me.T_EnterRadioButton.AutoCheck = False
        Me.T_EnterRadioButton.AutoSize = True
        Me.T_EnterRadioButton.ForeColor = System.Drawing.Color.Black
        Me.T_EnterRadioButton.Location = New System.Drawing.Point(37, 29)
        Me.T_EnterRadioButton.Name = "T_EnterRadioButton"
        Me.T_EnterRadioButton.Size = New System.Drawing.Size(54, 17)
        Me.T_EnterRadioButton.TabIndex = 0
        Me.T_EnterRadioButton.TabStop = True
        Me.T_EnterRadioButton.Text = "Enter"
        Me.T_EnterRadioButton.UseVisualStyleBackColor = True
        '
        'T_CalculateRadioButton
        '
        Me.T_CalculateRadioButton.AutoCheck = False
        Me.T_CalculateRadioButton.AutoSize = True
        Me.T_CalculateRadioButton.ForeColor = System.Drawing.Color.Black
        Me.T_CalculateRadioButton.Location = New System.Drawing.Point(37, 52)
        Me.T_CalculateRadioButton.Name = "T_CalculateRadioButton"
        Me.T_CalculateRadioButton.Size = New System.Drawing.Size(78, 17)
        Me.T_CalculateRadioButton.TabIndex = 1
        Me.T_CalculateRadioButton.TabStop = True
        Me.T_CalculateRadioButton.Text = "Calculate"
        Me.T_CalculateRadioButton.UseVisualStyleBackColor = True
        '
        'T_HDatabaseLabel
        '
        Me.T_HDatabaseLabel.AutoSize = True
        Me.T_HDatabaseLabel.BackColor = System.Drawing.Color.MediumBlue
        Me.T_HDatabaseLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T_HDatabaseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_HDatabaseLabel.ForeColor = System.Drawing.Color.White
        Me.T_HDatabaseLabel.Location = New System.Drawing.Point(181, 31)
        Me.T_HDatabaseLabel.Name = "T_HDatabaseLabel"
        Me.T_HDatabaseLabel.Size = New System.Drawing.Size(14, 13)
        Me.T_HDatabaseLabel.TabIndex = 2
        Me.T_HDatabaseLabel.Text = "h"
        Me.ToolTip1.SetToolTip(Me.T_HDatabaseLabel, "Click here!")
        '
        'T_EnterHiLabel
        '
        Me.T_EnterHiLabel.AutoSize = True
        Me.T_EnterHiLabel.ForeColor = System.Drawing.Color.Black
        Me.T_EnterHiLabel.Location = New System.Drawing.Point(221, 31)
        Me.T_EnterHiLabel.Name = "T_EnterHiLabel"
        Me.T_EnterHiLabel.Size = New System.Drawing.Size(184, 13)
        Me.T_EnterHiLabel.TabIndex = 3
        Me.T_EnterHiLabel.Text = "Heat Transfer Coefficient (hi)"
        '
        'T_EnterHiTextBox
        '
        Me.T_EnterHiTextBox.BackColor = System.Drawing.Color.White
        Me.T_EnterHiTextBox.ForeColor = System.Drawing.Color.Black
        Me.T_EnterHiTextBox.Location = New System.Drawing.Point(415, 28)
        Me.T_EnterHiTextBox.Name = "T_EnterHiTextBox"
        Me.T_EnterHiTextBox.ReadOnly = True
        Me.T_EnterHiTextBox.Size = New System.Drawing.Size(72, 20)
        Me.T_EnterHiTextBox.TabIndex = 4
        Me.T_EnterHiTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_EnterHiUnitLabel
        '
        Me.T_EnterHiUnitLabel.AutoSize = True
        Me.T_EnterHiUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_EnterHiUnitLabel.Location = New System.Drawing.Point(534, 31)
        Me.T_EnterHiUnitLabel.Name = "T_EnterHiUnitLabel"
        Me.T_EnterHiUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_EnterHiUnitLabel.TabIndex = 5
        Me.T_EnterHiUnitLabel.Text = "-"
        '
        'T_CalcualteHiLabel
        '
        Me.T_CalcualteHiLabel.AutoSize = True
        Me.T_CalcualteHiLabel.ForeColor = System.Drawing.Color.Black
        Me.T_CalcualteHiLabel.Location = New System.Drawing.Point(221, 54)
        Me.T_CalcualteHiLabel.Name = "T_CalcualteHiLabel"
        Me.T_CalcualteHiLabel.Size = New System.Drawing.Size(184, 13)
        Me.T_CalcualteHiLabel.TabIndex = 6
        Me.T_CalcualteHiLabel.Text = "Heat Transfer Coefficient (hi)"
        '
        'HeatTransferCoeff_hi_Label
        '
        Me.HeatTransferCoeff_hi_Label.AutoSize = True
        Me.HeatTransferCoeff_hi_Label.ForeColor = System.Drawing.Color.Black
        Me.HeatTransferCoeff_hi_Label.Location = New System.Drawing.Point(445, 54)
        Me.HeatTransferCoeff_hi_Label.Name = "HeatTransferCoeff_hi_Label"
        Me.HeatTransferCoeff_hi_Label.Size = New System.Drawing.Size(10, 13)
        Me.HeatTransferCoeff_hi_Label.TabIndex = 7
        Me.HeatTransferCoeff_hi_Label.Text = "-"
        '
        'HeatTransferCoeff_hi_UnitLabel
        '
        Me.HeatTransferCoeff_hi_UnitLabel.AutoSize = True
        Me.HeatTransferCoeff_hi_UnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HeatTransferCoeff_hi_UnitLabel.Location = New System.Drawing.Point(534, 54)
        Me.HeatTransferCoeff_hi_UnitLabel.Name = "HeatTransferCoeff_hi_UnitLabel"
        Me.HeatTransferCoeff_hi_UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HeatTransferCoeff_hi_UnitLabel.TabIndex = 8
        Me.HeatTransferCoeff_hi_UnitLabel.Text = "-"
        '
        'Calculate3Button
        '
        Me.Calculate3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calculate3Button.ForeColor = System.Drawing.Color.Black
        Me.Calculate3Button.Image = My.Resources.Resources.calculator
        Me.Calculate3Button.Location = New System.Drawing.Point(692, 453)
        Me.Calculate3Button.Name = "Calculate3Button"
        Me.Calculate3Button.Size = New System.Drawing.Size(50, 50)
        Me.Calculate3Button.TabIndex = 2
        Me.Calculate3Button.Text = "2"
        Me.Calculate3Button.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Calculate3Button, "Calculate")
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.arrow_left
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(339, 478)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(64, 23)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "Back"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.arrow_right
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(409, 478)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(64, 23)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "Next"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TP7
        '
        Me.TP7.Controls.Add(Me.GroupBox35)
        Me.TP7.Controls.Add(Me.GroupBox30)
        Me.TP7.Controls.Add(Me.Calculate4Button)
        Me.TP7.Controls.Add(Me.Button7)
        Me.TP7.Controls.Add(Me.Button8)
        Me.TP7.Location = New System.Drawing.Point(4, 22)
        Me.TP7.Name = "TP7"
        Me.TP7.Padding = New System.Windows.Forms.Padding(3)
        Me.TP7.Size = New System.Drawing.Size(748, 507)
        Me.TP7.TabIndex = 6
        Me.TP7.Text = "Step 7"
        Me.TP7.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.S_correlationdesctextLabel)
        Me.GroupBox35.Controls.Add(Me.ShellNuTabControl)
        Me.GroupBox35.Controls.Add(Me.Label72)
        Me.GroupBox35.Controls.Add(Me.S_NuTextBox)
        Me.GroupBox35.Controls.Add(Me.S_JhLabel)
        Me.GroupBox35.Controls.Add(Me.S_JhTextBox)
        Me.GroupBox35.Controls.Add(Me.S_RePrLabel)
        Me.GroupBox35.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(739, 356)
        Me.GroupBox35.TabIndex = 0
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Select A Shell Side Correlation"
        '
        'S_correlationdesctextLabel
        '
        Me.S_correlationdesctextLabel.AutoSize = True
        Me.S_correlationdesctextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_correlationdesctextLabel.Location = New System.Drawing.Point(11, 16)
        Me.S_correlationdesctextLabel.Name = "S_correlationdesctextLabel"
        Me.S_correlationdesctextLabel.Size = New System.Drawing.Size(33, 18)
        Me.S_correlationdesctextLabel.TabIndex = 0
        Me.S_correlationdesctextLabel.Text = "-----"
        '
        'ShellNuTabControl
        '
        Me.ShellNuTabControl.Controls.Add(Me.TabPage3)
        Me.ShellNuTabControl.Controls.Add(Me.TabPage4)
        Me.ShellNuTabControl.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.ShellNuTabControl.Location = New System.Drawing.Point(6, 85)
        Me.ShellNuTabControl.Name = "ShellNuTabControl"
        Me.ShellNuTabControl.SelectedIndex = 0
        Me.ShellNuTabControl.Size = New System.Drawing.Size(611, 261)
        Me.ShellNuTabControl.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ShellSideCorrelationListBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(603, 232)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Software Correlations"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ShellSideCorrelationListBox
        '
        Me.ShellSideCorrelationListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShellSideCorrelationListBox.FormattingEnabled = True
        Me.ShellSideCorrelationListBox.ItemHeight = 24
        Me.ShellSideCorrelationListBox.Items.AddRange(New Object() {"Nu = 0.641 * [Re^0.46] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.491 * [Re^0.51] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.351 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.36 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.2 * [Re^0.6] * [Pr^0.4]", "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.131 * [Re^0.69]", "Nu = 0.131 * [Re^0.654]"})
        Me.ShellSideCorrelationListBox.Location = New System.Drawing.Point(6, 3)
        Me.ShellSideCorrelationListBox.Name = "ShellSideCorrelationListBox"
        Me.ShellSideCorrelationListBox.Size = New System.Drawing.Size(591, 220)
        Me.ShellSideCorrelationListBox.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SCorr2DataGridView)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.SUserNuLabelButton)
        Me.TabPage4.Controls.Add(Me.refreshShellUserNuPictureBox)
        Me.TabPage4.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(603, 232)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "User Correlations"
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
        Me.SCorr2DataGridView.Size = New System.Drawing.Size(591, 199)
        Me.SCorr2DataGridView.TabIndex = 0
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
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 214)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(106, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Add a Correlation"
        '
        'SUserNuLabelButton
        '
        Me.SUserNuLabelButton.AutoSize = True
        Me.SUserNuLabelButton.BackColor = System.Drawing.Color.Purple
        Me.SUserNuLabelButton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SUserNuLabelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SUserNuLabelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUserNuLabelButton.ForeColor = System.Drawing.Color.White
        Me.SUserNuLabelButton.Location = New System.Drawing.Point(102, 214)
        Me.SUserNuLabelButton.Name = "SUserNuLabelButton"
        Me.SUserNuLabelButton.Size = New System.Drawing.Size(23, 15)
        Me.SUserNuLabelButton.TabIndex = 2
        Me.SUserNuLabelButton.Text = "Nu"
        Me.SUserNuLabelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.SUserNuLabelButton, "Open User correlations database")
        '
        'refreshShellUserNuPictureBox
        '
        Me.refreshShellUserNuPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.refreshShellUserNuPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.refreshShellUserNuPictureBox.Image = My.Resources.Resources.arrow_refresh
        Me.refreshShellUserNuPictureBox.Location = New System.Drawing.Point(574, 211)
        Me.refreshShellUserNuPictureBox.Name = "refreshShellUserNuPictureBox"
        Me.refreshShellUserNuPictureBox.Size = New System.Drawing.Size(23, 18)
        Me.refreshShellUserNuPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.refreshShellUserNuPictureBox.TabIndex = 3
        Me.refreshShellUserNuPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.refreshShellUserNuPictureBox, "Refresh User Correlations Grid")
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(623, 85)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(94, 26)
        Me.Label72.TabIndex = 2
        Me.Label72.Text = "Nusselt Number " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Nu) = "
        '
        'S_NuTextBox
        '
        Me.S_NuTextBox.BackColor = System.Drawing.Color.White
        Me.S_NuTextBox.Enabled = False
        Me.S_NuTextBox.Location = New System.Drawing.Point(656, 120)
        Me.S_NuTextBox.Name = "S_NuTextBox"
        Me.S_NuTextBox.ReadOnly = True
        Me.S_NuTextBox.Size = New System.Drawing.Size(72, 20)
        Me.S_NuTextBox.TabIndex = 3
        Me.S_NuTextBox.Tag = "x"
        Me.S_NuTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_JhLabel
        '
        Me.S_JhLabel.AutoSize = True
        Me.S_JhLabel.Location = New System.Drawing.Point(623, 159)
        Me.S_JhLabel.Name = "S_JhLabel"
        Me.S_JhLabel.Size = New System.Drawing.Size(28, 13)
        Me.S_JhLabel.TabIndex = 4
        Me.S_JhLabel.Text = "Jh ="
        Me.S_JhLabel.Visible = False
    End Sub
End Class
