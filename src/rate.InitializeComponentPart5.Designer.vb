Partial Class rate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'S_JhTextBox
        '
        Me.S_JhTextBox.BackColor = System.Drawing.Color.White
        Me.S_JhTextBox.Enabled = False
        Me.S_JhTextBox.Location = New System.Drawing.Point(656, 156)
        Me.S_JhTextBox.Name = "S_JhTextBox"
        Me.S_JhTextBox.ReadOnly = True
        Me.S_JhTextBox.Size = New System.Drawing.Size(72, 20)
        Me.S_JhTextBox.TabIndex = 5
        Me.S_JhTextBox.Tag = "x"
        Me.S_JhTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S_JhTextBox.Visible = False
        '
        'S_RePrLabel
        '
        Me.S_RePrLabel.Location = New System.Drawing.Point(623, 192)
        Me.S_RePrLabel.Name = "S_RePrLabel"
        Me.S_RePrLabel.Size = New System.Drawing.Size(105, 51)
        Me.S_RePrLabel.TabIndex = 6
        Me.S_RePrLabel.Text = "-"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.S_EnterHoRadioButton)
        Me.GroupBox30.Controls.Add(Me.S_CalculateHoRadioButton)
        Me.GroupBox30.Controls.Add(Me.S_hDBLabel)
        Me.GroupBox30.Controls.Add(Me.S_EnterHoLabel)
        Me.GroupBox30.Controls.Add(Me.S_EnterHoTextBox)
        Me.GroupBox30.Controls.Add(Me.S_EnterHoUnitLabel)
        Me.GroupBox30.Controls.Add(Me.S_CalcHoLabel)
        Me.GroupBox30.Controls.Add(Me.S_CalculateHoLabel)
        Me.GroupBox30.Controls.Add(Me.S_CalculateHoUnitLabel)
        Me.GroupBox30.Location = New System.Drawing.Point(3, 365)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(739, 82)
        Me.GroupBox30.TabIndex = 1
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Shell Side Heat Transfer Coefficient"
        '
        'S_EnterHoRadioButton
        '
        Me.S_EnterHoRadioButton.AutoCheck = False
        Me.S_EnterHoRadioButton.AutoSize = True
        Me.S_EnterHoRadioButton.ForeColor = System.Drawing.Color.Black
        Me.S_EnterHoRadioButton.Location = New System.Drawing.Point(37, 29)
        Me.S_EnterHoRadioButton.Name = "S_EnterHoRadioButton"
        Me.S_EnterHoRadioButton.Size = New System.Drawing.Size(54, 17)
        Me.S_EnterHoRadioButton.TabIndex = 0
        Me.S_EnterHoRadioButton.TabStop = True
        Me.S_EnterHoRadioButton.Text = "Enter"
        Me.S_EnterHoRadioButton.UseVisualStyleBackColor = True
        '
        'S_CalculateHoRadioButton
        '
        Me.S_CalculateHoRadioButton.AutoCheck = False
        Me.S_CalculateHoRadioButton.AutoSize = True
        Me.S_CalculateHoRadioButton.ForeColor = System.Drawing.Color.Black
        Me.S_CalculateHoRadioButton.Location = New System.Drawing.Point(37, 52)
        Me.S_CalculateHoRadioButton.Name = "S_CalculateHoRadioButton"
        Me.S_CalculateHoRadioButton.Size = New System.Drawing.Size(78, 17)
        Me.S_CalculateHoRadioButton.TabIndex = 1
        Me.S_CalculateHoRadioButton.TabStop = True
        Me.S_CalculateHoRadioButton.Text = "Calculate"
        Me.S_CalculateHoRadioButton.UseVisualStyleBackColor = True
        '
        'S_hDBLabel
        '
        Me.S_hDBLabel.AutoSize = True
        Me.S_hDBLabel.BackColor = System.Drawing.Color.MediumBlue
        Me.S_hDBLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.S_hDBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_hDBLabel.ForeColor = System.Drawing.Color.White
        Me.S_hDBLabel.Location = New System.Drawing.Point(181, 31)
        Me.S_hDBLabel.Name = "S_hDBLabel"
        Me.S_hDBLabel.Size = New System.Drawing.Size(14, 13)
        Me.S_hDBLabel.TabIndex = 2
        Me.S_hDBLabel.Text = "h"
        Me.ToolTip1.SetToolTip(Me.S_hDBLabel, "Click here!")
        '
        'S_EnterHoLabel
        '
        Me.S_EnterHoLabel.AutoSize = True
        Me.S_EnterHoLabel.ForeColor = System.Drawing.Color.Black
        Me.S_EnterHoLabel.Location = New System.Drawing.Point(221, 31)
        Me.S_EnterHoLabel.Name = "S_EnterHoLabel"
        Me.S_EnterHoLabel.Size = New System.Drawing.Size(184, 13)
        Me.S_EnterHoLabel.TabIndex = 3
        Me.S_EnterHoLabel.Text = "Heat Transfer Coefficient (ho)"
        '
        'S_EnterHoTextBox
        '
        Me.S_EnterHoTextBox.BackColor = System.Drawing.Color.White
        Me.S_EnterHoTextBox.ForeColor = System.Drawing.Color.Black
        Me.S_EnterHoTextBox.Location = New System.Drawing.Point(415, 28)
        Me.S_EnterHoTextBox.Name = "S_EnterHoTextBox"
        Me.S_EnterHoTextBox.ReadOnly = True
        Me.S_EnterHoTextBox.Size = New System.Drawing.Size(72, 20)
        Me.S_EnterHoTextBox.TabIndex = 4
        Me.S_EnterHoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_EnterHoUnitLabel
        '
        Me.S_EnterHoUnitLabel.AutoSize = True
        Me.S_EnterHoUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_EnterHoUnitLabel.Location = New System.Drawing.Point(534, 31)
        Me.S_EnterHoUnitLabel.Name = "S_EnterHoUnitLabel"
        Me.S_EnterHoUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_EnterHoUnitLabel.TabIndex = 5
        Me.S_EnterHoUnitLabel.Text = "-"
        '
        'S_CalcHoLabel
        '
        Me.S_CalcHoLabel.AutoSize = True
        Me.S_CalcHoLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CalcHoLabel.Location = New System.Drawing.Point(221, 54)
        Me.S_CalcHoLabel.Name = "S_CalcHoLabel"
        Me.S_CalcHoLabel.Size = New System.Drawing.Size(184, 13)
        Me.S_CalcHoLabel.TabIndex = 6
        Me.S_CalcHoLabel.Text = "Heat Transfer Coefficient (ho)"
        '
        'S_CalculateHoLabel
        '
        Me.S_CalculateHoLabel.AutoSize = True
        Me.S_CalculateHoLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CalculateHoLabel.Location = New System.Drawing.Point(445, 54)
        Me.S_CalculateHoLabel.Name = "S_CalculateHoLabel"
        Me.S_CalculateHoLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_CalculateHoLabel.TabIndex = 7
        Me.S_CalculateHoLabel.Text = "-"
        '
        'S_CalculateHoUnitLabel
        '
        Me.S_CalculateHoUnitLabel.AutoSize = True
        Me.S_CalculateHoUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CalculateHoUnitLabel.Location = New System.Drawing.Point(534, 54)
        Me.S_CalculateHoUnitLabel.Name = "S_CalculateHoUnitLabel"
        Me.S_CalculateHoUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_CalculateHoUnitLabel.TabIndex = 8
        Me.S_CalculateHoUnitLabel.Text = "-"
        '
        'Calculate4Button
        '
        Me.Calculate4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calculate4Button.ForeColor = System.Drawing.Color.Black
        Me.Calculate4Button.Image = My.Resources.Resources.calculator
        Me.Calculate4Button.Location = New System.Drawing.Point(692, 453)
        Me.Calculate4Button.Name = "Calculate4Button"
        Me.Calculate4Button.Size = New System.Drawing.Size(50, 50)
        Me.Calculate4Button.TabIndex = 2
        Me.Calculate4Button.Text = "3"
        Me.Calculate4Button.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Calculate4Button, "Calculate")
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.arrow_left
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(339, 478)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(64, 23)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Back"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.arrow_right
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.Location = New System.Drawing.Point(409, 478)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(64, 23)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "Next"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TP8
        '
        Me.TP8.Controls.Add(Me.GroupBox26)
        Me.TP8.Controls.Add(Me.GroupBox27)
        Me.TP8.Controls.Add(Me.GroupBox28)
        Me.TP8.Controls.Add(Me.Button9)
        Me.TP8.Controls.Add(Me.Button10)
        Me.TP8.Location = New System.Drawing.Point(4, 22)
        Me.TP8.Name = "TP8"
        Me.TP8.Padding = New System.Windows.Forms.Padding(3)
        Me.TP8.Size = New System.Drawing.Size(748, 507)
        Me.TP8.TabIndex = 7
        Me.TP8.Text = "Step 8"
        Me.TP8.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label93)
        Me.GroupBox26.Controls.Add(Me.R_DutyLabel)
        Me.GroupBox26.Controls.Add(Me.R_DutyUnitLabel)
        Me.GroupBox26.Controls.Add(Me.Label92)
        Me.GroupBox26.Controls.Add(Me.R_HTALabel)
        Me.GroupBox26.Controls.Add(Me.R_HTAUnitLabel)
        Me.GroupBox26.Controls.Add(Me.Label7)
        Me.GroupBox26.Controls.Add(Me.LMTDLabel)
        Me.GroupBox26.Controls.Add(Me.LMTDUnitLabel)
        Me.GroupBox26.Controls.Add(Me.HotSideFluidLabel)
        Me.GroupBox26.Controls.Add(Me.Label90)
        Me.GroupBox26.Controls.Add(Me.HotOutsideOutletTempLabel)
        Me.GroupBox26.Controls.Add(Me.HotOutsideOutletTempUnitLabel)
        Me.GroupBox26.Controls.Add(Me.ColdSideFluidLabel)
        Me.GroupBox26.Controls.Add(Me.Label35)
        Me.GroupBox26.Controls.Add(Me.ColdsideOutletTemLabel)
        Me.GroupBox26.Controls.Add(Me.ColdsideOutletTemUnitLabel)
        Me.GroupBox26.Controls.Add(Me.Label34)
        Me.GroupBox26.Controls.Add(Me.R_OverallHTCDEsignLabel)
        Me.GroupBox26.Controls.Add(Me.R_OverallHTCDEsignUnitLabel)
        Me.GroupBox26.Controls.Add(Me.Label33)
        Me.GroupBox26.Controls.Add(Me.R_OverallHTCDCleanLabel)
        Me.GroupBox26.Controls.Add(Me.R_OverallHTCDCleanUnitLabel)
        Me.GroupBox26.Controls.Add(Me.Label4)
        Me.GroupBox26.Controls.Add(Me.RdLabel)
        Me.GroupBox26.Controls.Add(Me.RdUnitLabel)
        Me.GroupBox26.Controls.Add(Me.Label14)
        Me.GroupBox26.Controls.Add(Me.CFLabel)
        Me.GroupBox26.Controls.Add(Me.Label32)
        Me.GroupBox26.Controls.Add(Me.EffectivenessLabel)
        Me.GroupBox26.Controls.Add(Me.Label24)
        Me.GroupBox26.Controls.Add(Me.RNofTransferUnitsLabel)
        Me.GroupBox26.Controls.Add(Me.Label23)
        Me.GroupBox26.Controls.Add(Me.ThermalCapacityRatioLabel)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(736, 240)
        Me.GroupBox26.TabIndex = 0
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Rating Results"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(10, 28)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(52, 13)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "Duty (Q)"
        '
        'R_DutyLabel
        '
        Me.R_DutyLabel.AutoSize = True
        Me.R_DutyLabel.ForeColor = System.Drawing.Color.Black
        Me.R_DutyLabel.Location = New System.Drawing.Point(225, 28)
        Me.R_DutyLabel.Name = "R_DutyLabel"
        Me.R_DutyLabel.Size = New System.Drawing.Size(10, 13)
        Me.R_DutyLabel.TabIndex = 1
        Me.R_DutyLabel.Text = "-"
        '
        'R_DutyUnitLabel
        '
        Me.R_DutyUnitLabel.AutoSize = True
        Me.R_DutyUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.R_DutyUnitLabel.Location = New System.Drawing.Point(325, 28)
        Me.R_DutyUnitLabel.Name = "R_DutyUnitLabel"
        Me.R_DutyUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.R_DutyUnitLabel.TabIndex = 2
        Me.R_DutyUnitLabel.Text = "-"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(10, 58)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(112, 13)
        Me.Label92.TabIndex = 3
        Me.Label92.Text = "Heat Transfer Area"
        '
        'R_HTALabel
        '
        Me.R_HTALabel.AutoSize = True
        Me.R_HTALabel.ForeColor = System.Drawing.Color.Black
        Me.R_HTALabel.Location = New System.Drawing.Point(225, 58)
        Me.R_HTALabel.Name = "R_HTALabel"
        Me.R_HTALabel.Size = New System.Drawing.Size(10, 13)
        Me.R_HTALabel.TabIndex = 4
        Me.R_HTALabel.Text = "-"
        '
        'R_HTAUnitLabel
        '
        Me.R_HTAUnitLabel.AutoSize = True
        Me.R_HTAUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.R_HTAUnitLabel.Location = New System.Drawing.Point(325, 58)
        Me.R_HTAUnitLabel.Name = "R_HTAUnitLabel"
        Me.R_HTAUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.R_HTAUnitLabel.TabIndex = 5
        Me.R_HTAUnitLabel.Text = "-"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(10, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "LMTD ="
        '
        'LMTDLabel
        '
        Me.LMTDLabel.AutoSize = True
        Me.LMTDLabel.ForeColor = System.Drawing.Color.Black
        Me.LMTDLabel.Location = New System.Drawing.Point(225, 88)
        Me.LMTDLabel.Name = "LMTDLabel"
        Me.LMTDLabel.Size = New System.Drawing.Size(10, 13)
        Me.LMTDLabel.TabIndex = 7
        Me.LMTDLabel.Text = "-"
        '
        'LMTDUnitLabel
        '
        Me.LMTDUnitLabel.AutoSize = True
        Me.LMTDUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.LMTDUnitLabel.Location = New System.Drawing.Point(325, 88)
        Me.LMTDUnitLabel.Name = "LMTDUnitLabel"
        Me.LMTDUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.LMTDUnitLabel.TabIndex = 8
        Me.LMTDUnitLabel.Text = "-"
        '
        'HotSideFluidLabel
        '
        Me.HotSideFluidLabel.AutoSize = True
        Me.HotSideFluidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HotSideFluidLabel.Location = New System.Drawing.Point(10, 118)
        Me.HotSideFluidLabel.Name = "HotSideFluidLabel"
        Me.HotSideFluidLabel.Size = New System.Drawing.Size(10, 13)
        Me.HotSideFluidLabel.TabIndex = 9
        Me.HotSideFluidLabel.Text = "-"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(120, 118)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(112, 13)
        Me.Label90.TabIndex = 10
        Me.Label90.Text = "Outlet Temperature"
        '
        'HotOutsideOutletTempLabel
        '
        Me.HotOutsideOutletTempLabel.AutoSize = True
        Me.HotOutsideOutletTempLabel.ForeColor = System.Drawing.Color.Black
        Me.HotOutsideOutletTempLabel.Location = New System.Drawing.Point(225, 118)
        Me.HotOutsideOutletTempLabel.Name = "HotOutsideOutletTempLabel"
        Me.HotOutsideOutletTempLabel.Size = New System.Drawing.Size(10, 13)
        Me.HotOutsideOutletTempLabel.TabIndex = 11
        Me.HotOutsideOutletTempLabel.Text = "-"
        '
        'HotOutsideOutletTempUnitLabel
        '
        Me.HotOutsideOutletTempUnitLabel.AutoSize = True
        Me.HotOutsideOutletTempUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HotOutsideOutletTempUnitLabel.Location = New System.Drawing.Point(325, 118)
        Me.HotOutsideOutletTempUnitLabel.Name = "HotOutsideOutletTempUnitLabel"
        Me.HotOutsideOutletTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HotOutsideOutletTempUnitLabel.TabIndex = 12
        Me.HotOutsideOutletTempUnitLabel.Text = "-"
        '
        'ColdSideFluidLabel
        '
        Me.ColdSideFluidLabel.AutoSize = True
        Me.ColdSideFluidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColdSideFluidLabel.Location = New System.Drawing.Point(10, 148)
        Me.ColdSideFluidLabel.Name = "ColdSideFluidLabel"
        Me.ColdSideFluidLabel.Size = New System.Drawing.Size(10, 13)
        Me.ColdSideFluidLabel.TabIndex = 13
        Me.ColdSideFluidLabel.Text = "-"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(120, 148)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Outlet Temperature"
        '
        'ColdsideOutletTemLabel
        '
        Me.ColdsideOutletTemLabel.AutoSize = True
        Me.ColdsideOutletTemLabel.ForeColor = System.Drawing.Color.Black
        Me.ColdsideOutletTemLabel.Location = New System.Drawing.Point(225, 148)
        Me.ColdsideOutletTemLabel.Name = "ColdsideOutletTemLabel"
        Me.ColdsideOutletTemLabel.Size = New System.Drawing.Size(10, 13)
        Me.ColdsideOutletTemLabel.TabIndex = 15
        Me.ColdsideOutletTemLabel.Text = "-"
        '
        'ColdsideOutletTemUnitLabel
        '
        Me.ColdsideOutletTemUnitLabel.AutoSize = True
        Me.ColdsideOutletTemUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ColdsideOutletTemUnitLabel.Location = New System.Drawing.Point(325, 148)
        Me.ColdsideOutletTemUnitLabel.Name = "ColdsideOutletTemUnitLabel"
        Me.ColdsideOutletTemUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ColdsideOutletTemUnitLabel.TabIndex = 16
        Me.ColdsideOutletTemUnitLabel.Text = "-"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(390, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(106, 13)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "Design  Uo,calc ="
        '
        'R_OverallHTCDEsignLabel
        '
        Me.R_OverallHTCDEsignLabel.AutoSize = True
        Me.R_OverallHTCDEsignLabel.ForeColor = System.Drawing.Color.Black
        Me.R_OverallHTCDEsignLabel.Location = New System.Drawing.Point(560, 28)
        Me.R_OverallHTCDEsignLabel.Name = "R_OverallHTCDEsignLabel"
        Me.R_OverallHTCDEsignLabel.Size = New System.Drawing.Size(10, 13)
        Me.R_OverallHTCDEsignLabel.TabIndex = 18
        Me.R_OverallHTCDEsignLabel.Text = "-"
        '
        'R_OverallHTCDEsignUnitLabel
        '
        Me.R_OverallHTCDEsignUnitLabel.AutoSize = True
        Me.R_OverallHTCDEsignUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.R_OverallHTCDEsignUnitLabel.Location = New System.Drawing.Point(640, 28)
        Me.R_OverallHTCDEsignUnitLabel.Name = "R_OverallHTCDEsignUnitLabel"
        Me.R_OverallHTCDEsignUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.R_OverallHTCDEsignUnitLabel.TabIndex = 19
        Me.R_OverallHTCDEsignUnitLabel.Text = "-"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(390, 58)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 13)
        Me.Label33.TabIndex = 20
        Me.Label33.Text = "Clean  Uo,calc ="
        '
        'R_OverallHTCDCleanLabel
        '
        Me.R_OverallHTCDCleanLabel.AutoSize = True
        Me.R_OverallHTCDCleanLabel.ForeColor = System.Drawing.Color.Black
        Me.R_OverallHTCDCleanLabel.Location = New System.Drawing.Point(560, 58)
        Me.R_OverallHTCDCleanLabel.Name = "R_OverallHTCDCleanLabel"
        Me.R_OverallHTCDCleanLabel.Size = New System.Drawing.Size(10, 13)
        Me.R_OverallHTCDCleanLabel.TabIndex = 21
        Me.R_OverallHTCDCleanLabel.Text = "-"
        '
        'R_OverallHTCDCleanUnitLabel
        '
        Me.R_OverallHTCDCleanUnitLabel.AutoSize = True
        Me.R_OverallHTCDCleanUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.R_OverallHTCDCleanUnitLabel.Location = New System.Drawing.Point(640, 58)
        Me.R_OverallHTCDCleanUnitLabel.Name = "R_OverallHTCDCleanUnitLabel"
        Me.R_OverallHTCDCleanUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.R_OverallHTCDCleanUnitLabel.TabIndex = 22
        Me.R_OverallHTCDCleanUnitLabel.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(390, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Scale Resistance (Rd)"
        '
        'RdLabel
        '
        Me.RdLabel.AutoSize = True
        Me.RdLabel.ForeColor = System.Drawing.Color.Black
        Me.RdLabel.Location = New System.Drawing.Point(560, 88)
        Me.RdLabel.Name = "RdLabel"
        Me.RdLabel.Size = New System.Drawing.Size(10, 13)
        Me.RdLabel.TabIndex = 24
        Me.RdLabel.Text = "0"
        '
        'RdUnitLabel
        '
        Me.RdUnitLabel.AutoSize = True
        Me.RdUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.RdUnitLabel.Location = New System.Drawing.Point(640, 88)
        Me.RdUnitLabel.Name = "RdUnitLabel"
        Me.RdUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.RdUnitLabel.TabIndex = 25
        Me.RdUnitLabel.Text = "-"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(390, 118)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(142, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Cleanliness Factor (CF)"
        '
        'CFLabel
        '
        Me.CFLabel.AutoSize = True
        Me.CFLabel.ForeColor = System.Drawing.Color.Black
        Me.CFLabel.Location = New System.Drawing.Point(560, 118)
        Me.CFLabel.Name = "CFLabel"
        Me.CFLabel.Size = New System.Drawing.Size(10, 13)
        Me.CFLabel.TabIndex = 27
        Me.CFLabel.Text = "-"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(390, 148)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 13)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "Effectiveness"
        '
        'EffectivenessLabel
        '
        Me.EffectivenessLabel.AutoSize = True
        Me.EffectivenessLabel.ForeColor = System.Drawing.Color.Black
        Me.EffectivenessLabel.Location = New System.Drawing.Point(560, 148)
        Me.EffectivenessLabel.Name = "EffectivenessLabel"
        Me.EffectivenessLabel.Size = New System.Drawing.Size(10, 13)
        Me.EffectivenessLabel.TabIndex = 29
        Me.EffectivenessLabel.Text = "-"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(390, 178)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(148, 13)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "Number of Transfer Units"
        '
        'RNofTransferUnitsLabel
        '
        Me.RNofTransferUnitsLabel.AutoSize = True
        Me.RNofTransferUnitsLabel.ForeColor = System.Drawing.Color.Black
        Me.RNofTransferUnitsLabel.Location = New System.Drawing.Point(560, 178)
        Me.RNofTransferUnitsLabel.Name = "RNofTransferUnitsLabel"
        Me.RNofTransferUnitsLabel.Size = New System.Drawing.Size(10, 13)
        Me.RNofTransferUnitsLabel.TabIndex = 31
        Me.RNofTransferUnitsLabel.Text = "-"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(390, 208)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 13)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "Thermal Capacity Ratio"
        '
        'ThermalCapacityRatioLabel
        '
        Me.ThermalCapacityRatioLabel.AutoSize = True
        Me.ThermalCapacityRatioLabel.ForeColor = System.Drawing.Color.Black
        Me.ThermalCapacityRatioLabel.Location = New System.Drawing.Point(560, 208)
        Me.ThermalCapacityRatioLabel.Name = "ThermalCapacityRatioLabel"
        Me.ThermalCapacityRatioLabel.Size = New System.Drawing.Size(10, 13)
        Me.ThermalCapacityRatioLabel.TabIndex = 33
        Me.ThermalCapacityRatioLabel.Text = "-"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label139)
        Me.GroupBox27.Controls.Add(Me.T_PressureDropLabel)
        Me.GroupBox27.Controls.Add(Me.Label1)
        Me.GroupBox27.Controls.Add(Me.T_MaxPDLabel)
        Me.GroupBox27.Controls.Add(Me.T_PressureUnitLabel)
        Me.GroupBox27.Location = New System.Drawing.Point(6, 254)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(365, 84)
        Me.GroupBox27.TabIndex = 1
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Tube Side Pressure Drop"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(10, 28)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(142, 13)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "Tube Side Pressure Drop"
        '
        'T_PressureDropLabel
        '
        Me.T_PressureDropLabel.AutoSize = True
        Me.T_PressureDropLabel.ForeColor = System.Drawing.Color.Black
        Me.T_PressureDropLabel.Location = New System.Drawing.Point(200, 28)
        Me.T_PressureDropLabel.Name = "T_PressureDropLabel"
        Me.T_PressureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_PressureDropLabel.TabIndex = 1
        Me.T_PressureDropLabel.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Maximum Pressure Drop"
        '
        'T_MaxPDLabel
        '
        Me.T_MaxPDLabel.AutoSize = True
        Me.T_MaxPDLabel.ForeColor = System.Drawing.Color.Black
        Me.T_MaxPDLabel.Location = New System.Drawing.Point(200, 54)
        Me.T_MaxPDLabel.Name = "T_MaxPDLabel"
        Me.T_MaxPDLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_MaxPDLabel.TabIndex = 3
        Me.T_MaxPDLabel.Text = "-"
        '
        'T_PressureUnitLabel
        '
        Me.T_PressureUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_PressureUnitLabel.Location = New System.Drawing.Point(280, 24)
        Me.T_PressureUnitLabel.Name = "T_PressureUnitLabel"
        Me.T_PressureUnitLabel.Size = New System.Drawing.Size(70, 46)
        Me.T_PressureUnitLabel.TabIndex = 4
        Me.T_PressureUnitLabel.Text = "-"
        Me.T_PressureUnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label145)
        Me.GroupBox28.Controls.Add(Me.S_PressureDropLabel)
        Me.GroupBox28.Controls.Add(Me.Label3)
        Me.GroupBox28.Controls.Add(Me.S_MaxPDLabel)
        Me.GroupBox28.Controls.Add(Me.S_PressureUnitLabel)
        Me.GroupBox28.Location = New System.Drawing.Point(377, 254)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(365, 84)
        Me.GroupBox28.TabIndex = 2
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Shell Side Pressure Drop"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(10, 28)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(148, 13)
        Me.Label145.TabIndex = 0
        Me.Label145.Text = "Shell Side Pressure Drop"
        '
        'S_PressureDropLabel
        '
        Me.S_PressureDropLabel.AutoSize = True
        Me.S_PressureDropLabel.ForeColor = System.Drawing.Color.Black
        Me.S_PressureDropLabel.Location = New System.Drawing.Point(200, 28)
        Me.S_PressureDropLabel.Name = "S_PressureDropLabel"
        Me.S_PressureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_PressureDropLabel.TabIndex = 1
        Me.S_PressureDropLabel.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(10, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Maximum Pressure Drop"
        '
        'S_MaxPDLabel
        '
        Me.S_MaxPDLabel.AutoSize = True
        Me.S_MaxPDLabel.ForeColor = System.Drawing.Color.Black
        Me.S_MaxPDLabel.Location = New System.Drawing.Point(200, 54)
        Me.S_MaxPDLabel.Name = "S_MaxPDLabel"
        Me.S_MaxPDLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_MaxPDLabel.TabIndex = 3
        Me.S_MaxPDLabel.Text = "-"
        '
        'S_PressureUnitLabel
        '
        Me.S_PressureUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_PressureUnitLabel.Location = New System.Drawing.Point(280, 24)
        Me.S_PressureUnitLabel.Name = "S_PressureUnitLabel"
        Me.S_PressureUnitLabel.Size = New System.Drawing.Size(70, 46)
        Me.S_PressureUnitLabel.TabIndex = 4
        Me.S_PressureUnitLabel.Text = "-"
        Me.S_PressureUnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button9
        '
        Me.Button9.Image = My.Resources.Resources.arrow_left
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(339, 478)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(64, 23)
        Me.Button9.TabIndex = 3
        Me.Button9.Text = "Back"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Image = My.Resources.Resources.arrow_right
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.Location = New System.Drawing.Point(409, 478)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(64, 23)
        Me.Button10.TabIndex = 4
        Me.Button10.Text = "Next"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TP10
        '
        Me.TP10.Controls.Add(Me.Label65)
        Me.TP10.Controls.Add(Me.SummaryButton)
        Me.TP10.Controls.Add(Me.Button12)
        Me.TP10.Controls.Add(Me.ChartButton)
        Me.TP10.Controls.Add(Me.Label66)
        Me.TP10.Controls.Add(Me.LinkLabel1)
        Me.TP10.Controls.Add(Me.LinkLabel2)
        Me.TP10.Controls.Add(Me.LinkLabel5)
        Me.TP10.Controls.Add(Me.Button11)
        Me.TP10.Location = New System.Drawing.Point(4, 22)
        Me.TP10.Name = "TP10"
        Me.TP10.Padding = New System.Windows.Forms.Padding(3)
        Me.TP10.Size = New System.Drawing.Size(748, 507)
        Me.TP10.TabIndex = 8
        Me.TP10.Text = "Summary"
        Me.TP10.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(277, 42)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(106, 13)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "Summary of Rating"
        '
        'SummaryButton
        '
        Me.SummaryButton.BackColor = System.Drawing.Color.OldLace
        Me.SummaryButton.Image = My.Resources.Resources.Summary1
        Me.SummaryButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SummaryButton.Location = New System.Drawing.Point(289, 79)
        Me.SummaryButton.Name = "SummaryButton"
        Me.SummaryButton.Size = New System.Drawing.Size(151, 58)
        Me.SummaryButton.TabIndex = 1
        Me.SummaryButton.Text = "Generate Summary " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Word and Excel)"
        Me.SummaryButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SummaryButton.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.OldLace
        Me.Button12.Image = My.Resources.Resources.Summary
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(289, 156)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(151, 58)
        Me.Button12.TabIndex = 2
        Me.Button12.Text = "Export to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Datasheet"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.UseVisualStyleBackColor = False
        Me.ToolTip1.SetToolTip(Me.Button12, "Export to Datasheet")
        '
        'ChartButton
        '
        Me.ChartButton.BackColor = System.Drawing.Color.OldLace
        Me.ChartButton.Image = My.Resources.Resources.chart_line
        Me.ChartButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ChartButton.Location = New System.Drawing.Point(289, 236)
        Me.ChartButton.Name = "ChartButton"
        Me.ChartButton.Size = New System.Drawing.Size(151, 58)
        Me.ChartButton.TabIndex = 3
        Me.ChartButton.Text = "Plot A Chart"
        Me.ChartButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChartButton.UseVisualStyleBackColor = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 420)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(280, 13)
        Me.Label66.TabIndex = 4
        Me.Label66.Text = "Shell and Tube Heat Exchanger Design (S&&THex)"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 443)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(184, 13)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.vendor-home.example"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(200, 443)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(184, 13)
        Me.LinkLabel2.TabIndex = 6
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.vendor-site.example"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(6, 462)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(196, 13)
        Me.LinkLabel5.TabIndex = 7
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "https://www.product-site.example"
        '
        'Button11
        '
        Me.Button11.Image = My.Resources.Resources.arrow_left
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(339, 478)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(64, 23)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "Back"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Xp
        '
        Me.Xp.Location = New System.Drawing.Point(11, 548)
        Me.Xp.Name = "Xp"
        Me.Xp.Size = New System.Drawing.Size(756, 11)
        Me.Xp.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Red
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(12, 562)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(755, 38)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Demo Version will only work with the example set in the main screen - changes to input are disabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please click on the ""Calculate"" buttons in the numbered order"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGreen
        Me.ClientSize = New System.Drawing.Size(772, 600)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Xp)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shell & Tube Heat Exchanger Design - Rating Mode - DEMO VERSION"
        CType(Me.TriangularPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SqPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCorr2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.refreshTubeUserNuPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCorr2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.refreshShellUserNuPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ShellNuTabControl.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TubeNuTabControl.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TP10.ResumeLayout(False)
        Me.TP10.PerformLayout()
        Me.TP8.ResumeLayout(False)
        Me.TP8.PerformLayout()
        Me.TP7.ResumeLayout(False)
        Me.TP7.PerformLayout()
        Me.TP6.ResumeLayout(False)
        Me.TP6.PerformLayout()
        Me.TP5.ResumeLayout(False)
        Me.TP5.PerformLayout()
        Me.TP4.ResumeLayout(False)
        Me.TP4.PerformLayout()
        Me.TP3.ResumeLayout(False)
        Me.TP3.PerformLayout()
        Me.TP2.ResumeLayout(False)
        Me.TP2.PerformLayout()
        Me.TP1.ResumeLayout(False)
        Me.TP1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
