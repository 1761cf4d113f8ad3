<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class User_Fluids
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(User_Fluids))
        Me.lblLabels = New System.Windows.Forms.Label()
        Me.IDtxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_1 = New System.Windows.Forms.Label()
        Me.InletTemptxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_2 = New System.Windows.Forms.Label()
        Me.Label1_3 = New System.Windows.Forms.Label()
        Me.SpecificHeattxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_4 = New System.Windows.Forms.Label()
        Me.ViscocitytxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_5 = New System.Windows.Forms.Label()
        Me.DensitytxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_6 = New System.Windows.Forms.Label()
        Me.FoulingFactortxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_8 = New System.Windows.Forms.Label()
        Me.Label1_9 = New System.Windows.Forms.Label()
        Me.NametxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_10 = New System.Windows.Forms.Label()
        Me.OutletTemptxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_11 = New System.Windows.Forms.Label()
        Me.ThermalConductivitytxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_12 = New System.Windows.Forms.Label()
        Me.ViscocityWalltxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_13 = New System.Windows.Forms.Label()
        Me.PrandtlNotxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_14 = New System.Windows.Forms.Label()
        Me.SpecificEnthalpytxtFields = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LoadRatingModeButton = New System.Windows.Forms.Button()
        Me.LoadtoHotSideRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadtoColdSideButton = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.PhysicalStateComboBox = New System.Windows.Forms.ComboBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.OptionUSRadiobutton = New System.Windows.Forms.RadioButton()
        Me.OptionSIRadiobutton = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LoadDesignModeButton = New System.Windows.Forms.Button()
        Me.LoadtoShellRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadtoTubeSideRadioButton = New System.Windows.Forms.RadioButton()
        Me.InletTempUnitLabel = New System.Windows.Forms.Label()
        Me.SpecificHeatUnitLabel = New System.Windows.Forms.Label()
        Me.ViscocityUnitLabel = New System.Windows.Forms.Label()
        Me.DensityUnitLabel = New System.Windows.Forms.Label()
        Me.FoulingFactorUnitLabel = New System.Windows.Forms.Label()
        Me.SpecificEnthalppyUnitLabel = New System.Windows.Forms.Label()
        Me.ViscocityWallUnitLabel = New System.Windows.Forms.Label()
        Me.ThermalConductivityUnitLabel = New System.Windows.Forms.Label()
        Me.OutletTempUnitLabel = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblLabels
        '
        Me.lblLabels.AutoSize = True
        Me.lblLabels.Location = New System.Drawing.Point(12, 9)
        Me.lblLabels.Name = "lblLabels"
        Me.lblLabels.Size = New System.Drawing.Size(21, 13)
        Me.lblLabels.TabIndex = 0
        Me.lblLabels.Text = "ID:"
        '
        'IDtxtFields
        '
        Me.IDtxtFields.Location = New System.Drawing.Point(39, 6)
        Me.IDtxtFields.Name = "IDtxtFields"
        Me.IDtxtFields.Size = New System.Drawing.Size(208, 20)
        Me.IDtxtFields.TabIndex = 1
        Me.IDtxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.IDtxtFields, "Enter a Unique File name identifier")
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Location = New System.Drawing.Point(12, 41)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(77, 13)
        Me.Label1_1.TabIndex = 2
        Me.Label1_1.Text = "Physical State:"
        '
        'InletTemptxtFields
        '
        Me.InletTemptxtFields.Location = New System.Drawing.Point(111, 64)
        Me.InletTemptxtFields.Name = "InletTemptxtFields"
        Me.InletTemptxtFields.Size = New System.Drawing.Size(70, 20)
        Me.InletTemptxtFields.TabIndex = 4
        Me.InletTemptxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Location = New System.Drawing.Point(12, 71)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(93, 13)
        Me.Label1_2.TabIndex = 5
        Me.Label1_2.Text = "Inlet Temperature:"
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = True
        Me.Label1_3.Location = New System.Drawing.Point(15, 97)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(74, 13)
        Me.Label1_3.TabIndex = 6
        Me.Label1_3.Text = "Specific Heat:"
        '
        'SpecificHeattxtFields
        '
        Me.SpecificHeattxtFields.Location = New System.Drawing.Point(111, 90)
        Me.SpecificHeattxtFields.Name = "SpecificHeattxtFields"
        Me.SpecificHeattxtFields.Size = New System.Drawing.Size(70, 20)
        Me.SpecificHeattxtFields.TabIndex = 7
        Me.SpecificHeattxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_4
        '
        Me.Label1_4.AutoSize = True
        Me.Label1_4.Location = New System.Drawing.Point(15, 123)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(51, 13)
        Me.Label1_4.TabIndex = 8
        Me.Label1_4.Text = "Viscosity:"
        '
        'ViscocitytxtFields
        '
        Me.ViscocitytxtFields.Location = New System.Drawing.Point(111, 116)
        Me.ViscocitytxtFields.Name = "ViscocitytxtFields"
        Me.ViscocitytxtFields.Size = New System.Drawing.Size(70, 20)
        Me.ViscocitytxtFields.TabIndex = 9
        Me.ViscocitytxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_5
        '
        Me.Label1_5.AutoSize = True
        Me.Label1_5.Location = New System.Drawing.Point(15, 149)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(45, 13)
        Me.Label1_5.TabIndex = 10
        Me.Label1_5.Text = "Density:"
        '
        'DensitytxtFields
        '
        Me.DensitytxtFields.Location = New System.Drawing.Point(111, 142)
        Me.DensitytxtFields.Name = "DensitytxtFields"
        Me.DensitytxtFields.Size = New System.Drawing.Size(70, 20)
        Me.DensitytxtFields.TabIndex = 11
        Me.DensitytxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_6
        '
        Me.Label1_6.AutoSize = True
        Me.Label1_6.Location = New System.Drawing.Point(15, 175)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(77, 13)
        Me.Label1_6.TabIndex = 12
        Me.Label1_6.Text = "Fouling Factor:"
        '
        'FoulingFactortxtFields
        '
        Me.FoulingFactortxtFields.Location = New System.Drawing.Point(111, 168)
        Me.FoulingFactortxtFields.Name = "FoulingFactortxtFields"
        Me.FoulingFactortxtFields.Size = New System.Drawing.Size(70, 20)
        Me.FoulingFactortxtFields.TabIndex = 13
        Me.FoulingFactortxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_8
        '
        Me.Label1_8.AutoSize = True
        Me.Label1_8.Location = New System.Drawing.Point(271, 15)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(113, 13)
        Me.Label1_8.TabIndex = 19
        Me.Label1_8.Text = "Unit of Measurements:"
        '
        'Label1_9
        '
        Me.Label1_9.AutoSize = True
        Me.Label1_9.Location = New System.Drawing.Point(271, 41)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(38, 13)
        Me.Label1_9.TabIndex = 21
        Me.Label1_9.Text = "Name:"
        '
        'NametxtFields
        '
        Me.NametxtFields.Location = New System.Drawing.Point(390, 38)
        Me.NametxtFields.Name = "NametxtFields"
        Me.NametxtFields.Size = New System.Drawing.Size(121, 20)
        Me.NametxtFields.TabIndex = 22
        Me.NametxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_10
        '
        Me.Label1_10.AutoSize = True
        Me.Label1_10.Location = New System.Drawing.Point(271, 71)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(101, 13)
        Me.Label1_10.TabIndex = 23
        Me.Label1_10.Text = "Outlet Temperature:"
        '
        'OutletTemptxtFields
        '
        Me.OutletTemptxtFields.Location = New System.Drawing.Point(390, 64)
        Me.OutletTemptxtFields.Name = "OutletTemptxtFields"
        Me.OutletTemptxtFields.Size = New System.Drawing.Size(70, 20)
        Me.OutletTemptxtFields.TabIndex = 24
        Me.OutletTemptxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_11
        '
        Me.Label1_11.AutoSize = True
        Me.Label1_11.Location = New System.Drawing.Point(271, 97)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(109, 13)
        Me.Label1_11.TabIndex = 25
        Me.Label1_11.Text = "Thermal Conductivity:"
        '
        'ThermalConductivitytxtFields
        '
        Me.ThermalConductivitytxtFields.Location = New System.Drawing.Point(390, 90)
        Me.ThermalConductivitytxtFields.Name = "ThermalConductivitytxtFields"
        Me.ThermalConductivitytxtFields.Size = New System.Drawing.Size(70, 20)
        Me.ThermalConductivitytxtFields.TabIndex = 26
        Me.ThermalConductivitytxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_12
        '
        Me.Label1_12.AutoSize = True
        Me.Label1_12.Location = New System.Drawing.Point(271, 123)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(87, 13)
        Me.Label1_12.TabIndex = 27
        Me.Label1_12.Text = "Viscosity at Wall:"
        '
        'ViscocityWalltxtFields
        '
        Me.ViscocityWalltxtFields.Location = New System.Drawing.Point(390, 116)
        Me.ViscocityWalltxtFields.Name = "ViscocityWalltxtFields"
        Me.ViscocityWalltxtFields.Size = New System.Drawing.Size(70, 20)
        Me.ViscocityWalltxtFields.TabIndex = 28
        Me.ViscocityWalltxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_13
        '
        Me.Label1_13.AutoSize = True
        Me.Label1_13.Location = New System.Drawing.Point(271, 149)
        Me.Label1_13.Name = "Label1_13"
        Me.Label1_13.Size = New System.Drawing.Size(60, 13)
        Me.Label1_13.TabIndex = 29
        Me.Label1_13.Text = "Prandtl No:"
        '
        'PrandtlNotxtFields
        '
        Me.PrandtlNotxtFields.Location = New System.Drawing.Point(390, 142)
        Me.PrandtlNotxtFields.Name = "PrandtlNotxtFields"
        Me.PrandtlNotxtFields.Size = New System.Drawing.Size(70, 20)
        Me.PrandtlNotxtFields.TabIndex = 30
        Me.PrandtlNotxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_14
        '
        Me.Label1_14.AutoSize = True
        Me.Label1_14.Location = New System.Drawing.Point(271, 175)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.Size = New System.Drawing.Size(92, 13)
        Me.Label1_14.TabIndex = 31
        Me.Label1_14.Text = "Specific Enthalpy:"
        '
        'SpecificEnthalpytxtFields
        '
        Me.SpecificEnthalpytxtFields.Location = New System.Drawing.Point(390, 168)
        Me.SpecificEnthalpytxtFields.Name = "SpecificEnthalpytxtFields"
        Me.SpecificEnthalpytxtFields.Size = New System.Drawing.Size(70, 20)
        Me.SpecificEnthalpytxtFields.TabIndex = 32
        Me.SpecificEnthalpytxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LoadRatingModeButton)
        Me.GroupBox2.Controls.Add(Me.LoadtoHotSideRadioButton)
        Me.GroupBox2.Controls.Add(Me.LoadtoColdSideButton)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 305)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(183, 91)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rating Mode"
        '
        'LoadRatingModeButton
        '
        Me.LoadRatingModeButton.Location = New System.Drawing.Point(138, 62)
        Me.LoadRatingModeButton.Name = "LoadRatingModeButton"
        Me.LoadRatingModeButton.Size = New System.Drawing.Size(39, 23)
        Me.LoadRatingModeButton.TabIndex = 47
        Me.LoadRatingModeButton.Text = "Load"
        Me.LoadRatingModeButton.UseVisualStyleBackColor = True
        '
        'LoadtoHotSideRadioButton
        '
        Me.LoadtoHotSideRadioButton.AutoSize = True
        Me.LoadtoHotSideRadioButton.Location = New System.Drawing.Point(6, 34)
        Me.LoadtoHotSideRadioButton.Name = "LoadtoHotSideRadioButton"
        Me.LoadtoHotSideRadioButton.Size = New System.Drawing.Size(105, 17)
        Me.LoadtoHotSideRadioButton.TabIndex = 45
        Me.LoadtoHotSideRadioButton.TabStop = True
        Me.LoadtoHotSideRadioButton.Text = "Load to Hot Side"
        Me.LoadtoHotSideRadioButton.UseVisualStyleBackColor = True
        '
        'LoadtoColdSideButton
        '
        Me.LoadtoColdSideButton.AutoSize = True
        Me.LoadtoColdSideButton.Location = New System.Drawing.Point(6, 57)
        Me.LoadtoColdSideButton.Name = "LoadtoColdSideButton"
        Me.LoadtoColdSideButton.Size = New System.Drawing.Size(109, 17)
        Me.LoadtoColdSideButton.TabIndex = 46
        Me.LoadtoColdSideButton.TabStop = True
        Me.LoadtoColdSideButton.Text = "Load to Cold Side"
        Me.LoadtoColdSideButton.UseVisualStyleBackColor = True
        '
        'SearchButton
        '
        Me.SearchButton.Image = My.Resources.Resources.zoom_in
        Me.SearchButton.Location = New System.Drawing.Point(186, 19)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchButton.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.SearchButton, "Search List")
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.BackgroundImage = CType(resources.GetObject("cmdDelete.BackgroundImage"), System.Drawing.Image)
        Me.cmdDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdDelete.Location = New System.Drawing.Point(16, 64)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(60, 44)
        Me.cmdDelete.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "Delete")
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.Image = CType(resources.GetObject("AddButton.Image"), System.Drawing.Image)
        Me.AddButton.Location = New System.Drawing.Point(16, 14)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(60, 44)
        Me.AddButton.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.AddButton, "Add to database")
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'PhysicalStateComboBox
        '
        Me.PhysicalStateComboBox.FormattingEnabled = True
        Me.PhysicalStateComboBox.Items.AddRange(New Object() {"Liquid", "Gas"})
        Me.PhysicalStateComboBox.Location = New System.Drawing.Point(111, 37)
        Me.PhysicalStateComboBox.Name = "PhysicalStateComboBox"
        Me.PhysicalStateComboBox.Size = New System.Drawing.Size(70, 21)
        Me.PhysicalStateComboBox.TabIndex = 39
        Me.PhysicalStateComboBox.Text = "Liquid"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(204, 197)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(229, 199)
        Me.ListBox1.TabIndex = 40
        '
        'OptionUSRadiobutton
        '
        Me.OptionUSRadiobutton.AutoSize = True
        Me.OptionUSRadiobutton.Location = New System.Drawing.Point(460, 11)
        Me.OptionUSRadiobutton.Name = "OptionUSRadiobutton"
        Me.OptionUSRadiobutton.Size = New System.Drawing.Size(67, 17)
        Me.OptionUSRadiobutton.TabIndex = 42
        Me.OptionUSRadiobutton.TabStop = True
        Me.OptionUSRadiobutton.Text = "US Units"
        Me.OptionUSRadiobutton.UseVisualStyleBackColor = True
        '
        'OptionSIRadiobutton
        '
        Me.OptionSIRadiobutton.AutoSize = True
        Me.OptionSIRadiobutton.Location = New System.Drawing.Point(390, 11)
        Me.OptionSIRadiobutton.Name = "OptionSIRadiobutton"
        Me.OptionSIRadiobutton.Size = New System.Drawing.Size(62, 17)
        Me.OptionSIRadiobutton.TabIndex = 41
        Me.OptionSIRadiobutton.TabStop = True
        Me.OptionSIRadiobutton.Text = "SI Units"
        Me.OptionSIRadiobutton.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdDelete)
        Me.GroupBox6.Controls.Add(Me.Button10)
        Me.GroupBox6.Controls.Add(Me.AddButton)
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Location = New System.Drawing.Point(439, 197)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(90, 267)
        Me.GroupBox6.TabIndex = 43
        Me.GroupBox6.TabStop = False
        '
        'Button10
        '
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(16, 114)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(60, 44)
        Me.Button10.TabIndex = 5
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(15, 207)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 44)
        Me.Button2.TabIndex = 12
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.SeaShell
        Me.GroupBox4.Controls.Add(Me.SearchButton)
        Me.GroupBox4.Controls.Add(Me.TextBox7)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(204, 404)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(229, 60)
        Me.GroupBox4.TabIndex = 44
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Search"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 23)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(174, 20)
        Me.TextBox7.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LoadDesignModeButton)
        Me.GroupBox1.Controls.Add(Me.LoadtoShellRadioButton)
        Me.GroupBox1.Controls.Add(Me.LoadtoTubeSideRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 208)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(183, 88)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Design Mode"
        '
        'LoadDesignModeButton
        '
        Me.LoadDesignModeButton.Location = New System.Drawing.Point(138, 59)
        Me.LoadDesignModeButton.Name = "LoadDesignModeButton"
        Me.LoadDesignModeButton.Size = New System.Drawing.Size(39, 23)
        Me.LoadDesignModeButton.TabIndex = 47
        Me.LoadDesignModeButton.Text = "Load"
        Me.LoadDesignModeButton.UseVisualStyleBackColor = True
        '
        'LoadtoShellRadioButton
        '
        Me.LoadtoShellRadioButton.AutoSize = True
        Me.LoadtoShellRadioButton.Location = New System.Drawing.Point(6, 34)
        Me.LoadtoShellRadioButton.Name = "LoadtoShellRadioButton"
        Me.LoadtoShellRadioButton.Size = New System.Drawing.Size(111, 17)
        Me.LoadtoShellRadioButton.TabIndex = 45
        Me.LoadtoShellRadioButton.TabStop = True
        Me.LoadtoShellRadioButton.Text = "Load to Shell Side"
        Me.LoadtoShellRadioButton.UseVisualStyleBackColor = True
        '
        'LoadtoTubeSideRadioButton
        '
        Me.LoadtoTubeSideRadioButton.AutoSize = True
        Me.LoadtoTubeSideRadioButton.Location = New System.Drawing.Point(6, 57)
        Me.LoadtoTubeSideRadioButton.Name = "LoadtoTubeSideRadioButton"
        Me.LoadtoTubeSideRadioButton.Size = New System.Drawing.Size(113, 17)
        Me.LoadtoTubeSideRadioButton.TabIndex = 46
        Me.LoadtoTubeSideRadioButton.TabStop = True
        Me.LoadtoTubeSideRadioButton.Text = "Load to Tube Side"
        Me.LoadtoTubeSideRadioButton.UseVisualStyleBackColor = True
        '
        'InletTempUnitLabel
        '
        Me.InletTempUnitLabel.AutoSize = True
        Me.InletTempUnitLabel.Location = New System.Drawing.Point(187, 67)
        Me.InletTempUnitLabel.Name = "InletTempUnitLabel"
        Me.InletTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.InletTempUnitLabel.TabIndex = 49
        Me.InletTempUnitLabel.Text = "-"
        '
        'SpecificHeatUnitLabel
        '
        Me.SpecificHeatUnitLabel.AutoSize = True
        Me.SpecificHeatUnitLabel.Location = New System.Drawing.Point(187, 97)
        Me.SpecificHeatUnitLabel.Name = "SpecificHeatUnitLabel"
        Me.SpecificHeatUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.SpecificHeatUnitLabel.TabIndex = 50
        Me.SpecificHeatUnitLabel.Text = "-"
        '
        'ViscocityUnitLabel
        '
        Me.ViscocityUnitLabel.AutoSize = True
        Me.ViscocityUnitLabel.Location = New System.Drawing.Point(187, 123)
        Me.ViscocityUnitLabel.Name = "ViscocityUnitLabel"
        Me.ViscocityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ViscocityUnitLabel.TabIndex = 51
        Me.ViscocityUnitLabel.Text = "-"
        '
        'DensityUnitLabel
        '
        Me.DensityUnitLabel.AutoSize = True
        Me.DensityUnitLabel.Location = New System.Drawing.Point(187, 149)
        Me.DensityUnitLabel.Name = "DensityUnitLabel"
        Me.DensityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.DensityUnitLabel.TabIndex = 52
        Me.DensityUnitLabel.Text = "-"
        '
        'FoulingFactorUnitLabel
        '
        Me.FoulingFactorUnitLabel.AutoSize = True
        Me.FoulingFactorUnitLabel.Location = New System.Drawing.Point(187, 175)
        Me.FoulingFactorUnitLabel.Name = "FoulingFactorUnitLabel"
        Me.FoulingFactorUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.FoulingFactorUnitLabel.TabIndex = 53
        Me.FoulingFactorUnitLabel.Text = "-"
        '
        'SpecificEnthalppyUnitLabel
        '
        Me.SpecificEnthalppyUnitLabel.AutoSize = True
        Me.SpecificEnthalppyUnitLabel.Location = New System.Drawing.Point(466, 175)
        Me.SpecificEnthalppyUnitLabel.Name = "SpecificEnthalppyUnitLabel"
        Me.SpecificEnthalppyUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.SpecificEnthalppyUnitLabel.TabIndex = 54
        Me.SpecificEnthalppyUnitLabel.Text = "-"
        '
        'ViscocityWallUnitLabel
        '
        Me.ViscocityWallUnitLabel.AutoSize = True
        Me.ViscocityWallUnitLabel.Location = New System.Drawing.Point(466, 123)
        Me.ViscocityWallUnitLabel.Name = "ViscocityWallUnitLabel"
        Me.ViscocityWallUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ViscocityWallUnitLabel.TabIndex = 55
        Me.ViscocityWallUnitLabel.Text = "-"
        '
        'ThermalConductivityUnitLabel
        '
        Me.ThermalConductivityUnitLabel.AutoSize = True
        Me.ThermalConductivityUnitLabel.Location = New System.Drawing.Point(466, 97)
        Me.ThermalConductivityUnitLabel.Name = "ThermalConductivityUnitLabel"
        Me.ThermalConductivityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ThermalConductivityUnitLabel.TabIndex = 56
        Me.ThermalConductivityUnitLabel.Text = "-"
        '
        'OutletTempUnitLabel
        '
        Me.OutletTempUnitLabel.AutoSize = True
        Me.OutletTempUnitLabel.Location = New System.Drawing.Point(466, 71)
        Me.OutletTempUnitLabel.Name = "OutletTempUnitLabel"
        Me.OutletTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.OutletTempUnitLabel.TabIndex = 57
        Me.OutletTempUnitLabel.Text = "-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(14, 444)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 20)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "Demo Version"
        '
        'User_Fluids
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(541, 483)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label1_10)
        Me.Controls.Add(Me.OutletTempUnitLabel)
        Me.Controls.Add(Me.ThermalConductivityUnitLabel)
        Me.Controls.Add(Me.ViscocityWallUnitLabel)
        Me.Controls.Add(Me.SpecificEnthalppyUnitLabel)
        Me.Controls.Add(Me.FoulingFactorUnitLabel)
        Me.Controls.Add(Me.DensityUnitLabel)
        Me.Controls.Add(Me.ViscocityUnitLabel)
        Me.Controls.Add(Me.SpecificHeatUnitLabel)
        Me.Controls.Add(Me.InletTempUnitLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.OptionUSRadiobutton)
        Me.Controls.Add(Me.OptionSIRadiobutton)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.PhysicalStateComboBox)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.SpecificEnthalpytxtFields)
        Me.Controls.Add(Me.Label1_14)
        Me.Controls.Add(Me.PrandtlNotxtFields)
        Me.Controls.Add(Me.Label1_13)
        Me.Controls.Add(Me.ViscocityWalltxtFields)
        Me.Controls.Add(Me.Label1_12)
        Me.Controls.Add(Me.ThermalConductivitytxtFields)
        Me.Controls.Add(Me.Label1_11)
        Me.Controls.Add(Me.OutletTemptxtFields)
        Me.Controls.Add(Me.NametxtFields)
        Me.Controls.Add(Me.Label1_9)
        Me.Controls.Add(Me.Label1_8)
        Me.Controls.Add(Me.FoulingFactortxtFields)
        Me.Controls.Add(Me.Label1_6)
        Me.Controls.Add(Me.DensitytxtFields)
        Me.Controls.Add(Me.Label1_5)
        Me.Controls.Add(Me.ViscocitytxtFields)
        Me.Controls.Add(Me.Label1_4)
        Me.Controls.Add(Me.SpecificHeattxtFields)
        Me.Controls.Add(Me.Label1_3)
        Me.Controls.Add(Me.Label1_2)
        Me.Controls.Add(Me.InletTemptxtFields)
        Me.Controls.Add(Me.Label1_1)
        Me.Controls.Add(Me.IDtxtFields)
        Me.Controls.Add(Me.lblLabels)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "User_Fluids"
        Me.Text = "User Fluids Database"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLabels As Label
    Friend WithEvents IDtxtFields As TextBox
    Friend WithEvents Label1_1 As Label
    Friend WithEvents InletTemptxtFields As TextBox
    Friend WithEvents Label1_2 As Label
    Friend WithEvents Label1_3 As Label
    Friend WithEvents SpecificHeattxtFields As TextBox
    Friend WithEvents Label1_4 As Label
    Friend WithEvents ViscocitytxtFields As TextBox
    Friend WithEvents Label1_5 As Label
    Friend WithEvents DensitytxtFields As TextBox
    Friend WithEvents Label1_6 As Label
    Friend WithEvents FoulingFactortxtFields As TextBox
    Friend WithEvents Label1_8 As Label
    Friend WithEvents Label1_9 As Label
    Friend WithEvents NametxtFields As TextBox
    Friend WithEvents Label1_10 As Label
    Friend WithEvents OutletTemptxtFields As TextBox
    Friend WithEvents Label1_11 As Label
    Friend WithEvents ThermalConductivitytxtFields As TextBox
    Friend WithEvents Label1_12 As Label
    Friend WithEvents ViscocityWalltxtFields As TextBox
    Friend WithEvents Label1_13 As Label
    Friend WithEvents PrandtlNotxtFields As TextBox
    Friend WithEvents Label1_14 As Label
    Friend WithEvents SpecificEnthalpytxtFields As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PhysicalStateComboBox As ComboBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents OptionUSRadiobutton As RadioButton
    Friend WithEvents OptionSIRadiobutton As RadioButton
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents cmdDelete As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents AddButton As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents LoadRatingModeButton As Button
    Friend WithEvents LoadtoColdSideButton As RadioButton
    Friend WithEvents LoadtoHotSideRadioButton As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LoadDesignModeButton As Button
    Friend WithEvents LoadtoShellRadioButton As RadioButton
    Friend WithEvents LoadtoTubeSideRadioButton As RadioButton
    Friend WithEvents InletTempUnitLabel As Label
    Friend WithEvents SpecificHeatUnitLabel As Label
    Friend WithEvents ViscocityUnitLabel As Label
    Friend WithEvents DensityUnitLabel As Label
    Friend WithEvents FoulingFactorUnitLabel As Label
    Friend WithEvents SpecificEnthalppyUnitLabel As Label
    Friend WithEvents ViscocityWallUnitLabel As Label
    Friend WithEvents ThermalConductivityUnitLabel As Label
    Friend WithEvents OutletTempUnitLabel As Label
    Friend WithEvents SearchButton As Button
    Friend WithEvents Label18 As Label
End Class
