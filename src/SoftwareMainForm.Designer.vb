<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SoftwareMainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SoftwareMainForm))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RatingProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RatingProjectToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitsConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatabasesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhysicalPropertyEstimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FoulingFactorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeatTransferCoefficientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OverallHTCoefficientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TubeCountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StandardTubeSizesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterialThermalConductivityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BWGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComponentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TubeSizesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OverallHTCoefficientToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NusseltNumberCorrelationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhyProDatabaseLocationSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrawingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportFromToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportFromMsExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitGarreTorcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitGarreTornetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitGarreTororgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.UoButton = New System.Windows.Forms.Button()
        Me.Foulingbtn = New System.Windows.Forms.Button()
        Me.hButton = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.KButton = New System.Windows.Forms.Button()
        Me.StdPipeSizes = New System.Windows.Forms.Button()
        Me.TCounts = New System.Windows.Forms.Button()
        Me.PhysProps = New System.Windows.Forms.Button()
        Me.Command12 = New System.Windows.Forms.Button()
        Me.Command11 = New System.Windows.Forms.Button()
        Me.Command10 = New System.Windows.Forms.Button()
        Me.UnitsConButton = New System.Windows.Forms.Button()
        Me.Command19 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImpxlsBtn = New System.Windows.Forms.Button()
        Me.ImpxmlBtn = New System.Windows.Forms.Button()
        Me.unitsbutton = New System.Windows.Forms.Button()
        Me.Command6 = New System.Windows.Forms.Button()
        Me.Command4 = New System.Windows.Forms.Button()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.NewProjectButton = New System.Windows.Forms.Button()
        Me.UserCorrelationsButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BUYNOWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GarreTorComToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GarreTorNetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeatExchangersSoftwarecomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.SeaShell
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.UnitsToolStripMenuItem, Me.DatabasesToolStripMenuItem, Me.ViewMenu, Me.ImportToolStripMenuItem, Me.WindowsMenu, Me.HelpMenu, Me.BUYNOWToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(793, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(37, 20)
        Me.FileMenu.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesignRateToolStripMenuItem, Me.RatingProjectToolStripMenuItem})
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'DesignRateToolStripMenuItem
        '
        Me.DesignRateToolStripMenuItem.Name = "DesignRateToolStripMenuItem"
        Me.DesignRateToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.DesignRateToolStripMenuItem.Text = "Design Project"
        '
        'RatingProjectToolStripMenuItem
        '
        Me.RatingProjectToolStripMenuItem.Name = "RatingProjectToolStripMenuItem"
        Me.RatingProjectToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.RatingProjectToolStripMenuItem.Text = "Rating Project"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(143, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesignProjectToolStripMenuItem, Me.RatingProjectToolStripMenuItem1})
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'DesignProjectToolStripMenuItem
        '
        Me.DesignProjectToolStripMenuItem.Name = "DesignProjectToolStripMenuItem"
        Me.DesignProjectToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.DesignProjectToolStripMenuItem.Text = "Design Project"
        '
        'RatingProjectToolStripMenuItem1
        '
        Me.RatingProjectToolStripMenuItem1.Name = "RatingProjectToolStripMenuItem1"
        Me.RatingProjectToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.RatingProjectToolStripMenuItem1.Text = "Rating Project"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(143, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'UnitsToolStripMenuItem
        '
        Me.UnitsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewUnitsToolStripMenuItem, Me.UnitsConverterToolStripMenuItem})
        Me.UnitsToolStripMenuItem.Name = "UnitsToolStripMenuItem"
        Me.UnitsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.UnitsToolStripMenuItem.Text = "Units"
        '
        'ViewUnitsToolStripMenuItem
        '
        Me.ViewUnitsToolStripMenuItem.Name = "ViewUnitsToolStripMenuItem"
        Me.ViewUnitsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ViewUnitsToolStripMenuItem.Text = "View Units"
        '
        'UnitsConverterToolStripMenuItem
        '
        Me.UnitsConverterToolStripMenuItem.Name = "UnitsConverterToolStripMenuItem"
        Me.UnitsConverterToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.UnitsConverterToolStripMenuItem.Text = "Units Converter"
        '
        'DatabasesToolStripMenuItem
        '
        Me.DatabasesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PhysicalPropertyEstimationToolStripMenuItem, Me.FoulingFactorsToolStripMenuItem, Me.HeatTransferCoefficientToolStripMenuItem, Me.OverallHTCoefficientToolStripMenuItem, Me.TubeCountsToolStripMenuItem, Me.StandardTubeSizesToolStripMenuItem, Me.MaterialThermalConductivityToolStripMenuItem, Me.BWGToolStripMenuItem, Me.UserToolStripMenuItem, Me.PhyProDatabaseLocationSettingsToolStripMenuItem})
        Me.DatabasesToolStripMenuItem.Name = "DatabasesToolStripMenuItem"
        Me.DatabasesToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.DatabasesToolStripMenuItem.Text = "Databases"
        '
        'PhysicalPropertyEstimationToolStripMenuItem
        '
        Me.PhysicalPropertyEstimationToolStripMenuItem.Name = "PhysicalPropertyEstimationToolStripMenuItem"
        Me.PhysicalPropertyEstimationToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.PhysicalPropertyEstimationToolStripMenuItem.Text = "Physical Properties Estimation"
        '
        'FoulingFactorsToolStripMenuItem
        '
        Me.FoulingFactorsToolStripMenuItem.Name = "FoulingFactorsToolStripMenuItem"
        Me.FoulingFactorsToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.FoulingFactorsToolStripMenuItem.Text = "Fouling Factors"
        '
        'HeatTransferCoefficientToolStripMenuItem
        '
        Me.HeatTransferCoefficientToolStripMenuItem.Name = "HeatTransferCoefficientToolStripMenuItem"
        Me.HeatTransferCoefficientToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.HeatTransferCoefficientToolStripMenuItem.Text = "Heat transfer Coefficient"
        '
        'OverallHTCoefficientToolStripMenuItem
        '
        Me.OverallHTCoefficientToolStripMenuItem.Name = "OverallHTCoefficientToolStripMenuItem"
        Me.OverallHTCoefficientToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.OverallHTCoefficientToolStripMenuItem.Text = "Overall Heat Transfer Coefficient"
        '
        'TubeCountsToolStripMenuItem
        '
        Me.TubeCountsToolStripMenuItem.Name = "TubeCountsToolStripMenuItem"
        Me.TubeCountsToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.TubeCountsToolStripMenuItem.Text = "Tube Counts"
        '
        'StandardTubeSizesToolStripMenuItem
        '
        Me.StandardTubeSizesToolStripMenuItem.Name = "StandardTubeSizesToolStripMenuItem"
        Me.StandardTubeSizesToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.StandardTubeSizesToolStripMenuItem.Text = "Standard Tube Sizes"
        '
        'MaterialThermalConductivityToolStripMenuItem
        '
        Me.MaterialThermalConductivityToolStripMenuItem.Name = "MaterialThermalConductivityToolStripMenuItem"
        Me.MaterialThermalConductivityToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.MaterialThermalConductivityToolStripMenuItem.Text = "Material Thermal Conductivity"
        '
        'BWGToolStripMenuItem
        '
        Me.BWGToolStripMenuItem.Name = "BWGToolStripMenuItem"
        Me.BWGToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.BWGToolStripMenuItem.Text = "BWG"
        '
        'UserToolStripMenuItem
        '
        Me.UserToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComponentsToolStripMenuItem, Me.TubeSizesToolStripMenuItem, Me.OverallHTCoefficientToolStripMenuItem1, Me.NusseltNumberCorrelationsToolStripMenuItem})
        Me.UserToolStripMenuItem.Name = "UserToolStripMenuItem"
        Me.UserToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.UserToolStripMenuItem.Text = "User Custom Databases"
        '
        'ComponentsToolStripMenuItem
        '
        Me.ComponentsToolStripMenuItem.Name = "ComponentsToolStripMenuItem"
        Me.ComponentsToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ComponentsToolStripMenuItem.Text = "Fluids"
        '
        'TubeSizesToolStripMenuItem
        '
        Me.TubeSizesToolStripMenuItem.Name = "TubeSizesToolStripMenuItem"
        Me.TubeSizesToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.TubeSizesToolStripMenuItem.Text = "Tube Sizes"
        '
        'OverallHTCoefficientToolStripMenuItem1
        '
        Me.OverallHTCoefficientToolStripMenuItem1.Name = "OverallHTCoefficientToolStripMenuItem1"
        Me.OverallHTCoefficientToolStripMenuItem1.Size = New System.Drawing.Size(227, 22)
        Me.OverallHTCoefficientToolStripMenuItem1.Text = "Overall HT Coefficient"
        '
        'NusseltNumberCorrelationsToolStripMenuItem
        '
        Me.NusseltNumberCorrelationsToolStripMenuItem.Name = "NusseltNumberCorrelationsToolStripMenuItem"
        Me.NusseltNumberCorrelationsToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.NusseltNumberCorrelationsToolStripMenuItem.Text = "Nusselt Number Correlations"
        '
        'PhyProDatabaseLocationSettingsToolStripMenuItem
        '
        Me.PhyProDatabaseLocationSettingsToolStripMenuItem.Name = "PhyProDatabaseLocationSettingsToolStripMenuItem"
        Me.PhyProDatabaseLocationSettingsToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.PhyProDatabaseLocationSettingsToolStripMenuItem.Text = "PhyPro Database Location Settings"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem, Me.DrawingsToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(44, 20)
        Me.ViewMenu.Text = "&View"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ToolBarToolStripMenuItem.Text = "&Toolbar"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.StatusBarToolStripMenuItem.Text = "&Error Log"
        '
        'DrawingsToolStripMenuItem
        '
        Me.DrawingsToolStripMenuItem.Name = "DrawingsToolStripMenuItem"
        Me.DrawingsToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.DrawingsToolStripMenuItem.Text = "Drawings"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportFromToolStripMenuItem, Me.ImportFromMsExcelToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'ImportFromToolStripMenuItem
        '
        Me.ImportFromToolStripMenuItem.Name = "ImportFromToolStripMenuItem"
        Me.ImportFromToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ImportFromToolStripMenuItem.Text = "Import Physical Property  XML File"
        '
        'ImportFromMsExcelToolStripMenuItem
        '
        Me.ImportFromMsExcelToolStripMenuItem.Name = "ImportFromMsExcelToolStripMenuItem"
        Me.ImportFromMsExcelToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ImportFromMsExcelToolStripMenuItem.Text = "Import from MsExcel"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(68, 20)
        Me.WindowsMenu.Text = "&Windows"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.NewWindowToolStripMenuItem.Text = "&New Window"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Tile &Vertical"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Tile &Horizontal"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem, Me.VisitGarreTorcomToolStripMenuItem, Me.VisitGarreTornetToolStripMenuItem, Me.VisitGarreTororgToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(44, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ContentsToolStripMenuItem.Text = "Help"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(187, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'VisitGarreTorcomToolStripMenuItem
        '
        Me.VisitGarreTorcomToolStripMenuItem.Name = "VisitGarreTorcomToolStripMenuItem"
        Me.VisitGarreTorcomToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.VisitGarreTorcomToolStripMenuItem.Text = "Visit GarreTor.com"
        '
        'VisitGarreTornetToolStripMenuItem
        '
        Me.VisitGarreTornetToolStripMenuItem.Name = "VisitGarreTornetToolStripMenuItem"
        Me.VisitGarreTornetToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.VisitGarreTornetToolStripMenuItem.Text = "Visit GarreTor.net"
        '
        'VisitGarreTororgToolStripMenuItem
        '
        Me.VisitGarreTororgToolStripMenuItem.Name = "VisitGarreTororgToolStripMenuItem"
        Me.VisitGarreTororgToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.VisitGarreTororgToolStripMenuItem.Text = "Visit GarreTor.org"
        '
        'ToolStrip
        '
        Me.ToolStrip.BackColor = System.Drawing.Color.SeaShell
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.HelpToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(793, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "Help"
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.Color.SeaShell
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 635)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip.Size = New System.Drawing.Size(793, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(50, 17)
        Me.ToolStripStatusLabel.Text = "S&&THex"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(46, 17)
        Me.ToolStripStatusLabel3.Text = "v3.3.0.0"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel4.Text = "|"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BackColor = System.Drawing.Color.SeaShell
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(663, 17)
        Me.ToolStripStatusLabel5.Text = "Copyright © 2003 - 2018 by Jordan Pike MSc. BEng Chemical Engineering AMIChemE " & _
    "- GarreTor Engineering Software"
        '
        'UoButton
        '
        Me.UoButton.BackColor = System.Drawing.Color.SteelBlue
        Me.UoButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.UoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UoButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UoButton.ForeColor = System.Drawing.Color.White
        Me.UoButton.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.UoButton.Location = New System.Drawing.Point(9, 97)
        Me.UoButton.Name = "UoButton"
        Me.UoButton.Size = New System.Drawing.Size(42, 39)
        Me.UoButton.TabIndex = 4
        Me.UoButton.Text = "U"
        Me.ToolTip.SetToolTip(Me.UoButton, "Overall Heat Transfer Coefficients")
        Me.UoButton.UseVisualStyleBackColor = False
        '
        'Foulingbtn
        '
        Me.Foulingbtn.BackColor = System.Drawing.Color.Black
        Me.Foulingbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Foulingbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Foulingbtn.ForeColor = System.Drawing.Color.White
        Me.Foulingbtn.Location = New System.Drawing.Point(9, 187)
        Me.Foulingbtn.Name = "Foulingbtn"
        Me.Foulingbtn.Size = New System.Drawing.Size(42, 39)
        Me.Foulingbtn.TabIndex = 3
        Me.Foulingbtn.Text = "F"
        Me.ToolTip.SetToolTip(Me.Foulingbtn, "Fouling Factors")
        Me.Foulingbtn.UseVisualStyleBackColor = False
        '
        'hButton
        '
        Me.hButton.BackColor = System.Drawing.Color.MediumBlue
        Me.hButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.hButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.hButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hButton.ForeColor = System.Drawing.Color.White
        Me.hButton.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.hButton.Location = New System.Drawing.Point(9, 52)
        Me.hButton.Name = "hButton"
        Me.hButton.Size = New System.Drawing.Size(42, 39)
        Me.hButton.TabIndex = 8
        Me.hButton.Text = "h"
        Me.ToolTip.SetToolTip(Me.hButton, "Heat Transfer Coefficients")
        Me.hButton.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button2.Location = New System.Drawing.Point(9, 322)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 39)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "BWG"
        Me.ToolTip.SetToolTip(Me.Button2, "BWG")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'KButton
        '
        Me.KButton.BackColor = System.Drawing.Color.Silver
        Me.KButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KButton.Image = My.Resources.Resources.ThermalCond
        Me.KButton.Location = New System.Drawing.Point(9, 277)
        Me.KButton.Name = "KButton"
        Me.KButton.Size = New System.Drawing.Size(42, 39)
        Me.KButton.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.KButton, "Thermal Conductivity")
        Me.KButton.UseVisualStyleBackColor = False
        '
        'StdPipeSizes
        '
        Me.StdPipeSizes.BackColor = System.Drawing.Color.White
        Me.StdPipeSizes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StdPipeSizes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StdPipeSizes.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StdPipeSizes.ForeColor = System.Drawing.Color.Black
        Me.StdPipeSizes.Image = My.Resources.Resources.application_view_columns
        Me.StdPipeSizes.Location = New System.Drawing.Point(9, 143)
        Me.StdPipeSizes.Name = "StdPipeSizes"
        Me.StdPipeSizes.Size = New System.Drawing.Size(42, 39)
        Me.StdPipeSizes.TabIndex = 6
        Me.StdPipeSizes.Text = "Pipe Sizes"
        Me.ToolTip.SetToolTip(Me.StdPipeSizes, "Standard Pipe Sizes")
        Me.StdPipeSizes.UseVisualStyleBackColor = False
        '
        'TCounts
        '
        Me.TCounts.BackColor = System.Drawing.Color.Silver
        Me.TCounts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TCounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCounts.ForeColor = System.Drawing.Color.Black
        Me.TCounts.Image = My.Resources.Resources.tubes
        Me.TCounts.Location = New System.Drawing.Point(9, 232)
        Me.TCounts.Name = "TCounts"
        Me.TCounts.Size = New System.Drawing.Size(42, 39)
        Me.TCounts.TabIndex = 5
        Me.TCounts.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTip.SetToolTip(Me.TCounts, "Tube Counts")
        Me.TCounts.UseVisualStyleBackColor = False
        '
        'PhysProps
        '
        Me.PhysProps.BackColor = System.Drawing.Color.White
        Me.PhysProps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PhysProps.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhysProps.ForeColor = System.Drawing.Color.Black
        Me.PhysProps.Image = My.Resources.Resources.flask
        Me.PhysProps.Location = New System.Drawing.Point(9, 7)
        Me.PhysProps.Name = "PhysProps"
        Me.PhysProps.Size = New System.Drawing.Size(42, 39)
        Me.PhysProps.TabIndex = 2
        Me.PhysProps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.PhysProps, "Physical Properties Database")
        Me.PhysProps.UseVisualStyleBackColor = False
        '
        'Command12
        '
        Me.Command12.BackColor = System.Drawing.Color.White
        Me.Command12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command12.ForeColor = System.Drawing.Color.Black
        Me.Command12.Image = CType(resources.GetObject("Command12.Image"), System.Drawing.Image)
        Me.Command12.Location = New System.Drawing.Point(6, 142)
        Me.Command12.Name = "Command12"
        Me.Command12.Size = New System.Drawing.Size(42, 39)
        Me.Command12.TabIndex = 11
        Me.Command12.Text = "Uo"
        Me.ToolTip.SetToolTip(Me.Command12, "User Custom Overall Heat transfer coefficients database")
        Me.Command12.UseVisualStyleBackColor = False
        '
        'Command11
        '
        Me.Command11.BackColor = System.Drawing.Color.White
        Me.Command11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command11.ForeColor = System.Drawing.Color.Black
        Me.Command11.Image = CType(resources.GetObject("Command11.Image"), System.Drawing.Image)
        Me.Command11.Location = New System.Drawing.Point(6, 52)
        Me.Command11.Name = "Command11"
        Me.Command11.Size = New System.Drawing.Size(42, 39)
        Me.Command11.TabIndex = 9
        Me.Command11.Text = "Tube " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sizes"
        Me.ToolTip.SetToolTip(Me.Command11, "User Custom Tube Sizes Database")
        Me.Command11.UseVisualStyleBackColor = False
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.Color.White
        Me.Command10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command10.ForeColor = System.Drawing.Color.Black
        Me.Command10.Image = CType(resources.GetObject("Command10.Image"), System.Drawing.Image)
        Me.Command10.Location = New System.Drawing.Point(6, 97)
        Me.Command10.Name = "Command10"
        Me.Command10.Size = New System.Drawing.Size(42, 39)
        Me.Command10.TabIndex = 10
        Me.Command10.Text = "   Fluid"
        Me.ToolTip.SetToolTip(Me.Command10, "Use Custom Fluids Database")
        Me.Command10.UseVisualStyleBackColor = False
        '
        'UnitsConButton
        '
        Me.UnitsConButton.BackColor = System.Drawing.Color.White
        Me.UnitsConButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitsConButton.Image = My.Resources.Resources.units_converter
        Me.UnitsConButton.Location = New System.Drawing.Point(5, 296)
        Me.UnitsConButton.Name = "UnitsConButton"
        Me.UnitsConButton.Size = New System.Drawing.Size(40, 39)
        Me.UnitsConButton.TabIndex = 11
        Me.ToolTip.SetToolTip(Me.UnitsConButton, "Units Converter")
        Me.UnitsConButton.UseVisualStyleBackColor = False
        '
        'Command19
        '
        Me.Command19.BackgroundImage = CType(resources.GetObject("Command19.BackgroundImage"), System.Drawing.Image)
        Me.Command19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Command19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command19.Location = New System.Drawing.Point(5, 187)
        Me.Command19.Name = "Command19"
        Me.Command19.Size = New System.Drawing.Size(40, 39)
        Me.Command19.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.Command19, "Pumping Power Calculator")
        Me.Command19.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = My.Resources.Resources.gear_in
        Me.Button1.Location = New System.Drawing.Point(5, 358)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 39)
        Me.Button1.TabIndex = 10
        Me.ToolTip.SetToolTip(Me.Button1, "Settings")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ImpxlsBtn
        '
        Me.ImpxlsBtn.BackgroundImage = My.Resources.Resources.excels
        Me.ImpxlsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ImpxlsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImpxlsBtn.Location = New System.Drawing.Point(5, 143)
        Me.ImpxlsBtn.Name = "ImpxlsBtn"
        Me.ImpxlsBtn.Size = New System.Drawing.Size(40, 39)
        Me.ImpxlsBtn.TabIndex = 9
        Me.ToolTip.SetToolTip(Me.ImpxlsBtn, "Import from MsExcel")
        Me.ImpxlsBtn.UseVisualStyleBackColor = True
        '
        'ImpxmlBtn
        '
        Me.ImpxmlBtn.BackColor = System.Drawing.Color.White
        Me.ImpxmlBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImpxmlBtn.ForeColor = System.Drawing.Color.Black
        Me.ImpxmlBtn.Image = My.Resources.Resources.XML
        Me.ImpxmlBtn.Location = New System.Drawing.Point(5, 98)
        Me.ImpxmlBtn.Name = "ImpxmlBtn"
        Me.ImpxmlBtn.Size = New System.Drawing.Size(39, 39)
        Me.ImpxmlBtn.TabIndex = 8
        Me.ImpxmlBtn.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.ImpxmlBtn, "Import Properties")
        Me.ImpxmlBtn.UseVisualStyleBackColor = False
        '
        'unitsbutton
        '
        Me.unitsbutton.BackColor = System.Drawing.Color.White
        Me.unitsbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.unitsbutton.Image = My.Resources.Resources.unitsimage
        Me.unitsbutton.Location = New System.Drawing.Point(5, 51)
        Me.unitsbutton.Name = "unitsbutton"
        Me.unitsbutton.Size = New System.Drawing.Size(40, 39)
        Me.unitsbutton.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.unitsbutton, "Measurement Units")
        Me.unitsbutton.UseVisualStyleBackColor = False
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.Color.White
        Me.Command6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command6.Image = My.Resources.Resources.door_out
        Me.Command6.Location = New System.Drawing.Point(5, 493)
        Me.Command6.Name = "Command6"
        Me.Command6.Size = New System.Drawing.Size(40, 39)
        Me.Command6.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.Command6, "Exit Software")
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.Color.White
        Me.Command4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command4.Image = My.Resources.Resources.help
        Me.Command4.Location = New System.Drawing.Point(6, 448)
        Me.Command4.Name = "Command4"
        Me.Command4.Size = New System.Drawing.Size(40, 39)
        Me.Command4.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.Command4, "Open Help File")
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.Color.White
        Me.Command5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command5.Image = My.Resources.Resources.information
        Me.Command5.Location = New System.Drawing.Point(6, 403)
        Me.Command5.Name = "Command5"
        Me.Command5.Size = New System.Drawing.Size(40, 39)
        Me.Command5.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.Command5, "About This Software")
        Me.Command5.UseVisualStyleBackColor = False
        '
        'NewProjectButton
        '
        Me.NewProjectButton.BackColor = System.Drawing.Color.White
        Me.NewProjectButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewProjectButton.Image = My.Resources.Resources.NewDocument_32x32
        Me.NewProjectButton.Location = New System.Drawing.Point(5, 6)
        Me.NewProjectButton.Name = "NewProjectButton"
        Me.NewProjectButton.Size = New System.Drawing.Size(40, 39)
        Me.NewProjectButton.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.NewProjectButton, "New Project")
        Me.NewProjectButton.UseVisualStyleBackColor = False
        '
        'UserCorrelationsButton
        '
        Me.UserCorrelationsButton.BackColor = System.Drawing.Color.Purple
        Me.UserCorrelationsButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.UserCorrelationsButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.UserCorrelationsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserCorrelationsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserCorrelationsButton.ForeColor = System.Drawing.Color.White
        Me.UserCorrelationsButton.Location = New System.Drawing.Point(5, 232)
        Me.UserCorrelationsButton.Name = "UserCorrelationsButton"
        Me.UserCorrelationsButton.Size = New System.Drawing.Size(40, 39)
        Me.UserCorrelationsButton.TabIndex = 12
        Me.UserCorrelationsButton.Text = "Nu"
        Me.ToolTip.SetToolTip(Me.UserCorrelationsButton, "Add Nusselt Correlation")
        Me.UserCorrelationsButton.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.UserCorrelationsButton)
        Me.Panel1.Controls.Add(Me.UnitsConButton)
        Me.Panel1.Controls.Add(Me.Command19)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ImpxlsBtn)
        Me.Panel1.Controls.Add(Me.ImpxmlBtn)
        Me.Panel1.Controls.Add(Me.unitsbutton)
        Me.Panel1.Controls.Add(Me.Command6)
        Me.Panel1.Controls.Add(Me.Command4)
        Me.Panel1.Controls.Add(Me.Command5)
        Me.Panel1.Controls.Add(Me.NewProjectButton)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(49, 586)
        Me.Panel1.TabIndex = 9
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.hButton)
        Me.Panel2.Controls.Add(Me.KButton)
        Me.Panel2.Controls.Add(Me.StdPipeSizes)
        Me.Panel2.Controls.Add(Me.TCounts)
        Me.Panel2.Controls.Add(Me.UoButton)
        Me.Panel2.Controls.Add(Me.PhysProps)
        Me.Panel2.Controls.Add(Me.Foulingbtn)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(736, 49)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(57, 586)
        Me.Panel2.TabIndex = 29
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Command12)
        Me.GroupBox1.Controls.Add(Me.Command11)
        Me.GroupBox1.Controls.Add(Me.Command10)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 367)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(51, 216)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.user_green
        Me.PictureBox2.Location = New System.Drawing.Point(12, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'LogListBox
        '
        Me.LogListBox.BackColor = System.Drawing.Color.SeaShell
        Me.LogListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogListBox.ForeColor = System.Drawing.Color.Black
        Me.LogListBox.FormattingEnabled = True
        Me.LogListBox.ItemHeight = 16
        Me.LogListBox.Location = New System.Drawing.Point(0, 0)
        Me.LogListBox.Name = "LogListBox"
        Me.LogListBox.Size = New System.Drawing.Size(531, 91)
        Me.LogListBox.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainer1.Location = New System.Drawing.Point(49, 544)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.LogListBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(687, 91)
        Me.SplitContainer1.SplitterDistance = 531
        Me.SplitContainer1.TabIndex = 38
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(152, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        '
        'BUYNOWToolStripMenuItem
        '
        Me.BUYNOWToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GarreTorComToolStripMenuItem, Me.GarreTorNetToolStripMenuItem, Me.HeatExchangersSoftwarecomToolStripMenuItem})
        Me.BUYNOWToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.BUYNOWToolStripMenuItem.Name = "BUYNOWToolStripMenuItem"
        Me.BUYNOWToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.BUYNOWToolStripMenuItem.Text = "BUY NOW"
        '
        'GarreTorComToolStripMenuItem
        '
        Me.GarreTorComToolStripMenuItem.Name = "GarreTorComToolStripMenuItem"
        Me.GarreTorComToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.GarreTorComToolStripMenuItem.Text = "garretor.com"
        '
        'GarreTorNetToolStripMenuItem
        '
        Me.GarreTorNetToolStripMenuItem.Name = "GarreTorNetToolStripMenuItem"
        Me.GarreTorNetToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.GarreTorNetToolStripMenuItem.Text = "garretor.net"
        '
        'HeatExchangersSoftwarecomToolStripMenuItem
        '
        Me.HeatExchangersSoftwarecomToolStripMenuItem.Name = "HeatExchangersSoftwarecomToolStripMenuItem"
        Me.HeatExchangersSoftwarecomToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.HeatExchangersSoftwarecomToolStripMenuItem.Text = "hx-store.example"
        '
        'SoftwareMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(793, 657)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "SoftwareMainForm"
        Me.Text = "Shell & Tube Heat Exchnger Design - Version 3.3.0.0 - DEMO VERSION"
        Me.ToolTip.SetToolTip(Me, "View Units")
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrawingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NewProjectButton As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Command6 As System.Windows.Forms.Button
    Friend WithEvents Command4 As System.Windows.Forms.Button
    Friend WithEvents Command5 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents unitsbutton As System.Windows.Forms.Button
    Friend WithEvents Command19 As System.Windows.Forms.Button
    Friend WithEvents Command12 As System.Windows.Forms.Button
    Friend WithEvents Command10 As System.Windows.Forms.Button
    Friend WithEvents Command11 As System.Windows.Forms.Button
    Friend WithEvents StdPipeSizes As System.Windows.Forms.Button
    Friend WithEvents TCounts As System.Windows.Forms.Button
    Friend WithEvents UoButton As System.Windows.Forms.Button
    Friend WithEvents Foulingbtn As System.Windows.Forms.Button
    Friend WithEvents PhysProps As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DesignRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RatingProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RatingProjectToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportFromToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportFromMsExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatabasesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhysicalPropertyEstimationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FoulingFactorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OverallHTCoefficientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandardTubeSizesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TubeCountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhyProDatabaseLocationSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComponentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TubeSizesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OverallHTCoefficientToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitGarreTorcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitGarreTornetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpxlsBtn As System.Windows.Forms.Button
    Friend WithEvents ImpxmlBtn As System.Windows.Forms.Button
    Friend WithEvents LogListBox As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents KButton As System.Windows.Forms.Button
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents hButton As System.Windows.Forms.Button
    Friend WithEvents HeatTransferCoefficientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaterialThermalConductivityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BWGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitGarreTororgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsConButton As System.Windows.Forms.Button
    Friend WithEvents UnitsConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserCorrelationsButton As System.Windows.Forms.Button
    Friend WithEvents NusseltNumberCorrelationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BUYNOWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GarreTorComToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GarreTorNetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatExchangersSoftwarecomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
