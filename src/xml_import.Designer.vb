<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xml_import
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xml_import))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PropFilelbl = New System.Windows.Forms.Label()
        Me.BrowseTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CompLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OptionUS = New System.Windows.Forms.RadioButton()
        Me.OptionSI = New System.Windows.Forms.RadioButton()
        Me.HeatCapacitylbl = New System.Windows.Forms.Label()
        Me.HeatofVaporizationlbl = New System.Windows.Forms.Label()
        Me.VapourPressurelbl = New System.Windows.Forms.Label()
        Me.Liqlbl = New System.Windows.Forms.Label()
        Me.Gaslbl = New System.Windows.Forms.Label()
        Me.LiquidDensitylbl = New System.Windows.Forms.Label()
        Me.LiquidViscositylbl = New System.Windows.Forms.Label()
        Me.LiquidThermalConductivitylbl = New System.Windows.Forms.Label()
        Me.vapk = New System.Windows.Forms.Label()
        Me.Cp = New System.Windows.Forms.ListBox()
        Me.Hv = New System.Windows.Forms.ListBox()
        Me.VP = New System.Windows.Forms.ListBox()
        Me.ViscL = New System.Windows.Forms.ListBox()
        Me.GCp = New System.Windows.Forms.ListBox()
        Me.DenL = New System.Windows.Forms.ListBox()
        Me.ViscV = New System.Windows.Forms.ListBox()
        Me.K = New System.Windows.Forms.ListBox()
        Me.Kv = New System.Windows.Forms.ListBox()
        Me.AcentricFactorlbl = New System.Windows.Forms.Label()
        Me.CompresibilityFactorlbl = New System.Windows.Forms.Label()
        Me.MeltingPointlbl = New System.Windows.Forms.Label()
        Me.Ac = New System.Windows.Forms.ListBox()
        Me.Kc = New System.Windows.Forms.ListBox()
        Me.Mp = New System.Windows.Forms.ListBox()
        Me.Bp = New System.Windows.Forms.ListBox()
        Me.Pc = New System.Windows.Forms.ListBox()
        Me.Tc = New System.Windows.Forms.ListBox()
        Me.Vc = New System.Windows.Forms.ListBox()
        Me.ST = New System.Windows.Forms.ListBox()
        Me.MolWt = New System.Windows.Forms.ListBox()
        Me.BoilingPointlbl = New System.Windows.Forms.Label()
        Me.CriticalPressurelbl = New System.Windows.Forms.Label()
        Me.CriticalTemperaturelbl = New System.Windows.Forms.Label()
        Me.CriticalVolumelbl = New System.Windows.Forms.Label()
        Me.SurfaceTensionlbl = New System.Windows.Forms.Label()
        Me.Mwtlbl = New System.Windows.Forms.Label()
        Me.OptionShell = New System.Windows.Forms.RadioButton()
        Me.OptionTube = New System.Windows.Forms.RadioButton()
        Me.Listb = New System.Windows.Forms.ListBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.KvUnitLabel = New System.Windows.Forms.Label()
        Me.KUnitLabel = New System.Windows.Forms.Label()
        Me.ViscVUnitLabel = New System.Windows.Forms.Label()
        Me.DenLUnitLabel = New System.Windows.Forms.Label()
        Me.GCpUnitLabel = New System.Windows.Forms.Label()
        Me.ViscLUnitLabel = New System.Windows.Forms.Label()
        Me.VPUnitLabel = New System.Windows.Forms.Label()
        Me.HvUnitLabel = New System.Windows.Forms.Label()
        Me.cpunitLabel = New System.Windows.Forms.Label()
        Me.STUnitLabel = New System.Windows.Forms.Label()
        Me.VcUnitLabel = New System.Windows.Forms.Label()
        Me.TcUnitLabel = New System.Windows.Forms.Label()
        Me.PcUnitLabel = New System.Windows.Forms.Label()
        Me.BpUnitLabel = New System.Windows.Forms.Label()
        Me.MpUnitLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LCombo = New System.Windows.Forms.ComboBox()
        Me.RatingModeRadioButton = New System.Windows.Forms.RadioButton()
        Me.DesignModeRadioButton = New System.Windows.Forms.RadioButton()
        Me.MolWtUnitLabel = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(414, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Use this feature to import WeBBusterZ XML Physical property file to Shell or Tube" & _
    " Side"
        '
        'PropFilelbl
        '
        Me.PropFilelbl.AutoSize = True
        Me.PropFilelbl.Location = New System.Drawing.Point(12, 53)
        Me.PropFilelbl.Name = "PropFilelbl"
        Me.PropFilelbl.Size = New System.Drawing.Size(109, 13)
        Me.PropFilelbl.TabIndex = 1
        Me.PropFilelbl.Text = "Property File Location"
        '
        'BrowseTxt
        '
        Me.BrowseTxt.Location = New System.Drawing.Point(127, 41)
        Me.BrowseTxt.Multiline = True
        Me.BrowseTxt.Name = "BrowseTxt"
        Me.BrowseTxt.Size = New System.Drawing.Size(367, 36)
        Me.BrowseTxt.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(500, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 35)
        Me.Button1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button1, "Browse")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CloseBtn
        '
        Me.CloseBtn.Image = CType(resources.GetObject("CloseBtn.Image"), System.Drawing.Image)
        Me.CloseBtn.Location = New System.Drawing.Point(594, 9)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(50, 50)
        Me.CloseBtn.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.CloseBtn, "Close")
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(538, 9)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 50)
        Me.Button2.TabIndex = 51
        Me.Button2.Text = "Load"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button2, "Load Selected")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CompLabel
        '
        Me.CompLabel.AutoSize = True
        Me.CompLabel.Location = New System.Drawing.Point(12, 121)
        Me.CompLabel.Name = "CompLabel"
        Me.CompLabel.Size = New System.Drawing.Size(66, 13)
        Me.CompLabel.TabIndex = 6
        Me.CompLabel.Text = "Components"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.OptionUS)
        Me.GroupBox1.Controls.Add(Me.OptionSI)
        Me.GroupBox1.Location = New System.Drawing.Point(127, 82)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(367, 35)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'OptionUS
        '
        Me.OptionUS.AutoSize = True
        Me.OptionUS.Location = New System.Drawing.Point(99, 12)
        Me.OptionUS.Name = "OptionUS"
        Me.OptionUS.Size = New System.Drawing.Size(67, 17)
        Me.OptionUS.TabIndex = 1
        Me.OptionUS.TabStop = True
        Me.OptionUS.Text = "US Units"
        Me.OptionUS.UseVisualStyleBackColor = True
        '
        'OptionSI
        '
        Me.OptionSI.AutoSize = True
        Me.OptionSI.Location = New System.Drawing.Point(6, 12)
        Me.OptionSI.Name = "OptionSI"
        Me.OptionSI.Size = New System.Drawing.Size(62, 17)
        Me.OptionSI.TabIndex = 0
        Me.OptionSI.TabStop = True
        Me.OptionSI.Text = "SI Units"
        Me.OptionSI.UseVisualStyleBackColor = True
        '
        'HeatCapacitylbl
        '
        Me.HeatCapacitylbl.AutoSize = True
        Me.HeatCapacitylbl.Location = New System.Drawing.Point(9, 209)
        Me.HeatCapacitylbl.Name = "HeatCapacitylbl"
        Me.HeatCapacitylbl.Size = New System.Drawing.Size(77, 13)
        Me.HeatCapacitylbl.TabIndex = 9
        Me.HeatCapacitylbl.Text = " Heat Capacity"
        '
        'HeatofVaporizationlbl
        '
        Me.HeatofVaporizationlbl.AutoSize = True
        Me.HeatofVaporizationlbl.Location = New System.Drawing.Point(12, 232)
        Me.HeatofVaporizationlbl.Name = "HeatofVaporizationlbl"
        Me.HeatofVaporizationlbl.Size = New System.Drawing.Size(103, 13)
        Me.HeatofVaporizationlbl.TabIndex = 10
        Me.HeatofVaporizationlbl.Text = "Heat of Vaporization"
        '
        'VapourPressurelbl
        '
        Me.VapourPressurelbl.AutoSize = True
        Me.VapourPressurelbl.Location = New System.Drawing.Point(12, 255)
        Me.VapourPressurelbl.Name = "VapourPressurelbl"
        Me.VapourPressurelbl.Size = New System.Drawing.Size(85, 13)
        Me.VapourPressurelbl.TabIndex = 11
        Me.VapourPressurelbl.Text = "Vapour Pressure"
        '
        'Liqlbl
        '
        Me.Liqlbl.AutoSize = True
        Me.Liqlbl.Location = New System.Drawing.Point(12, 278)
        Me.Liqlbl.Name = "Liqlbl"
        Me.Liqlbl.Size = New System.Drawing.Size(79, 13)
        Me.Liqlbl.TabIndex = 12
        Me.Liqlbl.Text = "Liquid Viscosity"
        '
        'Gaslbl
        '
        Me.Gaslbl.AutoSize = True
        Me.Gaslbl.Location = New System.Drawing.Point(12, 301)
        Me.Gaslbl.Name = "Gaslbl"
        Me.Gaslbl.Size = New System.Drawing.Size(122, 13)
        Me.Gaslbl.TabIndex = 13
        Me.Gaslbl.Text = "Ideal Gas Heat Capacity"
        '
        'LiquidDensitylbl
        '
        Me.LiquidDensitylbl.AutoSize = True
        Me.LiquidDensitylbl.Location = New System.Drawing.Point(12, 324)
        Me.LiquidDensitylbl.Name = "LiquidDensitylbl"
        Me.LiquidDensitylbl.Size = New System.Drawing.Size(73, 13)
        Me.LiquidDensitylbl.TabIndex = 14
        Me.LiquidDensitylbl.Text = "Liquid Density"
        '
        'LiquidViscositylbl
        '
        Me.LiquidViscositylbl.AutoSize = True
        Me.LiquidViscositylbl.Location = New System.Drawing.Point(12, 347)
        Me.LiquidViscositylbl.Name = "LiquidViscositylbl"
        Me.LiquidViscositylbl.Size = New System.Drawing.Size(85, 13)
        Me.LiquidViscositylbl.TabIndex = 15
        Me.LiquidViscositylbl.Text = "Vapour Viscosity"
        '
        'LiquidThermalConductivitylbl
        '
        Me.LiquidThermalConductivitylbl.AutoSize = True
        Me.LiquidThermalConductivitylbl.Location = New System.Drawing.Point(12, 370)
        Me.LiquidThermalConductivitylbl.Name = "LiquidThermalConductivitylbl"
        Me.LiquidThermalConductivitylbl.Size = New System.Drawing.Size(137, 13)
        Me.LiquidThermalConductivitylbl.TabIndex = 16
        Me.LiquidThermalConductivitylbl.Text = "Liquid Thermal Conductivity"
        '
        'vapk
        '
        Me.vapk.AutoSize = True
        Me.vapk.Location = New System.Drawing.Point(12, 393)
        Me.vapk.Name = "vapk"
        Me.vapk.Size = New System.Drawing.Size(143, 13)
        Me.vapk.TabIndex = 17
        Me.vapk.Text = "Vapour Thermal Conductivity"
        '
        'Cp
        '
        Me.Cp.FormattingEnabled = True
        Me.Cp.Location = New System.Drawing.Point(173, 205)
        Me.Cp.Name = "Cp"
        Me.Cp.Size = New System.Drawing.Size(92, 17)
        Me.Cp.TabIndex = 18
        '
        'Hv
        '
        Me.Hv.FormattingEnabled = True
        Me.Hv.Location = New System.Drawing.Point(173, 228)
        Me.Hv.Name = "Hv"
        Me.Hv.Size = New System.Drawing.Size(92, 17)
        Me.Hv.TabIndex = 19
        '
        'VP
        '
        Me.VP.FormattingEnabled = True
        Me.VP.Location = New System.Drawing.Point(173, 251)
        Me.VP.Name = "VP"
        Me.VP.Size = New System.Drawing.Size(92, 17)
        Me.VP.TabIndex = 20
        '
        'ViscL
        '
        Me.ViscL.FormattingEnabled = True
        Me.ViscL.Location = New System.Drawing.Point(173, 274)
        Me.ViscL.Name = "ViscL"
        Me.ViscL.Size = New System.Drawing.Size(92, 17)
        Me.ViscL.TabIndex = 21
        '
        'GCp
        '
        Me.GCp.FormattingEnabled = True
        Me.GCp.Location = New System.Drawing.Point(173, 297)
        Me.GCp.Name = "GCp"
        Me.GCp.Size = New System.Drawing.Size(92, 17)
        Me.GCp.TabIndex = 22
        '
        'DenL
        '
        Me.DenL.FormattingEnabled = True
        Me.DenL.Location = New System.Drawing.Point(173, 320)
        Me.DenL.Name = "DenL"
        Me.DenL.Size = New System.Drawing.Size(92, 17)
        Me.DenL.TabIndex = 23
        '
        'ViscV
        '
        Me.ViscV.FormattingEnabled = True
        Me.ViscV.Location = New System.Drawing.Point(173, 343)
        Me.ViscV.Name = "ViscV"
        Me.ViscV.Size = New System.Drawing.Size(92, 17)
        Me.ViscV.TabIndex = 24
        '
        'K
        '
        Me.K.FormattingEnabled = True
        Me.K.Location = New System.Drawing.Point(173, 366)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(92, 17)
        Me.K.TabIndex = 25
        '
        'Kv
        '
        Me.Kv.FormattingEnabled = True
        Me.Kv.Location = New System.Drawing.Point(173, 389)
        Me.Kv.Name = "Kv"
        Me.Kv.Size = New System.Drawing.Size(92, 17)
        Me.Kv.TabIndex = 26
        '
        'AcentricFactorlbl
        '
        Me.AcentricFactorlbl.AutoSize = True
        Me.AcentricFactorlbl.Location = New System.Drawing.Point(385, 209)
        Me.AcentricFactorlbl.Name = "AcentricFactorlbl"
        Me.AcentricFactorlbl.Size = New System.Drawing.Size(79, 13)
        Me.AcentricFactorlbl.TabIndex = 27
        Me.AcentricFactorlbl.Text = "Acentric Factor"
        '
        'CompresibilityFactorlbl
        '
        Me.CompresibilityFactorlbl.AutoSize = True
        Me.CompresibilityFactorlbl.Location = New System.Drawing.Point(385, 232)
        Me.CompresibilityFactorlbl.Name = "CompresibilityFactorlbl"
        Me.CompresibilityFactorlbl.Size = New System.Drawing.Size(103, 13)
        Me.CompresibilityFactorlbl.TabIndex = 28
        Me.CompresibilityFactorlbl.Text = "Compresibility Factor"
        '
        'MeltingPointlbl
        '
        Me.MeltingPointlbl.AutoSize = True
        Me.MeltingPointlbl.Location = New System.Drawing.Point(385, 255)
        Me.MeltingPointlbl.Name = "MeltingPointlbl"
        Me.MeltingPointlbl.Size = New System.Drawing.Size(68, 13)
        Me.MeltingPointlbl.TabIndex = 29
        Me.MeltingPointlbl.Text = "Melting Point"
        '
        'Ac
        '
        Me.Ac.FormattingEnabled = True
        Me.Ac.Location = New System.Drawing.Point(499, 209)
        Me.Ac.Name = "Ac"
        Me.Ac.Size = New System.Drawing.Size(92, 17)
        Me.Ac.TabIndex = 30
        '
        'Kc
        '
        Me.Kc.FormattingEnabled = True
        Me.Kc.Location = New System.Drawing.Point(499, 232)
        Me.Kc.Name = "Kc"
        Me.Kc.Size = New System.Drawing.Size(92, 17)
        Me.Kc.TabIndex = 31
        '
        'Mp
        '
        Me.Mp.FormattingEnabled = True
        Me.Mp.Location = New System.Drawing.Point(499, 255)
        Me.Mp.Name = "Mp"
        Me.Mp.Size = New System.Drawing.Size(92, 17)
        Me.Mp.TabIndex = 32
        '
        'Bp
        '
        Me.Bp.FormattingEnabled = True
        Me.Bp.Location = New System.Drawing.Point(499, 278)
        Me.Bp.Name = "Bp"
        Me.Bp.Size = New System.Drawing.Size(92, 17)
        Me.Bp.TabIndex = 33
        '
        'Pc
        '
        Me.Pc.FormattingEnabled = True
        Me.Pc.Location = New System.Drawing.Point(499, 301)
        Me.Pc.Name = "Pc"
        Me.Pc.Size = New System.Drawing.Size(92, 17)
        Me.Pc.TabIndex = 34
        '
        'Tc
        '
        Me.Tc.FormattingEnabled = True
        Me.Tc.Location = New System.Drawing.Point(499, 324)
        Me.Tc.Name = "Tc"
        Me.Tc.Size = New System.Drawing.Size(92, 17)
        Me.Tc.TabIndex = 35
        '
        'Vc
        '
        Me.Vc.FormattingEnabled = True
        Me.Vc.Location = New System.Drawing.Point(499, 347)
        Me.Vc.Name = "Vc"
        Me.Vc.Size = New System.Drawing.Size(92, 17)
        Me.Vc.TabIndex = 36
        '
        'ST
        '
        Me.ST.FormattingEnabled = True
        Me.ST.Location = New System.Drawing.Point(499, 370)
        Me.ST.Name = "ST"
        Me.ST.Size = New System.Drawing.Size(92, 17)
        Me.ST.TabIndex = 37
        '
        'MolWt
        '
        Me.MolWt.FormattingEnabled = True
        Me.MolWt.Location = New System.Drawing.Point(499, 393)
        Me.MolWt.Name = "MolWt"
        Me.MolWt.Size = New System.Drawing.Size(92, 17)
        Me.MolWt.TabIndex = 38
        '
        'BoilingPointlbl
        '
        Me.BoilingPointlbl.AutoSize = True
        Me.BoilingPointlbl.Location = New System.Drawing.Point(385, 282)
        Me.BoilingPointlbl.Name = "BoilingPointlbl"
        Me.BoilingPointlbl.Size = New System.Drawing.Size(65, 13)
        Me.BoilingPointlbl.TabIndex = 39
        Me.BoilingPointlbl.Text = "Boiling Point"
        '
        'CriticalPressurelbl
        '
        Me.CriticalPressurelbl.AutoSize = True
        Me.CriticalPressurelbl.Location = New System.Drawing.Point(385, 305)
        Me.CriticalPressurelbl.Name = "CriticalPressurelbl"
        Me.CriticalPressurelbl.Size = New System.Drawing.Size(82, 13)
        Me.CriticalPressurelbl.TabIndex = 40
        Me.CriticalPressurelbl.Text = "Critical Pressure"
        '
        'CriticalTemperaturelbl
        '
        Me.CriticalTemperaturelbl.AutoSize = True
        Me.CriticalTemperaturelbl.Location = New System.Drawing.Point(385, 328)
        Me.CriticalTemperaturelbl.Name = "CriticalTemperaturelbl"
        Me.CriticalTemperaturelbl.Size = New System.Drawing.Size(101, 13)
        Me.CriticalTemperaturelbl.TabIndex = 41
        Me.CriticalTemperaturelbl.Text = "Critical Temperature"
        '
        'CriticalVolumelbl
        '
        Me.CriticalVolumelbl.AutoSize = True
        Me.CriticalVolumelbl.Location = New System.Drawing.Point(385, 351)
        Me.CriticalVolumelbl.Name = "CriticalVolumelbl"
        Me.CriticalVolumelbl.Size = New System.Drawing.Size(76, 13)
        Me.CriticalVolumelbl.TabIndex = 42
        Me.CriticalVolumelbl.Text = "Critical Volume"
        '
        'SurfaceTensionlbl
        '
        Me.SurfaceTensionlbl.AutoSize = True
        Me.SurfaceTensionlbl.Location = New System.Drawing.Point(385, 374)
        Me.SurfaceTensionlbl.Name = "SurfaceTensionlbl"
        Me.SurfaceTensionlbl.Size = New System.Drawing.Size(85, 13)
        Me.SurfaceTensionlbl.TabIndex = 43
        Me.SurfaceTensionlbl.Text = "Surface Tension"
        '
        'Mwtlbl
        '
        Me.Mwtlbl.AutoSize = True
        Me.Mwtlbl.Location = New System.Drawing.Point(385, 397)
        Me.Mwtlbl.Name = "Mwtlbl"
        Me.Mwtlbl.Size = New System.Drawing.Size(90, 13)
        Me.Mwtlbl.TabIndex = 44
        Me.Mwtlbl.Text = "Molecular Weight"
        '
        'OptionShell
        '
        Me.OptionShell.AutoSize = True
        Me.OptionShell.Checked = True
        Me.OptionShell.ForeColor = System.Drawing.Color.DarkRed
        Me.OptionShell.Location = New System.Drawing.Point(8, 10)
        Me.OptionShell.Name = "OptionShell"
        Me.OptionShell.Size = New System.Drawing.Size(72, 17)
        Me.OptionShell.TabIndex = 46
        Me.OptionShell.TabStop = True
        Me.OptionShell.Text = "Shell Side"
        Me.OptionShell.UseVisualStyleBackColor = True
        '
        'OptionTube
        '
        Me.OptionTube.AutoSize = True
        Me.OptionTube.ForeColor = System.Drawing.Color.DarkRed
        Me.OptionTube.Location = New System.Drawing.Point(102, 10)
        Me.OptionTube.Name = "OptionTube"
        Me.OptionTube.Size = New System.Drawing.Size(74, 17)
        Me.OptionTube.TabIndex = 48
        Me.OptionTube.Text = "Tube Side"
        Me.OptionTube.UseVisualStyleBackColor = True
        '
        'Listb
        '
        Me.Listb.FormattingEnabled = True
        Me.Listb.Location = New System.Drawing.Point(127, 123)
        Me.Listb.Name = "Listb"
        Me.Listb.Size = New System.Drawing.Size(367, 69)
        Me.Listb.TabIndex = 50
        '
        'KvUnitLabel
        '
        Me.KvUnitLabel.AutoSize = True
        Me.KvUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.KvUnitLabel.Location = New System.Drawing.Point(271, 393)
        Me.KvUnitLabel.Name = "KvUnitLabel"
        Me.KvUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.KvUnitLabel.TabIndex = 60
        Me.KvUnitLabel.Text = "-"
        '
        'KUnitLabel
        '
        Me.KUnitLabel.AutoSize = True
        Me.KUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.KUnitLabel.Location = New System.Drawing.Point(271, 370)
        Me.KUnitLabel.Name = "KUnitLabel"
        Me.KUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.KUnitLabel.TabIndex = 59
        Me.KUnitLabel.Text = "-"
        '
        'ViscVUnitLabel
        '
        Me.ViscVUnitLabel.AutoSize = True
        Me.ViscVUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ViscVUnitLabel.Location = New System.Drawing.Point(271, 347)
        Me.ViscVUnitLabel.Name = "ViscVUnitLabel"
        Me.ViscVUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ViscVUnitLabel.TabIndex = 58
        Me.ViscVUnitLabel.Text = "-"
        '
        'DenLUnitLabel
        '
        Me.DenLUnitLabel.AutoSize = True
        Me.DenLUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.DenLUnitLabel.Location = New System.Drawing.Point(271, 324)
        Me.DenLUnitLabel.Name = "DenLUnitLabel"
        Me.DenLUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.DenLUnitLabel.TabIndex = 57
        Me.DenLUnitLabel.Text = "-"
        '
        'GCpUnitLabel
        '
        Me.GCpUnitLabel.AutoSize = True
        Me.GCpUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.GCpUnitLabel.Location = New System.Drawing.Point(271, 301)
        Me.GCpUnitLabel.Name = "GCpUnitLabel"
        Me.GCpUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.GCpUnitLabel.TabIndex = 56
        Me.GCpUnitLabel.Text = "-"
        '
        'ViscLUnitLabel
        '
        Me.ViscLUnitLabel.AutoSize = True
        Me.ViscLUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.ViscLUnitLabel.Location = New System.Drawing.Point(271, 278)
        Me.ViscLUnitLabel.Name = "ViscLUnitLabel"
        Me.ViscLUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ViscLUnitLabel.TabIndex = 55
        Me.ViscLUnitLabel.Text = "-"
        '
        'VPUnitLabel
        '
        Me.VPUnitLabel.AutoSize = True
        Me.VPUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.VPUnitLabel.Location = New System.Drawing.Point(271, 255)
        Me.VPUnitLabel.Name = "VPUnitLabel"
        Me.VPUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.VPUnitLabel.TabIndex = 54
        Me.VPUnitLabel.Text = "-"
        '
        'HvUnitLabel
        '
        Me.HvUnitLabel.AutoSize = True
        Me.HvUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.HvUnitLabel.Location = New System.Drawing.Point(271, 232)
        Me.HvUnitLabel.Name = "HvUnitLabel"
        Me.HvUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HvUnitLabel.TabIndex = 53
        Me.HvUnitLabel.Text = "-"
        '
        'cpunitLabel
        '
        Me.cpunitLabel.AutoSize = True
        Me.cpunitLabel.ForeColor = System.Drawing.Color.Black
        Me.cpunitLabel.Location = New System.Drawing.Point(271, 209)
        Me.cpunitLabel.Name = "cpunitLabel"
        Me.cpunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.cpunitLabel.TabIndex = 52
        Me.cpunitLabel.Text = "-"
        '
        'STUnitLabel
        '
        Me.STUnitLabel.AutoSize = True
        Me.STUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.STUnitLabel.Location = New System.Drawing.Point(599, 374)
        Me.STUnitLabel.Name = "STUnitLabel"
        Me.STUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.STUnitLabel.TabIndex = 68
        Me.STUnitLabel.Text = "-"
        '
        'VcUnitLabel
        '
        Me.VcUnitLabel.AutoSize = True
        Me.VcUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.VcUnitLabel.Location = New System.Drawing.Point(599, 351)
        Me.VcUnitLabel.Name = "VcUnitLabel"
        Me.VcUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.VcUnitLabel.TabIndex = 67
        Me.VcUnitLabel.Text = "-"
        '
        'TcUnitLabel
        '
        Me.TcUnitLabel.AutoSize = True
        Me.TcUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.TcUnitLabel.Location = New System.Drawing.Point(599, 328)
        Me.TcUnitLabel.Name = "TcUnitLabel"
        Me.TcUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.TcUnitLabel.TabIndex = 66
        Me.TcUnitLabel.Text = "-"
        '
        'PcUnitLabel
        '
        Me.PcUnitLabel.AutoSize = True
        Me.PcUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.PcUnitLabel.Location = New System.Drawing.Point(599, 305)
        Me.PcUnitLabel.Name = "PcUnitLabel"
        Me.PcUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.PcUnitLabel.TabIndex = 65
        Me.PcUnitLabel.Text = "-"
        '
        'BpUnitLabel
        '
        Me.BpUnitLabel.AutoSize = True
        Me.BpUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.BpUnitLabel.Location = New System.Drawing.Point(599, 282)
        Me.BpUnitLabel.Name = "BpUnitLabel"
        Me.BpUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.BpUnitLabel.TabIndex = 64
        Me.BpUnitLabel.Text = "-"
        '
        'MpUnitLabel
        '
        Me.MpUnitLabel.AutoSize = True
        Me.MpUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.MpUnitLabel.Location = New System.Drawing.Point(599, 259)
        Me.MpUnitLabel.Name = "MpUnitLabel"
        Me.MpUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.MpUnitLabel.TabIndex = 63
        Me.MpUnitLabel.Text = "-"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.OptionTube)
        Me.GroupBox2.Controls.Add(Me.OptionShell)
        Me.GroupBox2.Location = New System.Drawing.Point(198, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(213, 33)
        Me.GroupBox2.TabIndex = 70
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LCombo)
        Me.GroupBox3.Controls.Add(Me.RatingModeRadioButton)
        Me.GroupBox3.Controls.Add(Me.DesignModeRadioButton)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.CloseBtn)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 429)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(650, 63)
        Me.GroupBox3.TabIndex = 71
        Me.GroupBox3.TabStop = False
        '
        'LCombo
        '
        Me.LCombo.FormattingEnabled = True
        Me.LCombo.Items.AddRange(New Object() {"Liquid", "Gas"})
        Me.LCombo.Location = New System.Drawing.Point(417, 26)
        Me.LCombo.Name = "LCombo"
        Me.LCombo.Size = New System.Drawing.Size(80, 21)
        Me.LCombo.TabIndex = 72
        Me.LCombo.Text = "Liquid"
        '
        'RatingModeRadioButton
        '
        Me.RatingModeRadioButton.AutoSize = True
        Me.RatingModeRadioButton.Location = New System.Drawing.Point(100, 26)
        Me.RatingModeRadioButton.Name = "RatingModeRadioButton"
        Me.RatingModeRadioButton.Size = New System.Drawing.Size(86, 17)
        Me.RatingModeRadioButton.TabIndex = 72
        Me.RatingModeRadioButton.Text = "Rating Mode"
        Me.RatingModeRadioButton.UseVisualStyleBackColor = True
        '
        'DesignModeRadioButton
        '
        Me.DesignModeRadioButton.AutoSize = True
        Me.DesignModeRadioButton.Checked = True
        Me.DesignModeRadioButton.Location = New System.Drawing.Point(6, 26)
        Me.DesignModeRadioButton.Name = "DesignModeRadioButton"
        Me.DesignModeRadioButton.Size = New System.Drawing.Size(88, 17)
        Me.DesignModeRadioButton.TabIndex = 71
        Me.DesignModeRadioButton.TabStop = True
        Me.DesignModeRadioButton.Text = "Design Mode"
        Me.DesignModeRadioButton.UseVisualStyleBackColor = True
        '
        'MolWtUnitLabel
        '
        Me.MolWtUnitLabel.AutoSize = True
        Me.MolWtUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.MolWtUnitLabel.Location = New System.Drawing.Point(599, 397)
        Me.MolWtUnitLabel.Name = "MolWtUnitLabel"
        Me.MolWtUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.MolWtUnitLabel.TabIndex = 69
        Me.MolWtUnitLabel.Text = "-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(500, 172)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 20)
        Me.Label18.TabIndex = 72
        Me.Label18.Text = "Demo Version"
        '
        'xml_import
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(674, 504)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.MolWtUnitLabel)
        Me.Controls.Add(Me.STUnitLabel)
        Me.Controls.Add(Me.VcUnitLabel)
        Me.Controls.Add(Me.TcUnitLabel)
        Me.Controls.Add(Me.PcUnitLabel)
        Me.Controls.Add(Me.BpUnitLabel)
        Me.Controls.Add(Me.MpUnitLabel)
        Me.Controls.Add(Me.KvUnitLabel)
        Me.Controls.Add(Me.KUnitLabel)
        Me.Controls.Add(Me.ViscVUnitLabel)
        Me.Controls.Add(Me.DenLUnitLabel)
        Me.Controls.Add(Me.GCpUnitLabel)
        Me.Controls.Add(Me.ViscLUnitLabel)
        Me.Controls.Add(Me.VPUnitLabel)
        Me.Controls.Add(Me.HvUnitLabel)
        Me.Controls.Add(Me.cpunitLabel)
        Me.Controls.Add(Me.Listb)
        Me.Controls.Add(Me.Mwtlbl)
        Me.Controls.Add(Me.SurfaceTensionlbl)
        Me.Controls.Add(Me.CriticalVolumelbl)
        Me.Controls.Add(Me.CriticalTemperaturelbl)
        Me.Controls.Add(Me.CriticalPressurelbl)
        Me.Controls.Add(Me.BoilingPointlbl)
        Me.Controls.Add(Me.MolWt)
        Me.Controls.Add(Me.ST)
        Me.Controls.Add(Me.Vc)
        Me.Controls.Add(Me.Tc)
        Me.Controls.Add(Me.Pc)
        Me.Controls.Add(Me.Bp)
        Me.Controls.Add(Me.Mp)
        Me.Controls.Add(Me.Kc)
        Me.Controls.Add(Me.Ac)
        Me.Controls.Add(Me.MeltingPointlbl)
        Me.Controls.Add(Me.CompresibilityFactorlbl)
        Me.Controls.Add(Me.AcentricFactorlbl)
        Me.Controls.Add(Me.Kv)
        Me.Controls.Add(Me.K)
        Me.Controls.Add(Me.ViscV)
        Me.Controls.Add(Me.DenL)
        Me.Controls.Add(Me.GCp)
        Me.Controls.Add(Me.ViscL)
        Me.Controls.Add(Me.VP)
        Me.Controls.Add(Me.Hv)
        Me.Controls.Add(Me.Cp)
        Me.Controls.Add(Me.vapk)
        Me.Controls.Add(Me.LiquidThermalConductivitylbl)
        Me.Controls.Add(Me.LiquidViscositylbl)
        Me.Controls.Add(Me.LiquidDensitylbl)
        Me.Controls.Add(Me.Gaslbl)
        Me.Controls.Add(Me.Liqlbl)
        Me.Controls.Add(Me.VapourPressurelbl)
        Me.Controls.Add(Me.HeatofVaporizationlbl)
        Me.Controls.Add(Me.HeatCapacitylbl)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CompLabel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BrowseTxt)
        Me.Controls.Add(Me.PropFilelbl)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xml_import"
        Me.Text = "Import from XML "
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PropFilelbl As System.Windows.Forms.Label
    Friend WithEvents BrowseTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents CompLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OptionUS As System.Windows.Forms.RadioButton
    Friend WithEvents OptionSI As System.Windows.Forms.RadioButton
    Friend WithEvents HeatCapacitylbl As System.Windows.Forms.Label
    Friend WithEvents HeatofVaporizationlbl As System.Windows.Forms.Label
    Friend WithEvents VapourPressurelbl As System.Windows.Forms.Label
    Friend WithEvents Liqlbl As System.Windows.Forms.Label
    Friend WithEvents Gaslbl As System.Windows.Forms.Label
    Friend WithEvents LiquidDensitylbl As System.Windows.Forms.Label
    Friend WithEvents LiquidViscositylbl As System.Windows.Forms.Label
    Friend WithEvents LiquidThermalConductivitylbl As System.Windows.Forms.Label
    Friend WithEvents vapk As System.Windows.Forms.Label
    Friend WithEvents Cp As System.Windows.Forms.ListBox
    Friend WithEvents Hv As System.Windows.Forms.ListBox
    Friend WithEvents VP As System.Windows.Forms.ListBox
    Friend WithEvents ViscL As System.Windows.Forms.ListBox
    Friend WithEvents GCp As System.Windows.Forms.ListBox
    Friend WithEvents DenL As System.Windows.Forms.ListBox
    Friend WithEvents ViscV As System.Windows.Forms.ListBox
    Friend WithEvents K As System.Windows.Forms.ListBox
    Friend WithEvents Kv As System.Windows.Forms.ListBox
    Friend WithEvents AcentricFactorlbl As System.Windows.Forms.Label
    Friend WithEvents CompresibilityFactorlbl As System.Windows.Forms.Label
    Friend WithEvents MeltingPointlbl As System.Windows.Forms.Label
    Friend WithEvents Ac As System.Windows.Forms.ListBox
    Friend WithEvents Kc As System.Windows.Forms.ListBox
    Friend WithEvents Mp As System.Windows.Forms.ListBox
    Friend WithEvents Bp As System.Windows.Forms.ListBox
    Friend WithEvents Pc As System.Windows.Forms.ListBox
    Friend WithEvents Tc As System.Windows.Forms.ListBox
    Friend WithEvents Vc As System.Windows.Forms.ListBox
    Friend WithEvents ST As System.Windows.Forms.ListBox
    Friend WithEvents MolWt As System.Windows.Forms.ListBox
    Friend WithEvents BoilingPointlbl As System.Windows.Forms.Label
    Friend WithEvents CriticalPressurelbl As System.Windows.Forms.Label
    Friend WithEvents CriticalTemperaturelbl As System.Windows.Forms.Label
    Friend WithEvents CriticalVolumelbl As System.Windows.Forms.Label
    Friend WithEvents SurfaceTensionlbl As System.Windows.Forms.Label
    Friend WithEvents Mwtlbl As System.Windows.Forms.Label
    Friend WithEvents OptionShell As System.Windows.Forms.RadioButton
    Friend WithEvents OptionTube As System.Windows.Forms.RadioButton
    Friend WithEvents Listb As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents KvUnitLabel As System.Windows.Forms.Label
    Friend WithEvents KUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ViscVUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DenLUnitLabel As System.Windows.Forms.Label
    Friend WithEvents GCpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ViscLUnitLabel As System.Windows.Forms.Label
    Friend WithEvents VPUnitLabel As System.Windows.Forms.Label
    Friend WithEvents HvUnitLabel As System.Windows.Forms.Label
    Friend WithEvents cpunitLabel As System.Windows.Forms.Label
    Friend WithEvents STUnitLabel As System.Windows.Forms.Label
    Friend WithEvents VcUnitLabel As System.Windows.Forms.Label
    Friend WithEvents TcUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PcUnitLabel As System.Windows.Forms.Label
    Friend WithEvents BpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents MpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RatingModeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DesignModeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MolWtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
