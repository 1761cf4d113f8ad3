<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class unit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(unit))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PressureUnitCombo = New System.Windows.Forms.TextBox()
        Me.OHeatTransCoeefUnitText = New System.Windows.Forms.TextBox()
        Me.FoulingFactorUnitText = New System.Windows.Forms.TextBox()
        Me.DutyUnitText = New System.Windows.Forms.TextBox()
        Me.AreaUnitText = New System.Windows.Forms.TextBox()
        Me.BaffleSpacingUnitText = New System.Windows.Forms.TextBox()
        Me.ShellDiamUnitText = New System.Windows.Forms.TextBox()
        Me.TubeThickUnitText = New System.Windows.Forms.TextBox()
        Me.InsideDiamUnitText = New System.Windows.Forms.TextBox()
        Me.TubeLengthUnitText = New System.Windows.Forms.TextBox()
        Me.PitchUnitText = New System.Windows.Forms.TextBox()
        Me.OutsideDiameterUnitText = New System.Windows.Forms.TextBox()
        Me.HeatTransfCoeffUnitText = New System.Windows.Forms.TextBox()
        Me.ViscocityUnitText = New System.Windows.Forms.TextBox()
        Me.DensityUnitText = New System.Windows.Forms.TextBox()
        Me.SpecificEnthUnitText = New System.Windows.Forms.TextBox()
        Me.SpecificHeatCapUnitText = New System.Windows.Forms.TextBox()
        Me.ThermalCondUnitText = New System.Windows.Forms.TextBox()
        Me.VelocityUnitText = New System.Windows.Forms.TextBox()
        Me.VolumetricFlowRateUnitText = New System.Windows.Forms.TextBox()
        Me.MassFlowRateUnitText = New System.Windows.Forms.TextBox()
        Me.TempUnitCombo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.USRadiobutton = New System.Windows.Forms.RadioButton()
        Me.SIRadiobutton = New System.Windows.Forms.RadioButton()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PressureUnitCombo)
        Me.GroupBox1.Controls.Add(Me.OHeatTransCoeefUnitText)
        Me.GroupBox1.Controls.Add(Me.FoulingFactorUnitText)
        Me.GroupBox1.Controls.Add(Me.DutyUnitText)
        Me.GroupBox1.Controls.Add(Me.AreaUnitText)
        Me.GroupBox1.Controls.Add(Me.BaffleSpacingUnitText)
        Me.GroupBox1.Controls.Add(Me.ShellDiamUnitText)
        Me.GroupBox1.Controls.Add(Me.TubeThickUnitText)
        Me.GroupBox1.Controls.Add(Me.InsideDiamUnitText)
        Me.GroupBox1.Controls.Add(Me.TubeLengthUnitText)
        Me.GroupBox1.Controls.Add(Me.PitchUnitText)
        Me.GroupBox1.Controls.Add(Me.OutsideDiameterUnitText)
        Me.GroupBox1.Controls.Add(Me.HeatTransfCoeffUnitText)
        Me.GroupBox1.Controls.Add(Me.ViscocityUnitText)
        Me.GroupBox1.Controls.Add(Me.DensityUnitText)
        Me.GroupBox1.Controls.Add(Me.SpecificEnthUnitText)
        Me.GroupBox1.Controls.Add(Me.SpecificHeatCapUnitText)
        Me.GroupBox1.Controls.Add(Me.ThermalCondUnitText)
        Me.GroupBox1.Controls.Add(Me.VelocityUnitText)
        Me.GroupBox1.Controls.Add(Me.VolumetricFlowRateUnitText)
        Me.GroupBox1.Controls.Add(Me.MassFlowRateUnitText)
        Me.GroupBox1.Controls.Add(Me.TempUnitCombo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label96)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label100)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label97)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label98)
        Me.GroupBox1.Controls.Add(Me.Label101)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.USRadiobutton)
        Me.GroupBox1.Controls.Add(Me.SIRadiobutton)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(487, 370)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Set Unit of Measurements"
        '
        'PressureUnitCombo
        '
        Me.PressureUnitCombo.Location = New System.Drawing.Point(137, 92)
        Me.PressureUnitCombo.Name = "PressureUnitCombo"
        Me.PressureUnitCombo.ReadOnly = True
        Me.PressureUnitCombo.Size = New System.Drawing.Size(77, 20)
        Me.PressureUnitCombo.TabIndex = 46
        Me.PressureUnitCombo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OHeatTransCoeefUnitText
        '
        Me.OHeatTransCoeefUnitText.Location = New System.Drawing.Point(394, 324)
        Me.OHeatTransCoeefUnitText.Name = "OHeatTransCoeefUnitText"
        Me.OHeatTransCoeefUnitText.ReadOnly = True
        Me.OHeatTransCoeefUnitText.Size = New System.Drawing.Size(77, 20)
        Me.OHeatTransCoeefUnitText.TabIndex = 45
        Me.OHeatTransCoeefUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FoulingFactorUnitText
        '
        Me.FoulingFactorUnitText.Location = New System.Drawing.Point(394, 298)
        Me.FoulingFactorUnitText.Name = "FoulingFactorUnitText"
        Me.FoulingFactorUnitText.ReadOnly = True
        Me.FoulingFactorUnitText.Size = New System.Drawing.Size(77, 20)
        Me.FoulingFactorUnitText.TabIndex = 44
        Me.FoulingFactorUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DutyUnitText
        '
        Me.DutyUnitText.Location = New System.Drawing.Point(394, 272)
        Me.DutyUnitText.Name = "DutyUnitText"
        Me.DutyUnitText.ReadOnly = True
        Me.DutyUnitText.Size = New System.Drawing.Size(77, 20)
        Me.DutyUnitText.TabIndex = 43
        Me.DutyUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AreaUnitText
        '
        Me.AreaUnitText.Location = New System.Drawing.Point(394, 246)
        Me.AreaUnitText.Name = "AreaUnitText"
        Me.AreaUnitText.ReadOnly = True
        Me.AreaUnitText.Size = New System.Drawing.Size(77, 20)
        Me.AreaUnitText.TabIndex = 42
        Me.AreaUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BaffleSpacingUnitText
        '
        Me.BaffleSpacingUnitText.Location = New System.Drawing.Point(394, 220)
        Me.BaffleSpacingUnitText.Name = "BaffleSpacingUnitText"
        Me.BaffleSpacingUnitText.ReadOnly = True
        Me.BaffleSpacingUnitText.Size = New System.Drawing.Size(77, 20)
        Me.BaffleSpacingUnitText.TabIndex = 41
        Me.BaffleSpacingUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShellDiamUnitText
        '
        Me.ShellDiamUnitText.Location = New System.Drawing.Point(394, 194)
        Me.ShellDiamUnitText.Name = "ShellDiamUnitText"
        Me.ShellDiamUnitText.ReadOnly = True
        Me.ShellDiamUnitText.Size = New System.Drawing.Size(77, 20)
        Me.ShellDiamUnitText.TabIndex = 40
        Me.ShellDiamUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeThickUnitText
        '
        Me.TubeThickUnitText.Location = New System.Drawing.Point(394, 168)
        Me.TubeThickUnitText.Name = "TubeThickUnitText"
        Me.TubeThickUnitText.ReadOnly = True
        Me.TubeThickUnitText.Size = New System.Drawing.Size(77, 20)
        Me.TubeThickUnitText.TabIndex = 39
        Me.TubeThickUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InsideDiamUnitText
        '
        Me.InsideDiamUnitText.Location = New System.Drawing.Point(394, 142)
        Me.InsideDiamUnitText.Name = "InsideDiamUnitText"
        Me.InsideDiamUnitText.ReadOnly = True
        Me.InsideDiamUnitText.Size = New System.Drawing.Size(77, 20)
        Me.InsideDiamUnitText.TabIndex = 38
        Me.InsideDiamUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeLengthUnitText
        '
        Me.TubeLengthUnitText.Location = New System.Drawing.Point(394, 116)
        Me.TubeLengthUnitText.Name = "TubeLengthUnitText"
        Me.TubeLengthUnitText.ReadOnly = True
        Me.TubeLengthUnitText.Size = New System.Drawing.Size(77, 20)
        Me.TubeLengthUnitText.TabIndex = 37
        Me.TubeLengthUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PitchUnitText
        '
        Me.PitchUnitText.Location = New System.Drawing.Point(394, 85)
        Me.PitchUnitText.Name = "PitchUnitText"
        Me.PitchUnitText.ReadOnly = True
        Me.PitchUnitText.Size = New System.Drawing.Size(77, 20)
        Me.PitchUnitText.TabIndex = 36
        Me.PitchUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OutsideDiameterUnitText
        '
        Me.OutsideDiameterUnitText.Location = New System.Drawing.Point(394, 59)
        Me.OutsideDiameterUnitText.Name = "OutsideDiameterUnitText"
        Me.OutsideDiameterUnitText.ReadOnly = True
        Me.OutsideDiameterUnitText.Size = New System.Drawing.Size(77, 20)
        Me.OutsideDiameterUnitText.TabIndex = 35
        Me.OutsideDiameterUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HeatTransfCoeffUnitText
        '
        Me.HeatTransfCoeffUnitText.Location = New System.Drawing.Point(137, 324)
        Me.HeatTransfCoeffUnitText.Name = "HeatTransfCoeffUnitText"
        Me.HeatTransfCoeffUnitText.ReadOnly = True
        Me.HeatTransfCoeffUnitText.Size = New System.Drawing.Size(77, 20)
        Me.HeatTransfCoeffUnitText.TabIndex = 34
        Me.HeatTransfCoeffUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ViscocityUnitText
        '
        Me.ViscocityUnitText.Location = New System.Drawing.Point(137, 298)
        Me.ViscocityUnitText.Name = "ViscocityUnitText"
        Me.ViscocityUnitText.ReadOnly = True
        Me.ViscocityUnitText.Size = New System.Drawing.Size(77, 20)
        Me.ViscocityUnitText.TabIndex = 33
        Me.ViscocityUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DensityUnitText
        '
        Me.DensityUnitText.Location = New System.Drawing.Point(137, 272)
        Me.DensityUnitText.Name = "DensityUnitText"
        Me.DensityUnitText.ReadOnly = True
        Me.DensityUnitText.Size = New System.Drawing.Size(77, 20)
        Me.DensityUnitText.TabIndex = 32
        Me.DensityUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SpecificEnthUnitText
        '
        Me.SpecificEnthUnitText.Location = New System.Drawing.Point(137, 246)
        Me.SpecificEnthUnitText.Name = "SpecificEnthUnitText"
        Me.SpecificEnthUnitText.ReadOnly = True
        Me.SpecificEnthUnitText.Size = New System.Drawing.Size(77, 20)
        Me.SpecificEnthUnitText.TabIndex = 31
        Me.SpecificEnthUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SpecificHeatCapUnitText
        '
        Me.SpecificHeatCapUnitText.Location = New System.Drawing.Point(137, 220)
        Me.SpecificHeatCapUnitText.Name = "SpecificHeatCapUnitText"
        Me.SpecificHeatCapUnitText.ReadOnly = True
        Me.SpecificHeatCapUnitText.Size = New System.Drawing.Size(77, 20)
        Me.SpecificHeatCapUnitText.TabIndex = 30
        Me.SpecificHeatCapUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThermalCondUnitText
        '
        Me.ThermalCondUnitText.Location = New System.Drawing.Point(137, 194)
        Me.ThermalCondUnitText.Name = "ThermalCondUnitText"
        Me.ThermalCondUnitText.ReadOnly = True
        Me.ThermalCondUnitText.Size = New System.Drawing.Size(77, 20)
        Me.ThermalCondUnitText.TabIndex = 29
        Me.ThermalCondUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VelocityUnitText
        '
        Me.VelocityUnitText.Location = New System.Drawing.Point(137, 168)
        Me.VelocityUnitText.Name = "VelocityUnitText"
        Me.VelocityUnitText.ReadOnly = True
        Me.VelocityUnitText.Size = New System.Drawing.Size(77, 20)
        Me.VelocityUnitText.TabIndex = 28
        Me.VelocityUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VolumetricFlowRateUnitText
        '
        Me.VolumetricFlowRateUnitText.Location = New System.Drawing.Point(137, 142)
        Me.VolumetricFlowRateUnitText.Name = "VolumetricFlowRateUnitText"
        Me.VolumetricFlowRateUnitText.ReadOnly = True
        Me.VolumetricFlowRateUnitText.Size = New System.Drawing.Size(77, 20)
        Me.VolumetricFlowRateUnitText.TabIndex = 27
        Me.VolumetricFlowRateUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MassFlowRateUnitText
        '
        Me.MassFlowRateUnitText.Location = New System.Drawing.Point(137, 116)
        Me.MassFlowRateUnitText.Name = "MassFlowRateUnitText"
        Me.MassFlowRateUnitText.ReadOnly = True
        Me.MassFlowRateUnitText.Size = New System.Drawing.Size(77, 20)
        Me.MassFlowRateUnitText.TabIndex = 26
        Me.MassFlowRateUnitText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TempUnitCombo
        '
        Me.TempUnitCombo.FormattingEnabled = True
        Me.TempUnitCombo.Location = New System.Drawing.Point(137, 62)
        Me.TempUnitCombo.Name = "TempUnitCombo"
        Me.TempUnitCombo.Size = New System.Drawing.Size(77, 21)
        Me.TempUnitCombo.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(227, 327)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(161, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Overall Heat Transfer Coefficient"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(227, 301)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 13)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Fouling Factor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(226, 276)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Duty"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(226, 249)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Area"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(226, 223)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Baffle Spacing"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(223, 62)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(116, 13)
        Me.Label96.TabIndex = 18
        Me.Label96.Text = "Outside Diameter (OD) "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 301)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 13)
        Me.Label28.TabIndex = 17
        Me.Label28.Text = "Viscosity"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 276)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(42, 13)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Density"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(3, 249)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(89, 13)
        Me.Label69.TabIndex = 15
        Me.Label69.Text = "Specific Enthalpy"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 223)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(115, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "Specific Heat Capacity"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(3, 197)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(106, 13)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Thermal Conductivity"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Pressure"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(226, 92)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(50, 13)
        Me.Label100.TabIndex = 11
        Me.Label100.Text = "Pitch (Pt)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(226, 197)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Shell Diameter"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 145)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Volumetric Flow"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Velocity"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(226, 145)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(102, 13)
        Me.Label97.TabIndex = 7
        Me.Label97.Text = "Inside Diameter (Di) "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 327)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Heat Transfer Coefficient"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(226, 119)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(83, 13)
        Me.Label98.TabIndex = 5
        Me.Label98.Text = "Tube Length (L)"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(226, 171)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(84, 13)
        Me.Label101.TabIndex = 4
        Me.Label101.Text = "Tube Thickness"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 119)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Mass Flow rate"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Temperature"
        '
        'USRadiobutton
        '
        Me.USRadiobutton.AutoSize = True
        Me.USRadiobutton.Location = New System.Drawing.Point(230, 19)
        Me.USRadiobutton.Name = "USRadiobutton"
        Me.USRadiobutton.Size = New System.Drawing.Size(116, 17)
        Me.USRadiobutton.TabIndex = 1
        Me.USRadiobutton.TabStop = True
        Me.USRadiobutton.Text = "English (U.S.) Units"
        Me.USRadiobutton.UseVisualStyleBackColor = True
        '
        'SIRadiobutton
        '
        Me.SIRadiobutton.AutoSize = True
        Me.SIRadiobutton.Location = New System.Drawing.Point(141, 19)
        Me.SIRadiobutton.Name = "SIRadiobutton"
        Me.SIRadiobutton.Size = New System.Drawing.Size(62, 17)
        Me.SIRadiobutton.TabIndex = 0
        Me.SIRadiobutton.TabStop = True
        Me.SIRadiobutton.Text = "SI Units"
        Me.SIRadiobutton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(220, 383)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(103, 37)
        Me.CloseButton.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.CloseButton, "Close")
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(379, 400)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 20)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "Demo Version"
        '
        'unit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(518, 425)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "unit"
        Me.Text = "Units of Measurements"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents USRadiobutton As System.Windows.Forms.RadioButton
    Friend WithEvents SIRadiobutton As System.Windows.Forms.RadioButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents TempUnitCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HeatTransfCoeffUnitText As System.Windows.Forms.TextBox
    Friend WithEvents ViscocityUnitText As System.Windows.Forms.TextBox
    Friend WithEvents DensityUnitText As System.Windows.Forms.TextBox
    Friend WithEvents SpecificEnthUnitText As System.Windows.Forms.TextBox
    Friend WithEvents SpecificHeatCapUnitText As System.Windows.Forms.TextBox
    Friend WithEvents ThermalCondUnitText As System.Windows.Forms.TextBox
    Friend WithEvents VelocityUnitText As System.Windows.Forms.TextBox
    Friend WithEvents VolumetricFlowRateUnitText As System.Windows.Forms.TextBox
    Friend WithEvents MassFlowRateUnitText As System.Windows.Forms.TextBox
    Friend WithEvents OutsideDiameterUnitText As System.Windows.Forms.TextBox
    Friend WithEvents OHeatTransCoeefUnitText As System.Windows.Forms.TextBox
    Friend WithEvents FoulingFactorUnitText As System.Windows.Forms.TextBox
    Friend WithEvents DutyUnitText As System.Windows.Forms.TextBox
    Friend WithEvents AreaUnitText As System.Windows.Forms.TextBox
    Friend WithEvents BaffleSpacingUnitText As System.Windows.Forms.TextBox
    Friend WithEvents ShellDiamUnitText As System.Windows.Forms.TextBox
    Friend WithEvents TubeThickUnitText As System.Windows.Forms.TextBox
    Friend WithEvents InsideDiamUnitText As System.Windows.Forms.TextBox
    Friend WithEvents TubeLengthUnitText As System.Windows.Forms.TextBox
    Friend WithEvents PitchUnitText As System.Windows.Forms.TextBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PressureUnitCombo As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
