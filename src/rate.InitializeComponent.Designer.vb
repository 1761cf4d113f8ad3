Partial Class rate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TP1 = New System.Windows.Forms.TabPage()
        Me.TP2 = New System.Windows.Forms.TabPage()
        Me.TP3 = New System.Windows.Forms.TabPage()
        Me.TP4 = New System.Windows.Forms.TabPage()
        Me.TP5 = New System.Windows.Forms.TabPage()
        Me.TP6 = New System.Windows.Forms.TabPage()
        Me.TP7 = New System.Windows.Forms.TabPage()
        Me.TP8 = New System.Windows.Forms.TabPage()
        Me.TP10 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.HotFluidNameTextbox = New System.Windows.Forms.TextBox()
        Me.HShellSideRadiobutton = New System.Windows.Forms.RadioButton()
        Me.HTubesideRadiobutton = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.flow_hot = New System.Windows.Forms.TextBox()
        Me.Hflow_unit_shell = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.T1_hot = New System.Windows.Forms.TextBox()
        Me.HTemp_unit_shell = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.HMaxPD = New System.Windows.Forms.TextBox()
        Me.HMaxPressureDropLabel = New System.Windows.Forms.Label()
        Me.Q1Label = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ColdNameTextbox = New System.Windows.Forms.TextBox()
        Me.CShellsideRadiobutton = New System.Windows.Forms.RadioButton()
        Me.CTubeSideRadiobutton = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.flow_cold = New System.Windows.Forms.TextBox()
        Me.Cflow_unit_shell = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label411 = New System.Windows.Forms.Label()
        Me.T1_cold = New System.Windows.Forms.TextBox()
        Me.CTemp_unit_shell = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CMaxPD = New System.Windows.Forms.TextBox()
        Me.CMaxPressureDropLabel = New System.Windows.Forms.Label()
        Me.Q2Label = New System.Windows.Forms.Label()
        Me.N1Button = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.HSpecifHCapacityTextbox = New System.Windows.Forms.TextBox()
        Me.HSpecifHCapacityUnitLabel = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.HThermalConductivityTextbox = New System.Windows.Forms.TextBox()
        Me.HThermalConductivityUnitLabel = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.HViscocityTextbox = New System.Windows.Forms.TextBox()
        Me.HViscocityUnitLabel = New System.Windows.Forms.Label()
        Me.HViscositywallLabel = New System.Windows.Forms.Label()
        Me.HignoreVWCheckBox = New System.Windows.Forms.CheckBox()
        Me.HViscWallTextBox = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.HDensityTextbox = New System.Windows.Forms.TextBox()
        Me.HDensityUnitLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.HPrandtlNumbTextbox = New System.Windows.Forms.TextBox()
        Me.HChecktoCalculateCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.HFoulingFactorTextbox = New System.Windows.Forms.TextBox()
        Me.H_FoulingOpenLabel = New System.Windows.Forms.Label()
        Me.HFoulingFactorUnitLabel = New System.Windows.Forms.Label()
        Me.H_AddtoUserDBButton = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CSpecifHCapacityTextbox = New System.Windows.Forms.TextBox()
        Me.CSpecifHCapacityUnitLabel = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CThermalConductivityTextbox = New System.Windows.Forms.TextBox()
        Me.CThermalConductivityUnitLabel = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CViscocityTextbox = New System.Windows.Forms.TextBox()
        Me.CViscocityUnitLabel = New System.Windows.Forms.Label()
        Me.CViscWallLabel = New System.Windows.Forms.Label()
        Me.CIgnoreVWCheckBox = New System.Windows.Forms.CheckBox()
        Me.CViscWallTextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CDensityTextbox = New System.Windows.Forms.TextBox()
        Me.CDensityUnitLabel = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.CPrandtlNumbTextbox = New System.Windows.Forms.TextBox()
        Me.CChecktoCalculateCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.CFoulingFactorTextbox = New System.Windows.Forms.TextBox()
        Me.C_FoulingOpenLabel = New System.Windows.Forms.Label()
        Me.CFoulingFactorUnitLabel = New System.Windows.Forms.Label()
        Me.C_AddtoUserDBButton = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.CounterCurrentRadiobutton = New System.Windows.Forms.RadioButton()
        Me.CocurrentRadiobutton = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.HeatTransferAreaTextbox = New System.Windows.Forms.TextBox()
        Me.HeatTransferAreaUnitLabel = New System.Windows.Forms.Label()
        Me.HTAChecktoCalculateCheckbox = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.DutyTextbox = New System.Windows.Forms.TextBox()
        Me.DutyUnitLabel = New System.Windows.Forms.Label()
        Me.DutyChecktoCalculateCheckbox = New System.Windows.Forms.CheckBox()
        Me.B1Button = New System.Windows.Forms.Button()
        Me.N2Button = New System.Windows.Forms.Button()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ExchangerTypeCombobox = New System.Windows.Forms.ComboBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.NumberofShellPassesTextbox = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.NumberofTubePassesTextbox = New System.Windows.Forms.TextBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T_TubeArrangementTextbox = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.T_ODTextbox = New System.Windows.Forms.TextBox()
        Me.T_ODUnitLabel = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.T_PtTextbox = New System.Windows.Forms.TextBox()
        Me.T_PtUnitLabel = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.T_DITextbox = New System.Windows.Forms.TextBox()
        Me.T_DIUnitLabel = New System.Windows.Forms.Label()
        Me.T_IDUnitLabel = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_NoofTubesTextbox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_BWGTextbox = New System.Windows.Forms.TextBox()
        Me.BWGLabel = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.T_TubeThicknessTextbox = New System.Windows.Forms.TextBox()
        Me.T_TubeThicknessUnitLAbel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_LTextbox = New System.Windows.Forms.TextBox()
        Me.T_LUnitLabel = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.CLLabel = New System.Windows.Forms.Label()
        Me.CLUnitLabel = New System.Windows.Forms.Label()
        Me.SPSLabel = New System.Windows.Forms.Label()
        Me.AddTubetoUserDBButton = New System.Windows.Forms.Button()
        Me.TriangularPictureBox = New System.Windows.Forms.PictureBox()
        Me.SqPictureBox = New System.Windows.Forms.PictureBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.S_DSTextbox = New System.Windows.Forms.TextBox()
        Me.S_DsUnitLabel = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumberofBafflesTextbox = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.BaffleCutTextbox = New System.Windows.Forms.TextBox()
        Me.BuffleCutLabel = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.BaffleSpacingTextbox = New System.Windows.Forms.TextBox()
        Me.BaffleSpacingUnitLabel = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TubeMaterialTextbox = New System.Windows.Forms.TextBox()
        Me.KLabel = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.ThermalConductivityTextbox = New System.Windows.Forms.TextBox()
        Me.ThermalConductivityUnitLabel = New System.Windows.Forms.Label()
        Me.Calculate2Button = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.TubeSideFluidLabel = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.T_VolumetricFlowLabel = New System.Windows.Forms.Label()
        Me.T_VolumetricFlowUnitLabel = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.T_VelocityLabel = New System.Windows.Forms.Label()
        Me.T_VelocityUnitLabel = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.T_NoofTubeperPassLabel = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_CrosssectionalAreaLabel = New System.Windows.Forms.Label()
        Me.T_CrosssectionalAreaUnitLabel = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.T_AreaperPassLabel = New System.Windows.Forms.Label()
        Me.T_AreaperPassUnitLabel = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.T_ReynoldNoLabel = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.T_PrandtlNoLabel = New System.Windows.Forms.Label()
        Me.B2Button = New System.Windows.Forms.Button()
        Me.N3Button = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.ShellSideFluidLabel = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.S_AreacrossflowLabel = New System.Windows.Forms.Label()
        Me.S_AreacrossflowUnitLabel = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.S_BaffleSpacingLabel = New System.Windows.Forms.Label()
        Me.S_BaffleSpacingUnitLabel = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.S_DeLabel = New System.Windows.Forms.Label()
        Me.S_DeUnitLabel = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.S_VolumetricFlowLabel = New System.Windows.Forms.Label()
        Me.S_VolumetricFlowUnitLabel = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.S_VelocityLabel = New System.Windows.Forms.Label()
        Me.S_VelocityUnitLabel = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.S_ReynoldnumberLabel = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.S_PrandtlNumberLabel = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.T_CorrelationDescLabel = New System.Windows.Forms.Label()
        Me.TubeNuTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TubeCorrelationsListBox = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TCorr2DataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TUserNuLabelButton = New System.Windows.Forms.Label()
        Me.refreshTubeUserNuPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.T_NuTextBox = New System.Windows.Forms.TextBox()
        Me.JhLabel = New System.Windows.Forms.Label()
        Me.T_JhTextBox = New System.Windows.Forms.TextBox()
        Me.T_RePrLabel = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.T_EnterRadioButton = New System.Windows.Forms.RadioButton()
        Me.T_CalculateRadioButton = New System.Windows.Forms.RadioButton()
        Me.T_HDatabaseLabel = New System.Windows.Forms.Label()
        Me.T_EnterHiLabel = New System.Windows.Forms.Label()
        Me.T_EnterHiTextBox = New System.Windows.Forms.TextBox()
        Me.T_EnterHiUnitLabel = New System.Windows.Forms.Label()
        Me.T_CalcualteHiLabel = New System.Windows.Forms.Label()
        Me.HeatTransferCoeff_hi_Label = New System.Windows.Forms.Label()
        Me.HeatTransferCoeff_hi_UnitLabel = New System.Windows.Forms.Label()
        Me.Calculate3Button = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.S_correlationdesctextLabel = New System.Windows.Forms.Label()
        Me.ShellNuTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ShellSideCorrelationListBox = New System.Windows.Forms.ListBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SCorr2DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SUserNuLabelButton = New System.Windows.Forms.Label()
        Me.refreshShellUserNuPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.S_NuTextBox = New System.Windows.Forms.TextBox()
        Me.S_JhLabel = New System.Windows.Forms.Label()
        Me.S_JhTextBox = New System.Windows.Forms.TextBox()
        Me.S_RePrLabel = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.S_EnterHoRadioButton = New System.Windows.Forms.RadioButton()
        Me.S_CalculateHoRadioButton = New System.Windows.Forms.RadioButton()
        Me.S_hDBLabel = New System.Windows.Forms.Label()
        Me.S_EnterHoLabel = New System.Windows.Forms.Label()
        Me.S_EnterHoTextBox = New System.Windows.Forms.TextBox()
        Me.S_EnterHoUnitLabel = New System.Windows.Forms.Label()
        Me.S_CalcHoLabel = New System.Windows.Forms.Label()
        Me.S_CalculateHoLabel = New System.Windows.Forms.Label()
        Me.S_CalculateHoUnitLabel = New System.Windows.Forms.Label()
        Me.Calculate4Button = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.R_DutyLabel = New System.Windows.Forms.Label()
        Me.R_DutyUnitLabel = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.R_HTALabel = New System.Windows.Forms.Label()
        Me.R_HTAUnitLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LMTDLabel = New System.Windows.Forms.Label()
        Me.LMTDUnitLabel = New System.Windows.Forms.Label()
        Me.HotSideFluidLabel = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.HotOutsideOutletTempLabel = New System.Windows.Forms.Label()
        Me.HotOutsideOutletTempUnitLabel = New System.Windows.Forms.Label()
        Me.ColdSideFluidLabel = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ColdsideOutletTemLabel = New System.Windows.Forms.Label()
        Me.ColdsideOutletTemUnitLabel = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.R_OverallHTCDEsignLabel = New System.Windows.Forms.Label()
        Me.R_OverallHTCDEsignUnitLabel = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.R_OverallHTCDCleanLabel = New System.Windows.Forms.Label()
        Me.R_OverallHTCDCleanUnitLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RdLabel = New System.Windows.Forms.Label()
        Me.RdUnitLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CFLabel = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.EffectivenessLabel = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RNofTransferUnitsLabel = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ThermalCapacityRatioLabel = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.T_PressureDropLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_MaxPDLabel = New System.Windows.Forms.Label()
        Me.T_PressureUnitLabel = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.S_PressureDropLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.S_MaxPDLabel = New System.Windows.Forms.Label()
        Me.S_PressureUnitLabel = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.SummaryButton = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ChartButton = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Xp = New System.Windows.Forms.ProgressBar()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TP1.SuspendLayout()
        Me.TP2.SuspendLayout()
        Me.TP3.SuspendLayout()
        Me.TP4.SuspendLayout()
        Me.TP5.SuspendLayout()
        Me.TP6.SuspendLayout()
        Me.TP7.SuspendLayout()
        Me.TP8.SuspendLayout()
        Me.TP10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.TubeNuTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.ShellNuTabControl.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.TriangularPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SqPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCorr2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.refreshTubeUserNuPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCorr2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.refreshShellUserNuPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TP1)
        Me.TabControl1.Controls.Add(Me.TP2)
        Me.TabControl1.Controls.Add(Me.TP3)
        Me.TabControl1.Controls.Add(Me.TP4)
        Me.TabControl1.Controls.Add(Me.TP5)
        Me.TabControl1.Controls.Add(Me.TP6)
        Me.TabControl1.Controls.Add(Me.TP7)
        Me.TabControl1.Controls.Add(Me.TP8)
        Me.TabControl1.Controls.Add(Me.TP10)
        Me.TabControl1.Location = New System.Drawing.Point(11, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(756, 533)
        Me.TabControl1.TabIndex = 0
        '
        'TP1
        '
        Me.TP1.Controls.Add(Me.GroupBox1)
        Me.TP1.Controls.Add(Me.GroupBox6)
        Me.TP1.Controls.Add(Me.N1Button)
        Me.TP1.Location = New System.Drawing.Point(4, 22)
        Me.TP1.Name = "TP1"
        Me.TP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TP1.Size = New System.Drawing.Size(748, 507)
        Me.TP1.TabIndex = 0
        Me.TP1.Text = "Step 1"
        Me.TP1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(365, 330)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hot Fluid Specifications"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HotFluidNameTextbox)
        Me.GroupBox2.Controls.Add(Me.HShellSideRadiobutton)
        Me.GroupBox2.Controls.Add(Me.HTubesideRadiobutton)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(345, 80)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fluid Name and Side"
        '
        'HotFluidNameTextbox
        '
        Me.HotFluidNameTextbox.BackColor = System.Drawing.Color.White
        Me.HotFluidNameTextbox.Location = New System.Drawing.Point(10, 20)
        Me.HotFluidNameTextbox.Name = "HotFluidNameTextbox"
        Me.HotFluidNameTextbox.ReadOnly = True
        Me.HotFluidNameTextbox.Size = New System.Drawing.Size(325, 20)
        Me.HotFluidNameTextbox.TabIndex = 0
        Me.HotFluidNameTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HShellSideRadiobutton
        '
        Me.HShellSideRadiobutton.AutoCheck = False
        Me.HShellSideRadiobutton.AutoSize = True
        Me.HShellSideRadiobutton.ForeColor = System.Drawing.Color.Black
        Me.HShellSideRadiobutton.Location = New System.Drawing.Point(10, 50)
        Me.HShellSideRadiobutton.Name = "HShellSideRadiobutton"
        Me.HShellSideRadiobutton.Size = New System.Drawing.Size(84, 17)
        Me.HShellSideRadiobutton.TabIndex = 1
        Me.HShellSideRadiobutton.TabStop = True
        Me.HShellSideRadiobutton.Text = "Shell Side"
        Me.HShellSideRadiobutton.UseVisualStyleBackColor = True
        '
        'HTubesideRadiobutton
        '
        Me.HTubesideRadiobutton.AutoCheck = False
        Me.HTubesideRadiobutton.AutoSize = True
        Me.HTubesideRadiobutton.ForeColor = System.Drawing.Color.Black
        Me.HTubesideRadiobutton.Location = New System.Drawing.Point(150, 50)
        Me.HTubesideRadiobutton.Name = "HTubesideRadiobutton"
        Me.HTubesideRadiobutton.Size = New System.Drawing.Size(78, 17)
        Me.HTubesideRadiobutton.TabIndex = 2
        Me.HTubesideRadiobutton.TabStop = True
        Me.HTubesideRadiobutton.Text = "Tube Side"
        Me.HTubesideRadiobutton.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.flow_hot)
        Me.GroupBox3.Controls.Add(Me.Hflow_unit_shell)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 110)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(345, 60)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Flow Rate"
        '
        'flow_hot
        '
        Me.flow_hot.BackColor = System.Drawing.Color.White
        Me.flow_hot.Location = New System.Drawing.Point(150, 24)
        Me.flow_hot.Name = "flow_hot"
        Me.flow_hot.ReadOnly = True
        Me.flow_hot.Size = New System.Drawing.Size(80, 20)
        Me.flow_hot.TabIndex = 0
        Me.flow_hot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hflow_unit_shell
        '
        Me.Hflow_unit_shell.AutoSize = True
        Me.Hflow_unit_shell.ForeColor = System.Drawing.Color.Black
        Me.Hflow_unit_shell.Location = New System.Drawing.Point(236, 27)
        Me.Hflow_unit_shell.Name = "Hflow_unit_shell"
        Me.Hflow_unit_shell.Size = New System.Drawing.Size(10, 13)
        Me.Hflow_unit_shell.TabIndex = 1
        Me.Hflow_unit_shell.Text = "-"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label110)
        Me.GroupBox4.Controls.Add(Me.T1_hot)
        Me.GroupBox4.Controls.Add(Me.HTemp_unit_shell)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 180)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(345, 60)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Temperature"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(6, 27)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(106, 13)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "Inlet Temperature"
        '
        'T1_hot
        '
        Me.T1_hot.BackColor = System.Drawing.Color.White
        Me.T1_hot.Location = New System.Drawing.Point(150, 24)
        Me.T1_hot.Name = "T1_hot"
        Me.T1_hot.ReadOnly = True
        Me.T1_hot.Size = New System.Drawing.Size(80, 20)
        Me.T1_hot.TabIndex = 1
        Me.T1_hot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTemp_unit_shell
        '
        Me.HTemp_unit_shell.AutoSize = True
        Me.HTemp_unit_shell.ForeColor = System.Drawing.Color.Black
        Me.HTemp_unit_shell.Location = New System.Drawing.Point(236, 27)
        Me.HTemp_unit_shell.Name = "HTemp_unit_shell"
        Me.HTemp_unit_shell.Size = New System.Drawing.Size(10, 13)
        Me.HTemp_unit_shell.TabIndex = 2
        Me.HTemp_unit_shell.Text = "-"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.HMaxPD)
        Me.GroupBox5.Controls.Add(Me.HMaxPressureDropLabel)
        Me.GroupBox5.Controls.Add(Me.Q1Label)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 250)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(345, 60)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Maximum Pressure Drop"
        '
        'HMaxPD
        '
        Me.HMaxPD.BackColor = System.Drawing.Color.White
        Me.HMaxPD.Location = New System.Drawing.Point(150, 24)
        Me.HMaxPD.Name = "HMaxPD"
        Me.HMaxPD.ReadOnly = True
        Me.HMaxPD.Size = New System.Drawing.Size(80, 20)
        Me.HMaxPD.TabIndex = 0
        Me.HMaxPD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HMaxPressureDropLabel
        '
        Me.HMaxPressureDropLabel.AutoSize = True
        Me.HMaxPressureDropLabel.ForeColor = System.Drawing.Color.Black
        Me.HMaxPressureDropLabel.Location = New System.Drawing.Point(236, 27)
        Me.HMaxPressureDropLabel.Name = "HMaxPressureDropLabel"
        Me.HMaxPressureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.HMaxPressureDropLabel.TabIndex = 1
        Me.HMaxPressureDropLabel.Text = "-"
        '
        'Q1Label
        '
        Me.Q1Label.AutoSize = True
        Me.Q1Label.BackColor = System.Drawing.Color.Blue
        Me.Q1Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Q1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q1Label.ForeColor = System.Drawing.Color.White
        Me.Q1Label.Location = New System.Drawing.Point(300, 27)
        Me.Q1Label.Name = "Q1Label"
        Me.Q1Label.Size = New System.Drawing.Size(14, 13)
        Me.Q1Label.TabIndex = 2
        Me.Q1Label.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Q1Label, "Click here!")
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Location = New System.Drawing.Point(377, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(365, 330)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Cold Fluid Specifications"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ColdNameTextbox)
        Me.GroupBox10.Controls.Add(Me.CShellsideRadiobutton)
        Me.GroupBox10.Controls.Add(Me.CTubeSideRadiobutton)
        Me.GroupBox10.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(345, 80)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Fluid Name and Side"
        '
        'ColdNameTextbox
        '
        Me.ColdNameTextbox.BackColor = System.Drawing.Color.White
        Me.ColdNameTextbox.Location = New System.Drawing.Point(10, 20)
        Me.ColdNameTextbox.Name = "ColdNameTextbox"
        Me.ColdNameTextbox.ReadOnly = True
        Me.ColdNameTextbox.Size = New System.Drawing.Size(325, 20)
        Me.ColdNameTextbox.TabIndex = 0
        Me.ColdNameTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CShellsideRadiobutton
        '
        Me.CShellsideRadiobutton.AutoCheck = False
        Me.CShellsideRadiobutton.AutoSize = True
        Me.CShellsideRadiobutton.ForeColor = System.Drawing.Color.Black
        Me.CShellsideRadiobutton.Location = New System.Drawing.Point(10, 50)
        Me.CShellsideRadiobutton.Name = "CShellsideRadiobutton"
        Me.CShellsideRadiobutton.Size = New System.Drawing.Size(84, 17)
        Me.CShellsideRadiobutton.TabIndex = 1
        Me.CShellsideRadiobutton.TabStop = True
        Me.CShellsideRadiobutton.Text = "Shell Side"
        Me.CShellsideRadiobutton.UseVisualStyleBackColor = True
        '
        'CTubeSideRadiobutton
        '
        Me.CTubeSideRadiobutton.AutoCheck = False
        Me.CTubeSideRadiobutton.AutoSize = True
        Me.CTubeSideRadiobutton.ForeColor = System.Drawing.Color.Black
        Me.CTubeSideRadiobutton.Location = New System.Drawing.Point(150, 50)
        Me.CTubeSideRadiobutton.Name = "CTubeSideRadiobutton"
        Me.CTubeSideRadiobutton.Size = New System.Drawing.Size(78, 17)
        Me.CTubeSideRadiobutton.TabIndex = 2
        Me.CTubeSideRadiobutton.TabStop = True
        Me.CTubeSideRadiobutton.Text = "Tube Side"
        Me.CTubeSideRadiobutton.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.flow_cold)
        Me.GroupBox9.Controls.Add(Me.Cflow_unit_shell)
        Me.GroupBox9.Location = New System.Drawing.Point(10, 110)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(345, 60)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Flow Rate"
        '
        'flow_cold
        '
        Me.flow_cold.BackColor = System.Drawing.Color.White
        Me.flow_cold.Location = New System.Drawing.Point(150, 24)
        Me.flow_cold.Name = "flow_cold"
        Me.flow_cold.ReadOnly = True
        Me.flow_cold.Size = New System.Drawing.Size(80, 20)
        Me.flow_cold.TabIndex = 0
        Me.flow_cold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cflow_unit_shell
        '
        Me.Cflow_unit_shell.AutoSize = True
        Me.Cflow_unit_shell.ForeColor = System.Drawing.Color.Black
        Me.Cflow_unit_shell.Location = New System.Drawing.Point(236, 27)
        Me.Cflow_unit_shell.Name = "Cflow_unit_shell"
        Me.Cflow_unit_shell.Size = New System.Drawing.Size(10, 13)
        Me.Cflow_unit_shell.TabIndex = 1
        Me.Cflow_unit_shell.Text = "-"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label411)
        Me.GroupBox8.Controls.Add(Me.T1_cold)
        Me.GroupBox8.Controls.Add(Me.CTemp_unit_shell)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 180)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(345, 60)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Temperature"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.ForeColor = System.Drawing.Color.Black
        Me.Label411.Location = New System.Drawing.Point(6, 27)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(106, 13)
        Me.Label411.TabIndex = 0
        Me.Label411.Text = "Inlet Temperature"
        '
        'T1_cold
        '
        Me.T1_cold.BackColor = System.Drawing.Color.White
        Me.T1_cold.Location = New System.Drawing.Point(150, 24)
        Me.T1_cold.Name = "T1_cold"
        Me.T1_cold.ReadOnly = True
        Me.T1_cold.Size = New System.Drawing.Size(80, 20)
        Me.T1_cold.TabIndex = 1
        Me.T1_cold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTemp_unit_shell
        '
        Me.CTemp_unit_shell.AutoSize = True
        Me.CTemp_unit_shell.ForeColor = System.Drawing.Color.Black
        Me.CTemp_unit_shell.Location = New System.Drawing.Point(236, 27)
        Me.CTemp_unit_shell.Name = "CTemp_unit_shell"
        Me.CTemp_unit_shell.Size = New System.Drawing.Size(10, 13)
        Me.CTemp_unit_shell.TabIndex = 2
        Me.CTemp_unit_shell.Text = "-"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CMaxPD)
        Me.GroupBox7.Controls.Add(Me.CMaxPressureDropLabel)
        Me.GroupBox7.Controls.Add(Me.Q2Label)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 250)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(345, 60)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Maximum Pressure Drop"
        '
        'CMaxPD
        '
        Me.CMaxPD.BackColor = System.Drawing.Color.White
        Me.CMaxPD.Location = New System.Drawing.Point(150, 24)
        Me.CMaxPD.Name = "CMaxPD"
        Me.CMaxPD.ReadOnly = True
        Me.CMaxPD.Size = New System.Drawing.Size(80, 20)
        Me.CMaxPD.TabIndex = 0
        Me.CMaxPD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CMaxPressureDropLabel
        '
        Me.CMaxPressureDropLabel.AutoSize = True
        Me.CMaxPressureDropLabel.ForeColor = System.Drawing.Color.Black
        Me.CMaxPressureDropLabel.Location = New System.Drawing.Point(236, 27)
        Me.CMaxPressureDropLabel.Name = "CMaxPressureDropLabel"
        Me.CMaxPressureDropLabel.Size = New System.Drawing.Size(10, 13)
        Me.CMaxPressureDropLabel.TabIndex = 1
        Me.CMaxPressureDropLabel.Text = "-"
        '
        'Q2Label
        '
        Me.Q2Label.AutoSize = True
        Me.Q2Label.BackColor = System.Drawing.Color.Blue
        Me.Q2Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Q2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q2Label.ForeColor = System.Drawing.Color.White
        Me.Q2Label.Location = New System.Drawing.Point(300, 27)
        Me.Q2Label.Name = "Q2Label"
        Me.Q2Label.Size = New System.Drawing.Size(14, 13)
        Me.Q2Label.TabIndex = 2
        Me.Q2Label.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Q2Label, "Click here!")
        '
        'N1Button
        '
        Me.N1Button.Image = My.Resources.Resources.arrow_right
        Me.N1Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.N1Button.Location = New System.Drawing.Point(409, 478)
        Me.N1Button.Name = "N1Button"
        Me.N1Button.Size = New System.Drawing.Size(64, 23)
        Me.N1Button.TabIndex = 2
        Me.N1Button.Text = "Next"
        Me.N1Button.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.N1Button.UseVisualStyleBackColor = True
        '
        'TP2
        '
        Me.TP2.Controls.Add(Me.GroupBox11)
        Me.TP2.Controls.Add(Me.GroupBox12)
        Me.TP2.Controls.Add(Me.GroupBox13)
        Me.TP2.Controls.Add(Me.GroupBox14)
        Me.TP2.Controls.Add(Me.GroupBox15)
        Me.TP2.Controls.Add(Me.B1Button)
        Me.TP2.Controls.Add(Me.N2Button)
        Me.TP2.Location = New System.Drawing.Point(4, 22)
        Me.TP2.Name = "TP2"
        Me.TP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TP2.Size = New System.Drawing.Size(748, 507)
        Me.TP2.TabIndex = 1
        Me.TP2.Text = "Step 2"
        Me.TP2.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label2)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.Label312)
        Me.GroupBox11.Controls.Add(Me.TextBox1)
        Me.GroupBox11.Controls.Add(Me.Label61)
        Me.GroupBox11.Controls.Add(Me.HSpecifHCapacityTextbox)
        Me.GroupBox11.Controls.Add(Me.HSpecifHCapacityUnitLabel)
        Me.GroupBox11.Controls.Add(Me.Label15)
        Me.GroupBox11.Controls.Add(Me.HThermalConductivityTextbox)
        Me.GroupBox11.Controls.Add(Me.HThermalConductivityUnitLabel)
        Me.GroupBox11.Controls.Add(Me.Label131)
        Me.GroupBox11.Controls.Add(Me.HViscocityTextbox)
        Me.GroupBox11.Controls.Add(Me.HViscocityUnitLabel)
        Me.GroupBox11.Controls.Add(Me.HViscositywallLabel)
        Me.GroupBox11.Controls.Add(Me.HignoreVWCheckBox)
        Me.GroupBox11.Controls.Add(Me.HViscWallTextBox)
        Me.GroupBox11.Controls.Add(Me.Label121)
        Me.GroupBox11.Controls.Add(Me.HDensityTextbox)
        Me.GroupBox11.Controls.Add(Me.HDensityUnitLabel)
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Controls.Add(Me.HPrandtlNumbTextbox)
        Me.GroupBox11.Controls.Add(Me.HChecktoCalculateCheckbox)
        Me.GroupBox11.Controls.Add(Me.Label10)
        Me.GroupBox11.Controls.Add(Me.HFoulingFactorTextbox)
        Me.GroupBox11.Controls.Add(Me.H_FoulingOpenLabel)
        Me.GroupBox11.Controls.Add(Me.HFoulingFactorUnitLabel)
        Me.GroupBox11.Controls.Add(Me.H_AddtoUserDBButton)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(365, 300)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Hot Fluid Physical Properties"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
