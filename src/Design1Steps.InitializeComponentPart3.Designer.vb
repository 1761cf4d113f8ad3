Partial Class Design1Steps
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Design1Steps))
        Me.Label158.TabIndex = 5
        Me.Label158.Text = "Outer Shell Diameter (ODs)"
        Me.Label160.AutoSize = True
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Location = New System.Drawing.Point(6, 107)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(97, 13)
        Me.Label160.TabIndex = 4
        Me.Label160.Text = "Shell Diameter (Ds)"
        Me.Label163.AutoSize = True
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(6, 48)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(82, 13)
        Me.Label163.TabIndex = 3
        Me.Label163.Text = "Shell Thickness"
        Me.Label165.AutoSize = True
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(6, 22)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(201, 13)
        Me.Label165.TabIndex = 2
        Me.Label165.Text = "Minimum Recommended Shell Thickness"
        Me.GroupBox44.Controls.Add(Me.MinThicknessUnitLabel)
        Me.GroupBox44.Controls.Add(Me.MinThicknessLabel)
        Me.GroupBox44.Controls.Add(Me.Label172)
        Me.GroupBox44.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(371, 59)
        Me.GroupBox44.TabIndex = 0
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Baffle or Support Plate Thickness"
        '
        'MinThicknessUnitLabel
        '
        Me.MinThicknessUnitLabel.AutoSize = True
        Me.MinThicknessUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.MinThicknessUnitLabel.Location = New System.Drawing.Point(297, 27)
        Me.MinThicknessUnitLabel.Name = "MinThicknessUnitLabel"
        Me.MinThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.MinThicknessUnitLabel.TabIndex = 5
        Me.MinThicknessUnitLabel.Text = "-"
        '
        'MinThicknessLabel
        '
        Me.MinThicknessLabel.AutoSize = True
        Me.MinThicknessLabel.ForeColor = System.Drawing.Color.Black
        Me.MinThicknessLabel.Location = New System.Drawing.Point(213, 27)
        Me.MinThicknessLabel.Name = "MinThicknessLabel"
        Me.MinThicknessLabel.Size = New System.Drawing.Size(13, 13)
        Me.MinThicknessLabel.TabIndex = 4
        Me.MinThicknessLabel.Text = "0"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Location = New System.Drawing.Point(6, 27)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(175, 13)
        Me.Label172.TabIndex = 3
        Me.Label172.Text = "Minimum Recommended Thickness"
        '
        'Step13
        '
        Me.Step13.Controls.Add(Me.B12Button)
        Me.Step13.Controls.Add(Me.N13Button)
        Me.Step13.Controls.Add(Me.GroupBox30)
        Me.Step13.Controls.Add(Me.GroupBox32)
        Me.Step13.Controls.Add(Me.GroupBox29)
        Me.Step13.Location = New System.Drawing.Point(4, 22)
        Me.Step13.Name = "Step13"
        Me.Step13.Padding = New System.Windows.Forms.Padding(3)
        Me.Step13.Size = New System.Drawing.Size(748, 507)
        Me.Step13.TabIndex = 12
        Me.Step13.Text = "Step 13"
        Me.Step13.UseVisualStyleBackColor = True
        '
        'B12Button
        '
        Me.B12Button.Image = CType(resources.GetObject("B12Button.Image"), System.Drawing.Image)
        Me.B12Button.Location = New System.Drawing.Point(313, 478)
        Me.B12Button.Name = "B12Button"
        Me.B12Button.Size = New System.Drawing.Size(49, 23)
        Me.B12Button.TabIndex = 35
        Me.B12Button.UseVisualStyleBackColor = True
        '
        'N13Button
        '
        Me.N13Button.Image = CType(resources.GetObject("N13Button.Image"), System.Drawing.Image)
        Me.N13Button.Location = New System.Drawing.Point(370, 478)
        Me.N13Button.Name = "N13Button"
        Me.N13Button.Size = New System.Drawing.Size(49, 23)
        Me.N13Button.TabIndex = 34
        Me.N13Button.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.T_MeanDiameterGasketUnitLabel)
        Me.GroupBox30.Controls.Add(Me.Label122)
        Me.GroupBox30.Controls.Add(Me.T_MeanDiameterGasketTextbox)
        Me.GroupBox30.Controls.Add(Me.T_MaterialConstructionTextbox)
        Me.GroupBox30.Controls.Add(Me.Label123)
        Me.GroupBox30.Controls.Add(Me.T_WorkingTempUnitLabel)
        Me.GroupBox30.Controls.Add(Me.Label124)
        Me.GroupBox30.Controls.Add(Me.T_CorrosionAllowanceUnitLabel)
        Me.GroupBox30.Controls.Add(Me.Label125)
        Me.GroupBox30.Controls.Add(Me.T_WorkingPressureUnitLabel)
        Me.GroupBox30.Controls.Add(Me.Label126)
        Me.GroupBox30.Controls.Add(Me.T_PermisableStressUnitLabel)
        Me.GroupBox30.Controls.Add(Me.T_WorkingTempTextbox)
        Me.GroupBox30.Controls.Add(Me.Label131)
        Me.GroupBox30.Controls.Add(Me.T_WorkingPressureTextbox)
        Me.GroupBox30.Controls.Add(Me.T_PErmissibleStressTextbox)
        Me.GroupBox30.Controls.Add(Me.T_CorrosionAllowanceTextbox)
        Me.GroupBox30.ForeColor = System.Drawing.Color.Black
        Me.GroupBox30.Location = New System.Drawing.Point(370, 6)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(372, 178)
        Me.GroupBox30.TabIndex = 33
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Tube Side - Mechanical"
        '
        'T_MeanDiameterGasketUnitLabel
        '
        Me.T_MeanDiameterGasketUnitLabel.AutoSize = True
        Me.T_MeanDiameterGasketUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_MeanDiameterGasketUnitLabel.Location = New System.Drawing.Point(266, 151)
        Me.T_MeanDiameterGasketUnitLabel.Name = "T_MeanDiameterGasketUnitLabel"
        Me.T_MeanDiameterGasketUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_MeanDiameterGasketUnitLabel.TabIndex = 34
        Me.T_MeanDiameterGasketUnitLabel.Text = "-"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(7, 151)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(128, 13)
        Me.Label122.TabIndex = 32
        Me.Label122.Text = "Mean Diameter of Gasket"
        '
        'T_MeanDiameterGasketTextbox
        '
        Me.T_MeanDiameterGasketTextbox.BackColor = System.Drawing.Color.White
        Me.T_MeanDiameterGasketTextbox.Location = New System.Drawing.Point(201, 148)
        Me.T_MeanDiameterGasketTextbox.Name = "T_MeanDiameterGasketTextbox"
        Me.T_MeanDiameterGasketTextbox.ReadOnly = True
        Me.T_MeanDiameterGasketTextbox.Size = New System.Drawing.Size(59, 20)
        Me.T_MeanDiameterGasketTextbox.TabIndex = 33
        Me.T_MeanDiameterGasketTextbox.Tag = "x"
        Me.T_MeanDiameterGasketTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_MaterialConstructionTextbox
        '
        Me.T_MaterialConstructionTextbox.BackColor = System.Drawing.Color.White
        Me.T_MaterialConstructionTextbox.Location = New System.Drawing.Point(201, 18)
        Me.T_MaterialConstructionTextbox.Name = "T_MaterialConstructionTextbox"
        Me.T_MaterialConstructionTextbox.ReadOnly = True
        Me.T_MaterialConstructionTextbox.Size = New System.Drawing.Size(107, 20)
        Me.T_MaterialConstructionTextbox.TabIndex = 31
        Me.T_MaterialConstructionTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(7, 25)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(118, 13)
        Me.Label123.TabIndex = 17
        Me.Label123.Text = "Material of Construction"
        '
        'T_WorkingTempUnitLabel
        '
        Me.T_WorkingTempUnitLabel.AutoSize = True
        Me.T_WorkingTempUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_WorkingTempUnitLabel.Location = New System.Drawing.Point(266, 129)
        Me.T_WorkingTempUnitLabel.Name = "T_WorkingTempUnitLabel"
        Me.T_WorkingTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_WorkingTempUnitLabel.TabIndex = 30
        Me.T_WorkingTempUnitLabel.Text = "-"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(7, 73)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(102, 13)
        Me.Label124.TabIndex = 18
        Me.Label124.Text = "Corrosion allowance"
        '
        'T_CorrosionAllowanceUnitLabel
        '
        Me.T_CorrosionAllowanceUnitLabel.AutoSize = True
        Me.T_CorrosionAllowanceUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_CorrosionAllowanceUnitLabel.Location = New System.Drawing.Point(266, 73)
        Me.T_CorrosionAllowanceUnitLabel.Name = "T_CorrosionAllowanceUnitLabel"
        Me.T_CorrosionAllowanceUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_CorrosionAllowanceUnitLabel.TabIndex = 29
        Me.T_CorrosionAllowanceUnitLabel.Text = "-"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(7, 99)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(90, 13)
        Me.Label125.TabIndex = 19
        Me.Label125.Text = "Working pressure"
        '
        'T_WorkingPressureUnitLabel
        '
        Me.T_WorkingPressureUnitLabel.AutoSize = True
        Me.T_WorkingPressureUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_WorkingPressureUnitLabel.Location = New System.Drawing.Point(266, 103)
        Me.T_WorkingPressureUnitLabel.Name = "T_WorkingPressureUnitLabel"
        Me.T_WorkingPressureUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_WorkingPressureUnitLabel.TabIndex = 28
        Me.T_WorkingPressureUnitLabel.Text = "-"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(7, 125)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(110, 13)
        Me.Label126.TabIndex = 20
        Me.Label126.Text = "Working Temperature"
        '
        'T_PermisableStressUnitLabel
        '
        Me.T_PermisableStressUnitLabel.AutoSize = True
        Me.T_PermisableStressUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.T_PermisableStressUnitLabel.Location = New System.Drawing.Point(266, 49)
        Me.T_PermisableStressUnitLabel.Name = "T_PermisableStressUnitLabel"
        Me.T_PermisableStressUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_PermisableStressUnitLabel.TabIndex = 27
        Me.T_PermisableStressUnitLabel.Text = "-"
        '
        'T_WorkingTempTextbox
        '
        Me.T_WorkingTempTextbox.BackColor = System.Drawing.Color.White
        Me.T_WorkingTempTextbox.Location = New System.Drawing.Point(201, 122)
        Me.T_WorkingTempTextbox.Name = "T_WorkingTempTextbox"
        Me.T_WorkingTempTextbox.ReadOnly = True
        Me.T_WorkingTempTextbox.Size = New System.Drawing.Size(59, 20)
        Me.T_WorkingTempTextbox.TabIndex = 26
        Me.T_WorkingTempTextbox.Tag = "x"
        Me.T_WorkingTempTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(7, 49)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(91, 13)
        Me.Label131.TabIndex = 22
        Me.Label131.Text = "Permissible Stress"
        '
        'T_WorkingPressureTextbox
        '
        Me.T_WorkingPressureTextbox.BackColor = System.Drawing.Color.White
        Me.T_WorkingPressureTextbox.Location = New System.Drawing.Point(201, 96)
        Me.T_WorkingPressureTextbox.Name = "T_WorkingPressureTextbox"
        Me.T_WorkingPressureTextbox.ReadOnly = True
        Me.T_WorkingPressureTextbox.Size = New System.Drawing.Size(59, 20)
        Me.T_WorkingPressureTextbox.TabIndex = 25
        Me.T_WorkingPressureTextbox.Tag = "x"
        Me.T_WorkingPressureTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_PErmissibleStressTextbox
        '
        Me.T_PErmissibleStressTextbox.BackColor = System.Drawing.Color.White
        Me.T_PErmissibleStressTextbox.Location = New System.Drawing.Point(201, 44)
        Me.T_PErmissibleStressTextbox.Name = "T_PErmissibleStressTextbox"
        Me.T_PErmissibleStressTextbox.ReadOnly = True
        Me.T_PErmissibleStressTextbox.Size = New System.Drawing.Size(59, 20)
        Me.T_PErmissibleStressTextbox.TabIndex = 23
        Me.T_PErmissibleStressTextbox.Tag = "x"
        Me.T_PErmissibleStressTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_CorrosionAllowanceTextbox
        '
        Me.T_CorrosionAllowanceTextbox.BackColor = System.Drawing.Color.White
        Me.T_CorrosionAllowanceTextbox.Location = New System.Drawing.Point(201, 70)
        Me.T_CorrosionAllowanceTextbox.Name = "T_CorrosionAllowanceTextbox"
        Me.T_CorrosionAllowanceTextbox.ReadOnly = True
        Me.T_CorrosionAllowanceTextbox.Size = New System.Drawing.Size(59, 20)
        Me.T_CorrosionAllowanceTextbox.TabIndex = 24
        Me.T_CorrosionAllowanceTextbox.Tag = "x"
        Me.T_CorrosionAllowanceTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.ChannelNozzlesOutletTextbox)
        Me.GroupBox32.Controls.Add(Me.Label127)
        Me.GroupBox32.Controls.Add(Me.Label152)
        Me.GroupBox32.Controls.Add(Me.ChannelNozzlesInletUnitLabel)
        Me.GroupBox32.Controls.Add(Me.ChannelNozzlesInletTextbox)
        Me.GroupBox32.Controls.Add(Me.Label139)
        Me.GroupBox32.Controls.Add(Me.BoltedRingRadiobutton)
        Me.GroupBox32.Controls.Add(Me.BoltedNarrowRadiobutton)
        Me.GroupBox32.Controls.Add(Me.BoltedFullRadiobutton)
        Me.GroupBox32.Controls.Add(Me.Label140)
        Me.GroupBox32.Controls.Add(Me.ChannelCorrosionAllawanceUnitLAbel)
        Me.GroupBox32.Controls.Add(Me.ChannelMaterialConstructionTextBox)
        Me.GroupBox32.Controls.Add(Me.Label141)
        Me.GroupBox32.Controls.Add(Me.Label142)
        Me.GroupBox32.Controls.Add(Me.Label143)
        Me.GroupBox32.Controls.Add(Me.ChannelPermissibleStressUnitLAbel)
        Me.GroupBox32.Controls.Add(Me.ChannelPermissibleStressText)
        Me.GroupBox32.Controls.Add(Me.ChannelCorrosionAllawanceTextbox)
        Me.GroupBox32.ForeColor = System.Drawing.Color.Black
        Me.GroupBox32.Location = New System.Drawing.Point(370, 191)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(372, 276)
        Me.GroupBox32.TabIndex = 2
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Channel && Channel Cover"
        '
        'ChannelNozzlesOutletTextbox
        '
        Me.ChannelNozzlesOutletTextbox.BackColor = System.Drawing.Color.White
        Me.ChannelNozzlesOutletTextbox.Location = New System.Drawing.Point(201, 245)
        Me.ChannelNozzlesOutletTextbox.Name = "ChannelNozzlesOutletTextbox"
        Me.ChannelNozzlesOutletTextbox.ReadOnly = True
        Me.ChannelNozzlesOutletTextbox.Size = New System.Drawing.Size(59, 20)
        Me.ChannelNozzlesOutletTextbox.TabIndex = 52
        Me.ChannelNozzlesOutletTextbox.Tag = "x"
        Me.ChannelNozzlesOutletTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(3, 248)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(80, 13)
        Me.Label127.TabIndex = 51
        Me.Label127.Text = "Outlet Diameter"
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.Location = New System.Drawing.Point(3, 198)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(360, 14)
        Me.Label152.TabIndex = 50
        Me.Label152.Text = "Nozzles (Inlet /Outlet)"
        '
        'ChannelNozzlesInletUnitLabel
        '
        Me.ChannelNozzlesInletUnitLabel.AutoSize = True
        Me.ChannelNozzlesInletUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ChannelNozzlesInletUnitLabel.Location = New System.Drawing.Point(266, 235)
        Me.ChannelNozzlesInletUnitLabel.Name = "ChannelNozzlesInletUnitLabel"
        Me.ChannelNozzlesInletUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ChannelNozzlesInletUnitLabel.TabIndex = 47
        Me.ChannelNozzlesInletUnitLabel.Text = "-"
        '
        'ChannelNozzlesInletTextbox
        '
        Me.ChannelNozzlesInletTextbox.BackColor = System.Drawing.Color.White
        Me.ChannelNozzlesInletTextbox.Location = New System.Drawing.Point(201, 219)
        Me.ChannelNozzlesInletTextbox.Name = "ChannelNozzlesInletTextbox"
        Me.ChannelNozzlesInletTextbox.ReadOnly = True
        Me.ChannelNozzlesInletTextbox.Size = New System.Drawing.Size(59, 20)
        Me.ChannelNozzlesInletTextbox.TabIndex = 46
        Me.ChannelNozzlesInletTextbox.Tag = "x"
        Me.ChannelNozzlesInletTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(3, 222)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(72, 13)
        Me.Label139.TabIndex = 45
        Me.Label139.Text = "Inlet Diameter"
        '
        'BoltedRingRadiobutton
        '
        Me.BoltedRingRadiobutton.AutoCheck = False
        Me.BoltedRingRadiobutton.AutoSize = True
        Me.BoltedRingRadiobutton.Location = New System.Drawing.Point(5, 178)
        Me.BoltedRingRadiobutton.Name = "BoltedRingRadiobutton"
        Me.BoltedRingRadiobutton.Size = New System.Drawing.Size(151, 17)
        Me.BoltedRingRadiobutton.TabIndex = 43
        Me.BoltedRingRadiobutton.Text = "Bolted - Ring type Gaskets"
        Me.BoltedRingRadiobutton.UseVisualStyleBackColor = True
        '
        'BoltedNarrowRadiobutton
        '
        Me.BoltedNarrowRadiobutton.AutoCheck = False
        Me.BoltedNarrowRadiobutton.AutoSize = True
        Me.BoltedNarrowRadiobutton.Location = New System.Drawing.Point(6, 155)
        Me.BoltedNarrowRadiobutton.Name = "BoltedNarrowRadiobutton"
        Me.BoltedNarrowRadiobutton.Size = New System.Drawing.Size(173, 17)
        Me.BoltedNarrowRadiobutton.TabIndex = 42
        Me.BoltedNarrowRadiobutton.Text = "Bolted - Narrow Faced Gaskets"
        Me.BoltedNarrowRadiobutton.UseVisualStyleBackColor = True
        '
        'BoltedFullRadiobutton
        '
        Me.BoltedFullRadiobutton.AutoCheck = False
        Me.BoltedFullRadiobutton.AutoSize = True
        Me.BoltedFullRadiobutton.Checked = True
        Me.BoltedFullRadiobutton.Location = New System.Drawing.Point(6, 132)
        Me.BoltedFullRadiobutton.Name = "BoltedFullRadiobutton"
        Me.BoltedFullRadiobutton.Size = New System.Drawing.Size(155, 17)
        Me.BoltedFullRadiobutton.TabIndex = 41
        Me.BoltedFullRadiobutton.TabStop = True
        Me.BoltedFullRadiobutton.Text = "Bolted - Full Faced Gaskets"
        Me.BoltedFullRadiobutton.UseVisualStyleBackColor = True
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(6, 111)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(90, 13)
        Me.Label140.TabIndex = 40
        Me.Label140.Text = "Channel Cover"
        '
        'ChannelCorrosionAllawanceUnitLAbel
        '
        Me.ChannelCorrosionAllawanceUnitLAbel.AutoSize = True
        Me.ChannelCorrosionAllawanceUnitLAbel.ForeColor = System.Drawing.Color.Black
        Me.ChannelCorrosionAllawanceUnitLAbel.Location = New System.Drawing.Point(266, 58)
        Me.ChannelCorrosionAllawanceUnitLAbel.Name = "ChannelCorrosionAllawanceUnitLAbel"
        Me.ChannelCorrosionAllawanceUnitLAbel.Size = New System.Drawing.Size(10, 13)
        Me.ChannelCorrosionAllawanceUnitLAbel.TabIndex = 39
        Me.ChannelCorrosionAllawanceUnitLAbel.Text = "-"
        '
        'ChannelMaterialConstructionTextBox
        '
        Me.ChannelMaterialConstructionTextBox.BackColor = System.Drawing.Color.White
        Me.ChannelMaterialConstructionTextBox.Location = New System.Drawing.Point(201, 29)
        Me.ChannelMaterialConstructionTextBox.Name = "ChannelMaterialConstructionTextBox"
        Me.ChannelMaterialConstructionTextBox.ReadOnly = True
        Me.ChannelMaterialConstructionTextBox.Size = New System.Drawing.Size(107, 20)
        Me.ChannelMaterialConstructionTextBox.TabIndex = 38
        Me.ChannelMaterialConstructionTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(6, 33)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(118, 13)
        Me.Label141.TabIndex = 32
        Me.Label141.Text = "Material of Construction"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(6, 55)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(103, 13)
        Me.Label142.TabIndex = 33
        Me.Label142.Text = "Corrosion Allowance"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(6, 81)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(91, 13)
        Me.Label143.TabIndex = 34
        Me.Label143.Text = "Permissible Stress"
        '
        'ChannelPermissibleStressUnitLAbel
        '
        Me.ChannelPermissibleStressUnitLAbel.AutoSize = True
        Me.ChannelPermissibleStressUnitLAbel.ForeColor = System.Drawing.Color.Black
        Me.ChannelPermissibleStressUnitLAbel.Location = New System.Drawing.Point(266, 84)
        Me.ChannelPermissibleStressUnitLAbel.Name = "ChannelPermissibleStressUnitLAbel"
        Me.ChannelPermissibleStressUnitLAbel.Size = New System.Drawing.Size(10, 13)
        Me.ChannelPermissibleStressUnitLAbel.TabIndex = 37
        Me.ChannelPermissibleStressUnitLAbel.Text = "-"
        '
        'ChannelPermissibleStressText
        '
        Me.ChannelPermissibleStressText.BackColor = System.Drawing.Color.White
        Me.ChannelPermissibleStressText.Location = New System.Drawing.Point(201, 81)
        Me.ChannelPermissibleStressText.Name = "ChannelPermissibleStressText"
        Me.ChannelPermissibleStressText.ReadOnly = True
        Me.ChannelPermissibleStressText.Size = New System.Drawing.Size(59, 20)
        Me.ChannelPermissibleStressText.TabIndex = 36
        Me.ChannelPermissibleStressText.Tag = "x"
        Me.ChannelPermissibleStressText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChannelCorrosionAllawanceTextbox
        '
        Me.ChannelCorrosionAllawanceTextbox.BackColor = System.Drawing.Color.White
        Me.ChannelCorrosionAllawanceTextbox.Location = New System.Drawing.Point(201, 55)
        Me.ChannelCorrosionAllawanceTextbox.Name = "ChannelCorrosionAllawanceTextbox"
        Me.ChannelCorrosionAllawanceTextbox.ReadOnly = True
        Me.ChannelCorrosionAllawanceTextbox.Size = New System.Drawing.Size(59, 20)
        Me.ChannelCorrosionAllawanceTextbox.TabIndex = 35
        Me.ChannelCorrosionAllawanceTextbox.Tag = "x"
        Me.ChannelCorrosionAllawanceTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.S_OutletTextbox)
        Me.GroupBox29.Controls.Add(Me.Label128)
        Me.GroupBox29.Controls.Add(Me.JshellTextBox)
        Me.GroupBox29.Controls.Add(Me.Label197)
        Me.GroupBox29.Controls.Add(Me.JheadTextBox)
        Me.GroupBox29.Controls.Add(Me.Label196)
        Me.GroupBox29.Controls.Add(Me.Label157)
        Me.GroupBox29.Controls.Add(Me.Label153)
        Me.GroupBox29.Controls.Add(Me.S_InletOutletUnitLabel)
        Me.GroupBox29.Controls.Add(Me.S_KnuckleRadiusUnitLabel)
        Me.GroupBox29.Controls.Add(Me.S_CrownRadiousUnitLabel)
        Me.GroupBox29.Controls.Add(Me.S_InletOutletTextbox)
        Me.GroupBox29.Controls.Add(Me.S_KnuckleRadiusTextbox)
        Me.GroupBox29.Controls.Add(Me.S_CrownRadiousTextbox)
        Me.GroupBox29.Controls.Add(Me.Label106)
        Me.GroupBox29.Controls.Add(Me.Label108)
        Me.GroupBox29.Controls.Add(Me.Label109)
        Me.GroupBox29.Controls.Add(Me.S_WorkingTemperatureUnitLabel)
        Me.GroupBox29.Controls.Add(Me.S_CorrosionAllowanceUnitLabel)
        Me.GroupBox29.Controls.Add(Me.S_WorkingPressureUnitLabel)
        Me.GroupBox29.Controls.Add(Me.S_PermissibleStressUnitLabel)
        Me.GroupBox29.Controls.Add(Me.S_WorkingTemperatureTextbox)
        Me.GroupBox29.Controls.Add(Me.S_WorkingPressureTextbox)
        Me.GroupBox29.Controls.Add(Me.S_CorrosionAllowanceTextbox)
        Me.GroupBox29.Controls.Add(Me.S_PermissibleStressTextbox)
        Me.GroupBox29.Controls.Add(Me.Label111)
        Me.GroupBox29.Controls.Add(Me.S_MaterialConstructionCombo)
        Me.GroupBox29.Controls.Add(Me.Label113)
        Me.GroupBox29.Controls.Add(Me.Label116)
        Me.GroupBox29.Controls.Add(Me.Label117)
        Me.GroupBox29.Controls.Add(Me.Label121)
        Me.GroupBox29.ForeColor = System.Drawing.Color.Black
        Me.GroupBox29.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(361, 461)
        Me.GroupBox29.TabIndex = 1
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Shell Side - Mechanical"
        '
        'S_OutletTextbox
        '
        Me.S_OutletTextbox.BackColor = System.Drawing.Color.White
        Me.S_OutletTextbox.Location = New System.Drawing.Point(196, 348)
        Me.S_OutletTextbox.Name = "S_OutletTextbox"
        Me.S_OutletTextbox.ReadOnly = True
        Me.S_OutletTextbox.Size = New System.Drawing.Size(59, 20)
        Me.S_OutletTextbox.TabIndex = 56
        Me.S_OutletTextbox.Tag = "x"
        Me.S_OutletTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(6, 351)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(80, 13)
        Me.Label128.TabIndex = 55
        Me.Label128.Text = "Outlet Diameter"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(6, 152)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(164, 13)
        Me.Label197.TabIndex = 53
        Me.Label197.Text = "Weld joint efficiency factor - Shell"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(10, 269)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(167, 13)
        Me.Label196.TabIndex = 51
        Me.Label196.Text = "Weld joint efficiency factor - Head"
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.Location = New System.Drawing.Point(6, 187)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(353, 15)
        Me.Label157.TabIndex = 50
        Me.Label157.Text = "Head"
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(7, 300)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(353, 14)
        Me.Label153.TabIndex = 49
        Me.Label153.Text = "Nozzles (Inlet / Outlet)"
        '
        'S_InletOutletUnitLabel
        '
        Me.S_InletOutletUnitLabel.AutoSize = True
        Me.S_InletOutletUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_InletOutletUnitLabel.Location = New System.Drawing.Point(261, 340)
        Me.S_InletOutletUnitLabel.Name = "S_InletOutletUnitLabel"
        Me.S_InletOutletUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_InletOutletUnitLabel.TabIndex = 25
        Me.S_InletOutletUnitLabel.Text = "-"
        '
        'S_KnuckleRadiusUnitLabel
        '
        Me.S_KnuckleRadiusUnitLabel.AutoSize = True
        Me.S_KnuckleRadiusUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_KnuckleRadiusUnitLabel.Location = New System.Drawing.Point(265, 243)
        Me.S_KnuckleRadiusUnitLabel.Name = "S_KnuckleRadiusUnitLabel"
        Me.S_KnuckleRadiusUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_KnuckleRadiusUnitLabel.TabIndex = 24
        Me.S_KnuckleRadiusUnitLabel.Text = "-"
        '
        'S_CrownRadiousUnitLabel
        '
        Me.S_CrownRadiousUnitLabel.AutoSize = True
        Me.S_CrownRadiousUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CrownRadiousUnitLabel.Location = New System.Drawing.Point(265, 217)
        Me.S_CrownRadiousUnitLabel.Name = "S_CrownRadiousUnitLabel"
        Me.S_CrownRadiousUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_CrownRadiousUnitLabel.TabIndex = 23
        Me.S_CrownRadiousUnitLabel.Text = "-"
        '
        'S_InletOutletTextbox
        '
        Me.S_InletOutletTextbox.BackColor = System.Drawing.Color.White
        Me.S_InletOutletTextbox.Location = New System.Drawing.Point(196, 322)
        Me.S_InletOutletTextbox.Name = "S_InletOutletTextbox"
        Me.S_InletOutletTextbox.ReadOnly = True
        Me.S_InletOutletTextbox.Size = New System.Drawing.Size(59, 20)
        Me.S_InletOutletTextbox.TabIndex = 22
        Me.S_InletOutletTextbox.Tag = "x"
        Me.S_InletOutletTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_KnuckleRadiusTextbox
        '
        Me.S_KnuckleRadiusTextbox.BackColor = System.Drawing.Color.White
        Me.S_KnuckleRadiusTextbox.Location = New System.Drawing.Point(196, 240)
        Me.S_KnuckleRadiusTextbox.Name = "S_KnuckleRadiusTextbox"
        Me.S_KnuckleRadiusTextbox.ReadOnly = True
        Me.S_KnuckleRadiusTextbox.Size = New System.Drawing.Size(59, 20)
        Me.S_KnuckleRadiusTextbox.TabIndex = 21
        Me.S_KnuckleRadiusTextbox.Tag = "x"
        Me.S_KnuckleRadiusTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_CrownRadiousTextbox
        '
        Me.S_CrownRadiousTextbox.BackColor = System.Drawing.Color.White
        Me.S_CrownRadiousTextbox.Location = New System.Drawing.Point(196, 215)
        Me.S_CrownRadiousTextbox.Name = "S_CrownRadiousTextbox"
        Me.S_CrownRadiousTextbox.ReadOnly = True
        Me.S_CrownRadiousTextbox.Size = New System.Drawing.Size(59, 20)
        Me.S_CrownRadiousTextbox.TabIndex = 20
        Me.S_CrownRadiousTextbox.Tag = "x"
        Me.S_CrownRadiousTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(6, 325)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(72, 13)
        Me.Label106.TabIndex = 19
        Me.Label106.Text = "Inlet Diameter"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(10, 243)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(82, 13)
        Me.Label108.TabIndex = 18
        Me.Label108.Text = "Knuckle Radius"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(10, 217)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(73, 13)
        Me.Label109.TabIndex = 17
        Me.Label109.Text = "Crown Radius"
        '
        'S_WorkingTemperatureUnitLabel
        '
        Me.S_WorkingTemperatureUnitLabel.AutoSize = True
        Me.S_WorkingTemperatureUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_WorkingTemperatureUnitLabel.Location = New System.Drawing.Point(261, 130)
        Me.S_WorkingTemperatureUnitLabel.Name = "S_WorkingTemperatureUnitLabel"
        Me.S_WorkingTemperatureUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_WorkingTemperatureUnitLabel.TabIndex = 14
        Me.S_WorkingTemperatureUnitLabel.Text = "-"
        '
        'S_CorrosionAllowanceUnitLabel
        '
        Me.S_CorrosionAllowanceUnitLabel.AutoSize = True
        Me.S_CorrosionAllowanceUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_CorrosionAllowanceUnitLabel.Location = New System.Drawing.Point(261, 74)
        Me.S_CorrosionAllowanceUnitLabel.Name = "S_CorrosionAllowanceUnitLabel"
        Me.S_CorrosionAllowanceUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_CorrosionAllowanceUnitLabel.TabIndex = 13
        Me.S_CorrosionAllowanceUnitLabel.Text = "-"
        '
        'S_WorkingPressureUnitLabel
        '
        Me.S_WorkingPressureUnitLabel.AutoSize = True
        Me.S_WorkingPressureUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_WorkingPressureUnitLabel.Location = New System.Drawing.Point(261, 104)
        Me.S_WorkingPressureUnitLabel.Name = "S_WorkingPressureUnitLabel"
        Me.S_WorkingPressureUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_WorkingPressureUnitLabel.TabIndex = 12
        Me.S_WorkingPressureUnitLabel.Text = "-"
        '
        'S_PermissibleStressUnitLabel
        '
        Me.S_PermissibleStressUnitLabel.AutoSize = True
        Me.S_PermissibleStressUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_PermissibleStressUnitLabel.Location = New System.Drawing.Point(261, 48)
        Me.S_PermissibleStressUnitLabel.Name = "S_PermissibleStressUnitLabel"
        Me.S_PermissibleStressUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_PermissibleStressUnitLabel.TabIndex = 11
        Me.S_PermissibleStressUnitLabel.Text = "-"
        '
        'S_WorkingTemperatureTextbox
        '
        Me.S_WorkingTemperatureTextbox.BackColor = System.Drawing.Color.White
        Me.S_WorkingTemperatureTextbox.Location = New System.Drawing.Point(196, 123)
        Me.S_WorkingTemperatureTextbox.Name = "S_WorkingTemperatureTextbox"
        Me.S_WorkingTemperatureTextbox.ReadOnly = True
        Me.S_WorkingTemperatureTextbox.Size = New System.Drawing.Size(59, 20)
        Me.S_WorkingTemperatureTextbox.TabIndex = 10
        Me.S_WorkingTemperatureTextbox.Tag = "x"
        Me.S_WorkingTemperatureTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_WorkingPressureTextbox
        '
        Me.S_WorkingPressureTextbox.BackColor = System.Drawing.Color.White
        Me.S_WorkingPressureTextbox.Location = New System.Drawing.Point(196, 97)
        Me.S_WorkingPressureTextbox.Name = "S_WorkingPressureTextbox"
        Me.S_WorkingPressureTextbox.ReadOnly = True
        Me.S_WorkingPressureTextbox.Size = New System.Drawing.Size(59, 20)
        Me.S_WorkingPressureTextbox.TabIndex = 9
        Me.S_WorkingPressureTextbox.Tag = "x"
        Me.S_WorkingPressureTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_CorrosionAllowanceTextbox
        '
        Me.S_CorrosionAllowanceTextbox.BackColor = System.Drawing.Color.White
        Me.S_CorrosionAllowanceTextbox.Location = New System.Drawing.Point(196, 71)
        Me.S_CorrosionAllowanceTextbox.Name = "S_CorrosionAllowanceTextbox"
        Me.S_CorrosionAllowanceTextbox.ReadOnly = True
        Me.S_CorrosionAllowanceTextbox.Size = New System.Drawing.Size(59, 20)
        Me.S_CorrosionAllowanceTextbox.TabIndex = 8
        Me.S_CorrosionAllowanceTextbox.Tag = "x"
        Me.S_CorrosionAllowanceTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_PermissibleStressTextbox
        '
        Me.S_PermissibleStressTextbox.BackColor = System.Drawing.Color.White
        Me.S_PermissibleStressTextbox.Location = New System.Drawing.Point(196, 45)
        Me.S_PermissibleStressTextbox.Name = "S_PermissibleStressTextbox"
        Me.S_PermissibleStressTextbox.ReadOnly = True
        Me.S_PermissibleStressTextbox.Size = New System.Drawing.Size(59, 20)
        Me.S_PermissibleStressTextbox.TabIndex = 7
        Me.S_PermissibleStressTextbox.Tag = "x"
        Me.S_PermissibleStressTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(6, 48)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(91, 13)
        Me.Label111.TabIndex = 6
        Me.Label111.Text = "Permissible Stress"
        '
        'S_MaterialConstructionCombo
        '
        Me.S_MaterialConstructionCombo.FormattingEnabled = True
        Me.S_MaterialConstructionCombo.Items.AddRange(New Object() {"Carbon Steel", "Alloy"})
        Me.S_MaterialConstructionCombo.Location = New System.Drawing.Point(196, 18)
        Me.S_MaterialConstructionCombo.Name = "S_MaterialConstructionCombo"
        Me.S_MaterialConstructionCombo.Size = New System.Drawing.Size(107, 21)
        Me.S_MaterialConstructionCombo.TabIndex = 5
        Me.S_MaterialConstructionCombo.Text = "Carbon Steel"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(6, 126)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(110, 13)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "Working Temperature"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(6, 100)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(90, 13)
        Me.Label116.TabIndex = 3
        Me.Label116.Text = "Working pressure"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(6, 74)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(102, 13)
        Me.Label117.TabIndex = 2
        Me.Label117.Text = "Corrosion allowance"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(6, 21)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(118, 13)
        Me.Label121.TabIndex = 1
        Me.Label121.Text = "Material of Construction"
        '
        'Step12
        '
        Me.Step12.Controls.Add(Me.B11Button)
        Me.Step12.Controls.Add(Me.N12Button)
        Me.Step12.Controls.Add(Me.GroupBox18)
        Me.Step12.Controls.Add(Me.Label105)
        Me.Step12.Controls.Add(Me.GroupBox28)
        Me.Step12.Controls.Add(Me.GroupBox27)
        Me.Step12.Controls.Add(Me.Command18)
        Me.Step12.Controls.Add(Me.Calc10Command)
        Me.Step12.Location = New System.Drawing.Point(4, 22)
        Me.Step12.Name = "Step12"
        Me.Step12.Padding = New System.Windows.Forms.Padding(3)
        Me.Step12.Size = New System.Drawing.Size(748, 507)
        Me.Step12.TabIndex = 11
        Me.Step12.Text = "Step 12"
        Me.Step12.UseVisualStyleBackColor = True
        '
        'B11Button
        '
        Me.B11Button.Image = CType(resources.GetObject("B11Button.Image"), System.Drawing.Image)
        Me.B11Button.Location = New System.Drawing.Point(330, 478)
        Me.B11Button.Name = "B11Button"
        Me.B11Button.Size = New System.Drawing.Size(49, 23)
        Me.B11Button.TabIndex = 31
        Me.B11Button.UseVisualStyleBackColor = True
        '
        'N12Button
        '
        Me.N12Button.Image = CType(resources.GetObject("N12Button.Image"), System.Drawing.Image)
        Me.N12Button.Location = New System.Drawing.Point(385, 478)
        Me.N12Button.Name = "N12Button"
        Me.N12Button.Size = New System.Drawing.Size(49, 23)
        Me.N12Button.TabIndex = 28
        Me.N12Button.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.PDMethodsLabel)
        Me.GroupBox18.Controls.Add(Me.KernPDRadioButton)
        Me.GroupBox18.Controls.Add(Me.FrankPDRadioButton)
        Me.GroupBox18.ForeColor = System.Drawing.Color.Black
        Me.GroupBox18.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(735, 62)
        Me.GroupBox18.TabIndex = 27
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Pressure Drop Calculation Method"
        '
        'KernPDRadioButton
        '
        Me.KernPDRadioButton.AutoCheck = False
        Me.KernPDRadioButton.AutoSize = True
        Me.KernPDRadioButton.ForeColor = System.Drawing.Color.Black
        Me.KernPDRadioButton.Location = New System.Drawing.Point(156, 30)
        Me.KernPDRadioButton.Name = "KernPDRadioButton"
        Me.KernPDRadioButton.Size = New System.Drawing.Size(125, 17)
        Me.KernPDRadioButton.TabIndex = 28
        Me.KernPDRadioButton.TabStop = True
        Me.KernPDRadioButton.Text = "Calculation Method 2"
        Me.KernPDRadioButton.UseVisualStyleBackColor = True
        '
        'FrankPDRadioButton
        '
        Me.FrankPDRadioButton.AutoCheck = False
        Me.FrankPDRadioButton.AutoSize = True
        Me.FrankPDRadioButton.Checked = True
        Me.FrankPDRadioButton.ForeColor = System.Drawing.Color.Black
        Me.FrankPDRadioButton.Location = New System.Drawing.Point(8, 30)
        Me.FrankPDRadioButton.Name = "FrankPDRadioButton"
        Me.FrankPDRadioButton.Size = New System.Drawing.Size(125, 17)
        Me.FrankPDRadioButton.TabIndex = 27
        Me.FrankPDRadioButton.TabStop = True
        Me.FrankPDRadioButton.Text = "Calculation Method 1"
        Me.FrankPDRadioButton.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(54, 474)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(153, 13)
        Me.Label105.TabIndex = 5
        Me.Label105.Text = "Fluid pumping power calculator"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.S_NozzleDiamOUTTextbox)
        Me.GroupBox28.Controls.Add(Me.S_PDWarningLabel)
        Me.GroupBox28.Controls.Add(Me.S_ignoreCheckBox)
        Me.GroupBox28.Controls.Add(Me.S_OUTletNPDLabel)
        Me.GroupBox28.Controls.Add(Me.S_MassFrOUTTextBox)
        Me.GroupBox28.Controls.Add(Me.S_OUTletNPDUnitLabel)
        Me.GroupBox28.Controls.Add(Me.S_SidePressureDropUnitLabel)
        Me.GroupBox28.Controls.Add(Me.Label187)
        Me.GroupBox28.Controls.Add(Me.S_MassFrINTextBox)
        Me.GroupBox28.Controls.Add(Me.S_InletNPDLabel)
        Me.GroupBox28.Controls.Add(Me.S_MaxPressureDropLabel)
        Me.GroupBox28.Controls.Add(Me.S_InletNPDUnitLabel)
        Me.GroupBox28.Controls.Add(Me.S_DensTempOUTTextBox)
        Me.GroupBox28.Controls.Add(Me.Label190)
        Me.GroupBox28.Controls.Add(Me.S_TotalPressureDropLabelUnitLabel)
        Me.GroupBox28.Controls.Add(Me.S_DensTempINTextBox)
        Me.GroupBox28.Controls.Add(Me.S_MaxPressureDropUnitLabel)
        Me.GroupBox28.Controls.Add(Me.Label174)
        Me.GroupBox28.Controls.Add(Me.S_TotalPressureDropLabel)
        Me.GroupBox28.Controls.Add(Me.Label175)
        Me.GroupBox28.Controls.Add(Me.Label104)
        Me.GroupBox28.Controls.Add(Me.Label134)
        Me.GroupBox28.Controls.Add(Me.S_MassFrUnitLabel)
        Me.GroupBox28.Controls.Add(Me.S_DesnsTempUnitLabel)
        Me.GroupBox28.Controls.Add(Me.S_NozzleDiamUnitLabel)
        Me.GroupBox28.Controls.Add(Me.Label179)
        Me.GroupBox28.Controls.Add(Me.S_SidePressureDropLabel)
        Me.GroupBox28.Controls.Add(Me.S_NozzleDiamINTextbox)
        Me.GroupBox28.Controls.Add(Me.Button8)
        Me.GroupBox28.Controls.Add(Me.S_DensTempLabel)
        Me.GroupBox28.Controls.Add(Me.S_FrictionFactorTextbox)
        Me.GroupBox28.Controls.Add(Me.Label102)
        Me.GroupBox28.Controls.Add(Me.Label103)
        Me.GroupBox28.Controls.Add(Me.S_PNozzleDiamLabel)
        Me.GroupBox28.ForeColor = System.Drawing.Color.Black
        Me.GroupBox28.Location = New System.Drawing.Point(6, 259)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(736, 186)
        Me.GroupBox28.TabIndex = 2
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Shell Side Pressure Drop"
        '
        'S_NozzleDiamOUTTextbox
        '
        Me.S_NozzleDiamOUTTextbox.BackColor = System.Drawing.Color.White
        Me.S_NozzleDiamOUTTextbox.ForeColor = System.Drawing.Color.Black
        Me.S_NozzleDiamOUTTextbox.Location = New System.Drawing.Point(225, 97)
        Me.S_NozzleDiamOUTTextbox.Name = "S_NozzleDiamOUTTextbox"
        Me.S_NozzleDiamOUTTextbox.ReadOnly = True
        Me.S_NozzleDiamOUTTextbox.Size = New System.Drawing.Size(57, 20)
        Me.S_NozzleDiamOUTTextbox.TabIndex = 62
        Me.S_NozzleDiamOUTTextbox.Tag = "x"
        Me.S_NozzleDiamOUTTextbox.Text = "0"
        Me.S_NozzleDiamOUTTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_PDWarningLabel
        '
        Me.S_PDWarningLabel.AutoSize = True
        Me.S_PDWarningLabel.Location = New System.Drawing.Point(418, 16)
        Me.S_PDWarningLabel.Name = "S_PDWarningLabel"
        Me.S_PDWarningLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_PDWarningLabel.TabIndex = 61
        Me.S_PDWarningLabel.Text = "-"
        '
        'S_ignoreCheckBox
        '
        Me.S_ignoreCheckBox.AutoCheck = False
        Me.S_ignoreCheckBox.AutoSize = True
        Me.S_ignoreCheckBox.Location = New System.Drawing.Point(6, 61)
        Me.S_ignoreCheckBox.Name = "S_ignoreCheckBox"
        Me.S_ignoreCheckBox.Size = New System.Drawing.Size(161, 17)
        Me.S_ignoreCheckBox.TabIndex = 46
        Me.S_ignoreCheckBox.Text = "Ignore Nozzle Pressure Drop"
        Me.S_ignoreCheckBox.UseVisualStyleBackColor = True
        '
        'S_OUTletNPDLabel
        '
        Me.S_OUTletNPDLabel.AutoSize = True
        Me.S_OUTletNPDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_OUTletNPDLabel.Location = New System.Drawing.Point(607, 90)
        Me.S_OUTletNPDLabel.Name = "S_OUTletNPDLabel"
        Me.S_OUTletNPDLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_OUTletNPDLabel.TabIndex = 49
        Me.S_OUTletNPDLabel.Text = "-"
        '
        'S_MassFrOUTTextBox
        '
        Me.S_MassFrOUTTextBox.BackColor = System.Drawing.Color.White
        Me.S_MassFrOUTTextBox.ForeColor = System.Drawing.Color.Black
        Me.S_MassFrOUTTextBox.Location = New System.Drawing.Point(225, 149)
        Me.S_MassFrOUTTextBox.Name = "S_MassFrOUTTextBox"
        Me.S_MassFrOUTTextBox.ReadOnly = True
        Me.S_MassFrOUTTextBox.Size = New System.Drawing.Size(57, 20)
        Me.S_MassFrOUTTextBox.TabIndex = 60
        Me.S_MassFrOUTTextBox.Tag = "x"
        Me.S_MassFrOUTTextBox.Text = "0"
        Me.S_MassFrOUTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_OUTletNPDUnitLabel
        '
        Me.S_OUTletNPDUnitLabel.AutoSize = True
        Me.S_OUTletNPDUnitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_OUTletNPDUnitLabel.Location = New System.Drawing.Point(709, 90)
        Me.S_OUTletNPDUnitLabel.Name = "S_OUTletNPDUnitLabel"
        Me.S_OUTletNPDUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_OUTletNPDUnitLabel.TabIndex = 50
        Me.S_OUTletNPDUnitLabel.Text = "-"
        '
        'S_SidePressureDropUnitLabel
        '
        Me.S_SidePressureDropUnitLabel.AutoSize = True
        Me.S_SidePressureDropUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_SidePressureDropUnitLabel.Location = New System.Drawing.Point(709, 40)
        Me.S_SidePressureDropUnitLabel.Name = "S_SidePressureDropUnitLabel"
        Me.S_SidePressureDropUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_SidePressureDropUnitLabel.TabIndex = 35
        Me.S_SidePressureDropUnitLabel.Text = "-"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Location = New System.Drawing.Point(418, 90)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(140, 13)
        Me.Label187.TabIndex = 48
        Me.Label187.Text = "Outlet Nozzle Pressure Drop"
        '
        'S_MassFrINTextBox
        '
        Me.S_MassFrINTextBox.BackColor = System.Drawing.Color.White
        Me.S_MassFrINTextBox.ForeColor = System.Drawing.Color.Black
        Me.S_MassFrINTextBox.Location = New System.Drawing.Point(158, 149)
        Me.S_MassFrINTextBox.Name = "S_MassFrINTextBox"
        Me.S_MassFrINTextBox.ReadOnly = True
        Me.S_MassFrINTextBox.Size = New System.Drawing.Size(57, 20)
        Me.S_MassFrINTextBox.TabIndex = 59
        Me.S_MassFrINTextBox.Tag = "x"
        Me.S_MassFrINTextBox.Text = "0"
        Me.S_MassFrINTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_InletNPDLabel
        '
        Me.S_InletNPDLabel.AutoSize = True
        Me.S_InletNPDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_InletNPDLabel.Location = New System.Drawing.Point(607, 65)
        Me.S_InletNPDLabel.Name = "S_InletNPDLabel"
        Me.S_InletNPDLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_InletNPDLabel.TabIndex = 46
        Me.S_InletNPDLabel.Text = "-"
        '
        'S_MaxPressureDropLabel
        '
        Me.S_MaxPressureDropLabel.AutoSize = True
        Me.S_MaxPressureDropLabel.Location = New System.Drawing.Point(607, 147)
        Me.S_MaxPressureDropLabel.Name = "S_MaxPressureDropLabel"
        Me.S_MaxPressureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_MaxPressureDropLabel.TabIndex = 34
        Me.S_MaxPressureDropLabel.Text = "-"
        '
        'S_InletNPDUnitLabel
        '
        Me.S_InletNPDUnitLabel.AutoSize = True
        Me.S_InletNPDUnitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_InletNPDUnitLabel.Location = New System.Drawing.Point(709, 65)
        Me.S_InletNPDUnitLabel.Name = "S_InletNPDUnitLabel"
        Me.S_InletNPDUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_InletNPDUnitLabel.TabIndex = 47
        Me.S_InletNPDUnitLabel.Text = "-"
        '
        'S_DensTempOUTTextBox
        '
        Me.S_DensTempOUTTextBox.BackColor = System.Drawing.Color.White
        Me.S_DensTempOUTTextBox.ForeColor = System.Drawing.Color.Black
        Me.S_DensTempOUTTextBox.Location = New System.Drawing.Point(225, 123)
        Me.S_DensTempOUTTextBox.Name = "S_DensTempOUTTextBox"
        Me.S_DensTempOUTTextBox.ReadOnly = True
        Me.S_DensTempOUTTextBox.Size = New System.Drawing.Size(57, 20)
        Me.S_DensTempOUTTextBox.TabIndex = 58
        Me.S_DensTempOUTTextBox.Tag = "x"
        Me.S_DensTempOUTTextBox.Text = "0"
        Me.S_DensTempOUTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Location = New System.Drawing.Point(418, 65)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(132, 13)
        Me.Label190.TabIndex = 45
        Me.Label190.Text = "Inlet Nozzle Pressure Drop"
        '
        'S_TotalPressureDropLabelUnitLabel
        '
        Me.S_TotalPressureDropLabelUnitLabel.AutoSize = True
        Me.S_TotalPressureDropLabelUnitLabel.Location = New System.Drawing.Point(709, 121)
        Me.S_TotalPressureDropLabelUnitLabel.Name = "S_TotalPressureDropLabelUnitLabel"
        Me.S_TotalPressureDropLabelUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_TotalPressureDropLabelUnitLabel.TabIndex = 33
        Me.S_TotalPressureDropLabelUnitLabel.Text = "-"
        '
        'S_DensTempINTextBox
        '
        Me.S_DensTempINTextBox.BackColor = System.Drawing.Color.White
        Me.S_DensTempINTextBox.ForeColor = System.Drawing.Color.Black
        Me.S_DensTempINTextBox.Location = New System.Drawing.Point(158, 123)
        Me.S_DensTempINTextBox.Name = "S_DensTempINTextBox"
        Me.S_DensTempINTextBox.ReadOnly = True
        Me.S_DensTempINTextBox.Size = New System.Drawing.Size(57, 20)
        Me.S_DensTempINTextBox.TabIndex = 57
        Me.S_DensTempINTextBox.Tag = "x"
        Me.S_DensTempINTextBox.Text = "0"
        Me.S_DensTempINTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_MaxPressureDropUnitLabel
        '
        Me.S_MaxPressureDropUnitLabel.AutoSize = True
        Me.S_MaxPressureDropUnitLabel.Location = New System.Drawing.Point(709, 147)
        Me.S_MaxPressureDropUnitLabel.Name = "S_MaxPressureDropUnitLabel"
        Me.S_MaxPressureDropUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_MaxPressureDropUnitLabel.TabIndex = 32
        Me.S_MaxPressureDropUnitLabel.Text = "-"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(239, 81)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(30, 13)
        Me.Label174.TabIndex = 56
        Me.Label174.Text = "OUT"
        '
        'S_TotalPressureDropLabel
        '
        Me.S_TotalPressureDropLabel.AutoSize = True
        Me.S_TotalPressureDropLabel.Location = New System.Drawing.Point(607, 121)
        Me.S_TotalPressureDropLabel.Name = "S_TotalPressureDropLabel"
        Me.S_TotalPressureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_TotalPressureDropLabel.TabIndex = 31
        Me.S_TotalPressureDropLabel.Text = "-"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Location = New System.Drawing.Point(179, 81)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(18, 13)
        Me.Label175.TabIndex = 55
        Me.Label175.Text = "IN"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(418, 147)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(121, 13)
        Me.Label104.TabIndex = 30
        Me.Label104.Text = "Maximum Pressure Drop"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(418, 121)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(101, 13)
        Me.Label134.TabIndex = 29
        Me.Label134.Text = "Total Pressure Drop"
        '
        'S_MassFrUnitLabel
        '
        Me.S_MassFrUnitLabel.AutoSize = True
        Me.S_MassFrUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_MassFrUnitLabel.Location = New System.Drawing.Point(288, 152)
        Me.S_MassFrUnitLabel.Name = "S_MassFrUnitLabel"
        Me.S_MassFrUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_MassFrUnitLabel.TabIndex = 53
        Me.S_MassFrUnitLabel.Text = "-"
        '
        'S_DesnsTempUnitLabel
        '
        Me.S_DesnsTempUnitLabel.AutoSize = True
        Me.S_DesnsTempUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_DesnsTempUnitLabel.Location = New System.Drawing.Point(288, 126)
        Me.S_DesnsTempUnitLabel.Name = "S_DesnsTempUnitLabel"
        Me.S_DesnsTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_DesnsTempUnitLabel.TabIndex = 52
        Me.S_DesnsTempUnitLabel.Text = "-"
        '
        'S_NozzleDiamUnitLabel
        '
        Me.S_NozzleDiamUnitLabel.AutoSize = True
        Me.S_NozzleDiamUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.S_NozzleDiamUnitLabel.Location = New System.Drawing.Point(288, 100)
        Me.S_NozzleDiamUnitLabel.Name = "S_NozzleDiamUnitLabel"
        Me.S_NozzleDiamUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_NozzleDiamUnitLabel.TabIndex = 51
        Me.S_NozzleDiamUnitLabel.Text = "-"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(6, 152)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(78, 13)
        Me.Label179.TabIndex = 47
        Me.Label179.Text = "Mass Flow rate"
        '
        'S_SidePressureDropLabel
        '
        Me.S_SidePressureDropLabel.AutoSize = True
        Me.S_SidePressureDropLabel.ForeColor = System.Drawing.Color.Black
        Me.S_SidePressureDropLabel.Location = New System.Drawing.Point(607, 40)
        Me.S_SidePressureDropLabel.Name = "S_SidePressureDropLabel"
        Me.S_SidePressureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_SidePressureDropLabel.TabIndex = 5
        Me.S_SidePressureDropLabel.Text = "-"
        '
        'S_NozzleDiamINTextbox
        '
        Me.S_NozzleDiamINTextbox.BackColor = System.Drawing.Color.White
        Me.S_NozzleDiamINTextbox.ForeColor = System.Drawing.Color.Black
        Me.S_NozzleDiamINTextbox.Location = New System.Drawing.Point(158, 97)
        Me.S_NozzleDiamINTextbox.Name = "S_NozzleDiamINTextbox"
        Me.S_NozzleDiamINTextbox.ReadOnly = True
        Me.S_NozzleDiamINTextbox.Size = New System.Drawing.Size(57, 20)
        Me.S_NozzleDiamINTextbox.TabIndex = 48
        Me.S_NozzleDiamINTextbox.Tag = "x"
        Me.S_NozzleDiamINTextbox.Text = "0"
        Me.S_NozzleDiamINTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_DensTempLabel
        '
        Me.S_DensTempLabel.AutoSize = True
        Me.S_DensTempLabel.ForeColor = System.Drawing.Color.Black
        Me.S_DensTempLabel.Location = New System.Drawing.Point(6, 126)
        Me.S_DensTempLabel.Name = "S_DensTempLabel"
        Me.S_DensTempLabel.Size = New System.Drawing.Size(42, 13)
        Me.S_DensTempLabel.TabIndex = 46
        Me.S_DensTempLabel.Text = "Density"
        '
        'S_FrictionFactorTextbox
        '
        Me.S_FrictionFactorTextbox.BackColor = System.Drawing.Color.White
        Me.S_FrictionFactorTextbox.ForeColor = System.Drawing.Color.Black
        Me.S_FrictionFactorTextbox.Location = New System.Drawing.Point(186, 24)
        Me.S_FrictionFactorTextbox.Name = "S_FrictionFactorTextbox"
        Me.S_FrictionFactorTextbox.ReadOnly = True
        Me.S_FrictionFactorTextbox.Size = New System.Drawing.Size(71, 20)
        Me.S_FrictionFactorTextbox.TabIndex = 3
        Me.S_FrictionFactorTextbox.Tag = "x"
        Me.S_FrictionFactorTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(418, 40)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(124, 13)
        Me.Label102.TabIndex = 2
        Me.Label102.Text = "Shell Side Pressure Drop"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(6, 27)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(91, 13)
        Me.Label103.TabIndex = 1
        Me.Label103.Text = "Friction Factor (Jf)"
    End Sub

End Class
