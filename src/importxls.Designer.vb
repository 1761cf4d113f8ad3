<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class importxls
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(importxls))
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.importquestionLabel = New System.Windows.Forms.Label()
        Me.Command8 = New System.Windows.Forms.Button()
        Me.importcloseButton = New System.Windows.Forms.Button()
        Me.importvaluesButton = New System.Windows.Forms.Button()
        Me.importsaecellrefButton = New System.Windows.Forms.Button()
        Me.impportloadcellsrefButton = New System.Windows.Forms.Button()
        Me.Importtab1nextButton = New System.Windows.Forms.Button()
        Me.importbrowseButton = New System.Windows.Forms.Button()
        Me.DesignOption = New System.Windows.Forms.RadioButton()
        Me.RateOption = New System.Windows.Forms.RadioButton()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TP1 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FileTextBox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.USRadioButton = New System.Windows.Forms.RadioButton()
        Me.SheetnameTextBox = New System.Windows.Forms.TextBox()
        Me.SIRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TP2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FluidBLabel = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.kunit = New System.Windows.Forms.Label()
        Me.FluidALabel = New System.Windows.Forms.Label()
        Me.foulingunit = New System.Windows.Forms.Label()
        Me.enthunit = New System.Windows.Forms.Label()
        Me.viscunits = New System.Windows.Forms.Label()
        Me.cpunit = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.viscosityunit = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.denunit = New System.Windows.Forms.Label()
        Me.B_DenCellTextBox = New System.Windows.Forms.TextBox()
        Me.Tinunit = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Toutunit = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.B_DenTextBox = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.A_ViscWCellTextBox = New System.Windows.Forms.TextBox()
        Me.B_ViscCellTextBox = New System.Windows.Forms.TextBox()
        Me.A_ViscWTextBox = New System.Windows.Forms.TextBox()
        Me.B_CPCellTextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.B_ViscWCellTextBox = New System.Windows.Forms.TextBox()
        Me.B_KCellTextBox = New System.Windows.Forms.TextBox()
        Me.A_EnthCellTextBox = New System.Windows.Forms.TextBox()
        Me.A_EnthTextBox = New System.Windows.Forms.TextBox()
        Me.B_EnthCellTextBox = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.B_FoulingCellTextBox = New System.Windows.Forms.TextBox()
        Me.B_KTextBox = New System.Windows.Forms.TextBox()
        Me.A_ToutCellTextBox = New System.Windows.Forms.TextBox()
        Me.A_ToutTextBox = New System.Windows.Forms.TextBox()
        Me.B_EnthTextBox = New System.Windows.Forms.TextBox()
        Me.A_TinCellTextBox = New System.Windows.Forms.TextBox()
        Me.A_TinTextBox = New System.Windows.Forms.TextBox()
        Me.B_ViscTextBox = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.B_CPTextBox = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.B_ToutCellTextBox = New System.Windows.Forms.TextBox()
        Me.B_ViscWTextBox = New System.Windows.Forms.TextBox()
        Me.A_NameCellTextBox = New System.Windows.Forms.TextBox()
        Me.B_ToutTextBox = New System.Windows.Forms.TextBox()
        Me.A_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.B_TinCellTextBox = New System.Windows.Forms.TextBox()
        Me.B_FoulingTextBox = New System.Windows.Forms.TextBox()
        Me.A_FoulingTextBox = New System.Windows.Forms.TextBox()
        Me.B_TinTextBox = New System.Windows.Forms.TextBox()
        Me.A_DenTextBox = New System.Windows.Forms.TextBox()
        Me.A_ViscTextBox = New System.Windows.Forms.TextBox()
        Me.A_KTextBox = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.B_NameTextBox = New System.Windows.Forms.TextBox()
        Me.A_CPTextBox = New System.Windows.Forms.TextBox()
        Me.B_NameCellTextBox = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.A_FoulingCellTextBox = New System.Windows.Forms.TextBox()
        Me.A_DenCellTextBox = New System.Windows.Forms.TextBox()
        Me.A_ViscCellTextBox = New System.Windows.Forms.TextBox()
        Me.A_KCellTextBox = New System.Windows.Forms.TextBox()
        Me.A_CPCellTextBox = New System.Windows.Forms.TextBox()
        Me.OpenExcelFile = New System.Windows.Forms.OpenFileDialog()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TP1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TP2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'importquestionLabel
        '
        Me.importquestionLabel.AutoSize = True
        Me.importquestionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importquestionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.importquestionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.importquestionLabel.Location = New System.Drawing.Point(579, 41)
        Me.importquestionLabel.Name = "importquestionLabel"
        Me.importquestionLabel.Size = New System.Drawing.Size(32, 33)
        Me.importquestionLabel.TabIndex = 116
        Me.importquestionLabel.Text = "?"
        Me.ToolTip1.SetToolTip(Me.importquestionLabel, resources.GetString("importquestionLabel.ToolTip"))
        '
        'Command8
        '
        Me.Command8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command8.ForeColor = System.Drawing.Color.Black
        Me.Command8.Image = My.Resources.Resources.application_view_columns
        Me.Command8.Location = New System.Drawing.Point(535, 360)
        Me.Command8.Name = "Command8"
        Me.Command8.Size = New System.Drawing.Size(50, 50)
        Me.Command8.TabIndex = 17
        Me.Command8.Text = "Load Values"
        Me.ToolTip1.SetToolTip(Me.Command8, "Load Values")
        Me.Command8.UseVisualStyleBackColor = True
        '
        'importcloseButton
        '
        Me.importcloseButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importcloseButton.ForeColor = System.Drawing.Color.Black
        Me.importcloseButton.Image = My.Resources.Resources.cross
        Me.importcloseButton.Location = New System.Drawing.Point(557, 465)
        Me.importcloseButton.Name = "importcloseButton"
        Me.importcloseButton.Size = New System.Drawing.Size(50, 50)
        Me.importcloseButton.TabIndex = 73
        Me.ToolTip1.SetToolTip(Me.importcloseButton, "Close window")
        Me.importcloseButton.UseVisualStyleBackColor = False
        '
        'importvaluesButton
        '
        Me.importvaluesButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importvaluesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.importvaluesButton.ForeColor = System.Drawing.Color.Black
        Me.importvaluesButton.Image = My.Resources.Resources.document_import
        Me.importvaluesButton.Location = New System.Drawing.Point(122, 360)
        Me.importvaluesButton.Name = "importvaluesButton"
        Me.importvaluesButton.Size = New System.Drawing.Size(50, 50)
        Me.importvaluesButton.TabIndex = 132
        Me.importvaluesButton.Text = "Import"
        Me.importvaluesButton.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTip1.SetToolTip(Me.importvaluesButton, "Import values")
        Me.importvaluesButton.UseVisualStyleBackColor = False
        '
        'importsaecellrefButton
        '
        Me.importsaecellrefButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importsaecellrefButton.ForeColor = System.Drawing.Color.Black
        Me.importsaecellrefButton.Image = My.Resources.Resources.disk
        Me.importsaecellrefButton.Location = New System.Drawing.Point(66, 360)
        Me.importsaecellrefButton.Name = "importsaecellrefButton"
        Me.importsaecellrefButton.Size = New System.Drawing.Size(50, 50)
        Me.importsaecellrefButton.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.importsaecellrefButton, "Save Cell References")
        Me.importsaecellrefButton.UseVisualStyleBackColor = False
        '
        'impportloadcellsrefButton
        '
        Me.impportloadcellsrefButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.impportloadcellsrefButton.ForeColor = System.Drawing.Color.Black
        Me.impportloadcellsrefButton.Image = My.Resources.Resources.folder_vertical_open
        Me.impportloadcellsrefButton.Location = New System.Drawing.Point(10, 360)
        Me.impportloadcellsrefButton.Name = "impportloadcellsrefButton"
        Me.impportloadcellsrefButton.Size = New System.Drawing.Size(50, 50)
        Me.impportloadcellsrefButton.TabIndex = 127
        Me.ToolTip1.SetToolTip(Me.impportloadcellsrefButton, "Load Saved Cell References")
        Me.impportloadcellsrefButton.UseVisualStyleBackColor = False
        '
        'Importtab1nextButton
        '
        Me.Importtab1nextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importtab1nextButton.Image = CType(resources.GetObject("Importtab1nextButton.Image"), System.Drawing.Image)
        Me.Importtab1nextButton.Location = New System.Drawing.Point(525, 376)
        Me.Importtab1nextButton.Name = "Importtab1nextButton"
        Me.Importtab1nextButton.Size = New System.Drawing.Size(66, 43)
        Me.Importtab1nextButton.TabIndex = 136
        Me.Importtab1nextButton.Text = "Next"
        Me.Importtab1nextButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Importtab1nextButton, "Next")
        Me.Importtab1nextButton.UseVisualStyleBackColor = True
        '
        'importbrowseButton
        '
        Me.importbrowseButton.Image = CType(resources.GetObject("importbrowseButton.Image"), System.Drawing.Image)
        Me.importbrowseButton.Location = New System.Drawing.Point(351, 15)
        Me.importbrowseButton.Name = "importbrowseButton"
        Me.importbrowseButton.Size = New System.Drawing.Size(45, 35)
        Me.importbrowseButton.TabIndex = 127
        Me.ToolTip1.SetToolTip(Me.importbrowseButton, "Browse")
        Me.importbrowseButton.UseVisualStyleBackColor = True
        '
        'DesignOption
        '
        Me.DesignOption.AutoSize = True
        Me.DesignOption.Checked = True
        Me.DesignOption.Location = New System.Drawing.Point(17, 317)
        Me.DesignOption.Name = "DesignOption"
        Me.DesignOption.Size = New System.Drawing.Size(180, 17)
        Me.DesignOption.TabIndex = 1
        Me.DesignOption.TabStop = True
        Me.DesignOption.Text = "Importing Values to Design mode"
        Me.DesignOption.UseVisualStyleBackColor = True
        '
        'RateOption
        '
        Me.RateOption.AutoSize = True
        Me.RateOption.Location = New System.Drawing.Point(17, 340)
        Me.RateOption.Name = "RateOption"
        Me.RateOption.Size = New System.Drawing.Size(176, 17)
        Me.RateOption.TabIndex = 0
        Me.RateOption.Text = "Impoting Values to Rating Mode"
        Me.RateOption.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TP1)
        Me.TabControl1.Controls.Add(Me.TP2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(611, 451)
        Me.TabControl1.TabIndex = 140
        '
        'TP1
        '
        Me.TP1.BackColor = System.Drawing.Color.White
        Me.TP1.Controls.Add(Me.Label17)
        Me.TP1.Controls.Add(Me.Importtab1nextButton)
        Me.TP1.Controls.Add(Me.Label5)
        Me.TP1.Controls.Add(Me.DesignOption)
        Me.TP1.Controls.Add(Me.GroupBox1)
        Me.TP1.Controls.Add(Me.RateOption)
        Me.TP1.Controls.Add(Me.Label1)
        Me.TP1.Location = New System.Drawing.Point(4, 22)
        Me.TP1.Name = "TP1"
        Me.TP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TP1.Size = New System.Drawing.Size(603, 425)
        Me.TP1.TabIndex = 0
        Me.TP1.Text = "File Location"
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(6, 258)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(571, 46)
        Me.Label17.TabIndex = 137
        Me.Label17.Text = "Please check that your units of measurement is set and the values you imported ar" & _
    "e converted to the correct units before you import."
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(117, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(256, 70)
        Me.Label5.TabIndex = 135
        Me.Label5.Text = "1- Browse to select file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2- Ensure that Sheet " & _
    "Name is correct. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3- Enter the Sheet Cell No. " & _
    "(eg. A1 or D3). " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4- Click the import button."
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.importbrowseButton)
        Me.GroupBox1.Controls.Add(Me.FileTextBox)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.importquestionLabel)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.USRadioButton)
        Me.GroupBox1.Controls.Add(Me.SheetnameTextBox)
        Me.GroupBox1.Controls.Add(Me.SIRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(557, 107)
        Me.GroupBox1.TabIndex = 134
        Me.GroupBox1.TabStop = False
        '
        'FileTextBox
        '
        Me.FileTextBox.Location = New System.Drawing.Point(136, 15)
        Me.FileTextBox.Multiline = True
        Me.FileTextBox.Name = "FileTextBox"
        Me.FileTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FileTextBox.Size = New System.Drawing.Size(209, 59)
        Me.FileTextBox.TabIndex = 74
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(13, 85)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 13)
        Me.Label30.TabIndex = 123
        Me.Label30.Text = "Sheet Name"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(10, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 17)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "MsExcel File Location"
        '
        'USRadioButton
        '
        Me.USRadioButton.AutoSize = True
        Me.USRadioButton.ForeColor = System.Drawing.Color.Black
        Me.USRadioButton.Location = New System.Drawing.Point(481, 42)
        Me.USRadioButton.Name = "USRadioButton"
        Me.USRadioButton.Size = New System.Drawing.Size(67, 17)
        Me.USRadioButton.TabIndex = 126
        Me.USRadioButton.Text = "US Units"
        Me.USRadioButton.UseVisualStyleBackColor = True
        '
        'SheetnameTextBox
        '
        Me.SheetnameTextBox.BackColor = System.Drawing.Color.Ivory
        Me.SheetnameTextBox.Location = New System.Drawing.Point(136, 81)
        Me.SheetnameTextBox.Name = "SheetnameTextBox"
        Me.SheetnameTextBox.Size = New System.Drawing.Size(79, 20)
        Me.SheetnameTextBox.TabIndex = 124
        Me.SheetnameTextBox.Text = "Sheet1"
        '
        'SIRadioButton
        '
        Me.SIRadioButton.AutoSize = True
        Me.SIRadioButton.ForeColor = System.Drawing.Color.Black
        Me.SIRadioButton.Location = New System.Drawing.Point(481, 19)
        Me.SIRadioButton.Name = "SIRadioButton"
        Me.SIRadioButton.Size = New System.Drawing.Size(62, 17)
        Me.SIRadioButton.TabIndex = 125
        Me.SIRadioButton.Text = "SI Units"
        Me.SIRadioButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(30, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(444, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This feature will allow you to import physical properties from Microsoft Excel. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mi" & _
    "crosoft Excel must be installed on your computer for this to work."
        '
        'TP2
        '
        Me.TP2.Controls.Add(Me.GroupBox4)
        Me.TP2.Location = New System.Drawing.Point(4, 22)
        Me.TP2.Name = "TP2"
        Me.TP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TP2.Size = New System.Drawing.Size(603, 425)
        Me.TP2.TabIndex = 2
        Me.TP2.Text = "Imported Data"
        Me.TP2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.FluidBLabel)
        Me.GroupBox4.Controls.Add(Me.importvaluesButton)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.kunit)
        Me.GroupBox4.Controls.Add(Me.FluidALabel)
        Me.GroupBox4.Controls.Add(Me.foulingunit)
        Me.GroupBox4.Controls.Add(Me.impportloadcellsrefButton)
        Me.GroupBox4.Controls.Add(Me.enthunit)
        Me.GroupBox4.Controls.Add(Me.importsaecellrefButton)
        Me.GroupBox4.Controls.Add(Me.viscunits)
        Me.GroupBox4.Controls.Add(Me.Command8)
        Me.GroupBox4.Controls.Add(Me.cpunit)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.viscosityunit)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.denunit)
        Me.GroupBox4.Controls.Add(Me.B_DenCellTextBox)
        Me.GroupBox4.Controls.Add(Me.Tinunit)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.Toutunit)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.B_DenTextBox)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.A_ViscWCellTextBox)
        Me.GroupBox4.Controls.Add(Me.B_ViscCellTextBox)
        Me.GroupBox4.Controls.Add(Me.A_ViscWTextBox)
        Me.GroupBox4.Controls.Add(Me.B_CPCellTextBox)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.B_ViscWCellTextBox)
        Me.GroupBox4.Controls.Add(Me.B_KCellTextBox)
        Me.GroupBox4.Controls.Add(Me.A_EnthCellTextBox)
        Me.GroupBox4.Controls.Add(Me.A_EnthTextBox)
        Me.GroupBox4.Controls.Add(Me.B_EnthCellTextBox)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.B_FoulingCellTextBox)
        Me.GroupBox4.Controls.Add(Me.B_KTextBox)
        Me.GroupBox4.Controls.Add(Me.A_ToutCellTextBox)
        Me.GroupBox4.Controls.Add(Me.A_ToutTextBox)
        Me.GroupBox4.Controls.Add(Me.B_EnthTextBox)
        Me.GroupBox4.Controls.Add(Me.A_TinCellTextBox)
        Me.GroupBox4.Controls.Add(Me.A_TinTextBox)
        Me.GroupBox4.Controls.Add(Me.B_ViscTextBox)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.B_CPTextBox)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.B_ToutCellTextBox)
        Me.GroupBox4.Controls.Add(Me.B_ViscWTextBox)
        Me.GroupBox4.Controls.Add(Me.A_NameCellTextBox)
        Me.GroupBox4.Controls.Add(Me.B_ToutTextBox)
        Me.GroupBox4.Controls.Add(Me.A_NameTextBox)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.B_TinCellTextBox)
        Me.GroupBox4.Controls.Add(Me.B_FoulingTextBox)
        Me.GroupBox4.Controls.Add(Me.A_FoulingTextBox)
        Me.GroupBox4.Controls.Add(Me.B_TinTextBox)
        Me.GroupBox4.Controls.Add(Me.A_DenTextBox)
        Me.GroupBox4.Controls.Add(Me.A_ViscTextBox)
        Me.GroupBox4.Controls.Add(Me.A_KTextBox)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.B_NameTextBox)
        Me.GroupBox4.Controls.Add(Me.A_CPTextBox)
        Me.GroupBox4.Controls.Add(Me.B_NameCellTextBox)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.A_FoulingCellTextBox)
        Me.GroupBox4.Controls.Add(Me.A_DenCellTextBox)
        Me.GroupBox4.Controls.Add(Me.A_ViscCellTextBox)
        Me.GroupBox4.Controls.Add(Me.A_KCellTextBox)
        Me.GroupBox4.Controls.Add(Me.A_CPCellTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(591, 416)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'FluidBLabel
        '
        Me.FluidBLabel.AutoSize = True
        Me.FluidBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidBLabel.Location = New System.Drawing.Point(405, 56)
        Me.FluidBLabel.Name = "FluidBLabel"
        Me.FluidBLabel.Size = New System.Drawing.Size(23, 13)
        Me.FluidBLabel.TabIndex = 213
        Me.FluidBLabel.Text = "----"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(119, 29)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(31, 13)
        Me.Label52.TabIndex = 207
        Me.Label52.Text = "Units"
        '
        'kunit
        '
        Me.kunit.AutoSize = True
        Me.kunit.ForeColor = System.Drawing.Color.Black
        Me.kunit.Location = New System.Drawing.Point(127, 182)
        Me.kunit.Name = "kunit"
        Me.kunit.Size = New System.Drawing.Size(10, 13)
        Me.kunit.TabIndex = 160
        Me.kunit.Text = "-"
        '
        'FluidALabel
        '
        Me.FluidALabel.AutoSize = True
        Me.FluidALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidALabel.Location = New System.Drawing.Point(209, 56)
        Me.FluidALabel.Name = "FluidALabel"
        Me.FluidALabel.Size = New System.Drawing.Size(23, 13)
        Me.FluidALabel.TabIndex = 212
        Me.FluidALabel.Text = "----"
        '
        'foulingunit
        '
        Me.foulingunit.AutoSize = True
        Me.foulingunit.ForeColor = System.Drawing.Color.Black
        Me.foulingunit.Location = New System.Drawing.Point(127, 312)
        Me.foulingunit.Name = "foulingunit"
        Me.foulingunit.Size = New System.Drawing.Size(10, 13)
        Me.foulingunit.TabIndex = 161
        Me.foulingunit.Text = "-"
        '
        'enthunit
        '
        Me.enthunit.AutoSize = True
        Me.enthunit.ForeColor = System.Drawing.Color.Black
        Me.enthunit.Location = New System.Drawing.Point(127, 156)
        Me.enthunit.Name = "enthunit"
        Me.enthunit.Size = New System.Drawing.Size(10, 13)
        Me.enthunit.TabIndex = 162
        Me.enthunit.Text = "-"
        '
        'viscunits
        '
        Me.viscunits.AutoSize = True
        Me.viscunits.ForeColor = System.Drawing.Color.Black
        Me.viscunits.Location = New System.Drawing.Point(127, 234)
        Me.viscunits.Name = "viscunits"
        Me.viscunits.Size = New System.Drawing.Size(10, 13)
        Me.viscunits.TabIndex = 163
        Me.viscunits.Text = "-"
        '
        'cpunit
        '
        Me.cpunit.AutoSize = True
        Me.cpunit.ForeColor = System.Drawing.Color.Black
        Me.cpunit.Location = New System.Drawing.Point(127, 208)
        Me.cpunit.Name = "cpunit"
        Me.cpunit.Size = New System.Drawing.Size(10, 13)
        Me.cpunit.TabIndex = 164
        Me.cpunit.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(407, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 26)
        Me.Label3.TabIndex = 211
        Me.Label3.Text = "Fluid B" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Imported value"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'viscosityunit
        '
        Me.viscosityunit.AutoSize = True
        Me.viscosityunit.ForeColor = System.Drawing.Color.Black
        Me.viscosityunit.Location = New System.Drawing.Point(127, 260)
        Me.viscosityunit.Name = "viscosityunit"
        Me.viscosityunit.Size = New System.Drawing.Size(10, 13)
        Me.viscosityunit.TabIndex = 165
        Me.viscosityunit.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(510, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 26)
        Me.Label4.TabIndex = 210
        Me.Label4.Text = "Fluid B " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cell Reference"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'denunit
        '
        Me.denunit.AutoSize = True
        Me.denunit.ForeColor = System.Drawing.Color.Black
        Me.denunit.Location = New System.Drawing.Point(127, 286)
        Me.denunit.Name = "denunit"
        Me.denunit.Size = New System.Drawing.Size(10, 13)
        Me.denunit.TabIndex = 166
        Me.denunit.Text = "-"
        '
        'B_DenCellTextBox
        '
        Me.B_DenCellTextBox.Location = New System.Drawing.Point(530, 283)
        Me.B_DenCellTextBox.Name = "B_DenCellTextBox"
        Me.B_DenCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_DenCellTextBox.TabIndex = 152
        Me.B_DenCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tinunit
        '
        Me.Tinunit.AutoSize = True
        Me.Tinunit.ForeColor = System.Drawing.Color.Black
        Me.Tinunit.Location = New System.Drawing.Point(127, 104)
        Me.Tinunit.Name = "Tinunit"
        Me.Tinunit.Size = New System.Drawing.Size(10, 13)
        Me.Tinunit.TabIndex = 193
        Me.Tinunit.Text = "-"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(207, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 26)
        Me.Label53.TabIndex = 208
        Me.Label53.Text = "Fluid A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Imported value"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Toutunit
        '
        Me.Toutunit.AutoSize = True
        Me.Toutunit.ForeColor = System.Drawing.Color.Black
        Me.Toutunit.Location = New System.Drawing.Point(127, 130)
        Me.Toutunit.Name = "Toutunit"
        Me.Toutunit.Size = New System.Drawing.Size(10, 13)
        Me.Toutunit.TabIndex = 199
        Me.Toutunit.Text = "-"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(7, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(55, 13)
        Me.Label54.TabIndex = 209
        Me.Label54.Text = "Parameter"
        '
        'B_DenTextBox
        '
        Me.B_DenTextBox.Location = New System.Drawing.Point(409, 283)
        Me.B_DenTextBox.Name = "B_DenTextBox"
        Me.B_DenTextBox.Size = New System.Drawing.Size(90, 20)
        Me.B_DenTextBox.TabIndex = 151
        Me.B_DenTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(305, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(77, 26)
        Me.Label55.TabIndex = 206
        Me.Label55.Text = "Fluid A " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cell Reference"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_ViscWCellTextBox
        '
        Me.A_ViscWCellTextBox.Location = New System.Drawing.Point(323, 257)
        Me.A_ViscWCellTextBox.Name = "A_ViscWCellTextBox"
        Me.A_ViscWCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_ViscWCellTextBox.TabIndex = 204
        Me.A_ViscWCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_ViscCellTextBox
        '
        Me.B_ViscCellTextBox.Location = New System.Drawing.Point(530, 231)
        Me.B_ViscCellTextBox.Name = "B_ViscCellTextBox"
        Me.B_ViscCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_ViscCellTextBox.TabIndex = 75
        Me.B_ViscCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_ViscWTextBox
        '
        Me.A_ViscWTextBox.Location = New System.Drawing.Point(210, 257)
        Me.A_ViscWTextBox.Name = "A_ViscWTextBox"
        Me.A_ViscWTextBox.Size = New System.Drawing.Size(90, 20)
        Me.A_ViscWTextBox.TabIndex = 203
        Me.A_ViscWTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_CPCellTextBox
        '
        Me.B_CPCellTextBox.Location = New System.Drawing.Point(530, 205)
        Me.B_CPCellTextBox.Name = "B_CPCellTextBox"
        Me.B_CPCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_CPCellTextBox.TabIndex = 76
        Me.B_CPCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(7, 264)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 13)
        Me.Label25.TabIndex = 202
        Me.Label25.Text = "Viscocity at Wall:"
        '
        'B_ViscWCellTextBox
        '
        Me.B_ViscWCellTextBox.Location = New System.Drawing.Point(530, 257)
        Me.B_ViscWCellTextBox.Name = "B_ViscWCellTextBox"
        Me.B_ViscWCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_ViscWCellTextBox.TabIndex = 81
        Me.B_ViscWCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_KCellTextBox
        '
        Me.B_KCellTextBox.Location = New System.Drawing.Point(530, 179)
        Me.B_KCellTextBox.Name = "B_KCellTextBox"
        Me.B_KCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_KCellTextBox.TabIndex = 146
        Me.B_KCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_EnthCellTextBox
        '
        Me.A_EnthCellTextBox.Location = New System.Drawing.Point(323, 153)
        Me.A_EnthCellTextBox.Name = "A_EnthCellTextBox"
        Me.A_EnthCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_EnthCellTextBox.TabIndex = 197
        Me.A_EnthCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_EnthTextBox
        '
        Me.A_EnthTextBox.Location = New System.Drawing.Point(212, 153)
        Me.A_EnthTextBox.Name = "A_EnthTextBox"
        Me.A_EnthTextBox.Size = New System.Drawing.Size(88, 20)
        Me.A_EnthTextBox.TabIndex = 195
        Me.A_EnthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_EnthCellTextBox
        '
        Me.B_EnthCellTextBox.Location = New System.Drawing.Point(530, 153)
        Me.B_EnthCellTextBox.Name = "B_EnthCellTextBox"
        Me.B_EnthCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_EnthCellTextBox.TabIndex = 145
        Me.B_EnthCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(6, 158)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 13)
        Me.Label31.TabIndex = 194
        Me.Label31.Text = "Enthalpy:"
        '
        'B_FoulingCellTextBox
        '
        Me.B_FoulingCellTextBox.Location = New System.Drawing.Point(530, 308)
        Me.B_FoulingCellTextBox.Name = "B_FoulingCellTextBox"
        Me.B_FoulingCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_FoulingCellTextBox.TabIndex = 83
        Me.B_FoulingCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_KTextBox
        '
        Me.B_KTextBox.Location = New System.Drawing.Point(409, 179)
        Me.B_KTextBox.Name = "B_KTextBox"
        Me.B_KTextBox.Size = New System.Drawing.Size(90, 20)
        Me.B_KTextBox.TabIndex = 144
        Me.B_KTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_ToutCellTextBox
        '
        Me.A_ToutCellTextBox.Location = New System.Drawing.Point(323, 127)
        Me.A_ToutCellTextBox.Name = "A_ToutCellTextBox"
        Me.A_ToutCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_ToutCellTextBox.TabIndex = 192
        Me.A_ToutCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_ToutTextBox
        '
        Me.A_ToutTextBox.Location = New System.Drawing.Point(212, 127)
        Me.A_ToutTextBox.Name = "A_ToutTextBox"
        Me.A_ToutTextBox.Size = New System.Drawing.Size(88, 20)
        Me.A_ToutTextBox.TabIndex = 191
        Me.A_ToutTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_EnthTextBox
        '
        Me.B_EnthTextBox.Location = New System.Drawing.Point(409, 153)
        Me.B_EnthTextBox.Name = "B_EnthTextBox"
        Me.B_EnthTextBox.Size = New System.Drawing.Size(90, 20)
        Me.B_EnthTextBox.TabIndex = 143
        Me.B_EnthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_TinCellTextBox
        '
        Me.A_TinCellTextBox.Location = New System.Drawing.Point(323, 101)
        Me.A_TinCellTextBox.Name = "A_TinCellTextBox"
        Me.A_TinCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_TinCellTextBox.TabIndex = 190
        Me.A_TinCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_TinTextBox
        '
        Me.A_TinTextBox.Location = New System.Drawing.Point(212, 101)
        Me.A_TinTextBox.Name = "A_TinTextBox"
        Me.A_TinTextBox.Size = New System.Drawing.Size(88, 20)
        Me.A_TinTextBox.TabIndex = 189
        Me.A_TinTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_ViscTextBox
        '
        Me.B_ViscTextBox.Location = New System.Drawing.Point(408, 231)
        Me.B_ViscTextBox.Name = "B_ViscTextBox"
        Me.B_ViscTextBox.Size = New System.Drawing.Size(91, 20)
        Me.B_ViscTextBox.TabIndex = 96
        Me.B_ViscTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(6, 107)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(93, 13)
        Me.Label33.TabIndex = 188
        Me.Label33.Text = "Inlet Temperature:"
        '
        'B_CPTextBox
        '
        Me.B_CPTextBox.Location = New System.Drawing.Point(409, 205)
        Me.B_CPTextBox.Name = "B_CPTextBox"
        Me.B_CPTextBox.Size = New System.Drawing.Size(90, 20)
        Me.B_CPTextBox.TabIndex = 97
        Me.B_CPTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(6, 132)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(101, 13)
        Me.Label34.TabIndex = 187
        Me.Label34.Text = "Outlet Temperature:"
        '
        'B_ToutCellTextBox
        '
        Me.B_ToutCellTextBox.Location = New System.Drawing.Point(530, 127)
        Me.B_ToutCellTextBox.Name = "B_ToutCellTextBox"
        Me.B_ToutCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_ToutCellTextBox.TabIndex = 140
        Me.B_ToutCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_ViscWTextBox
        '
        Me.B_ViscWTextBox.Location = New System.Drawing.Point(409, 257)
        Me.B_ViscWTextBox.Name = "B_ViscWTextBox"
        Me.B_ViscWTextBox.Size = New System.Drawing.Size(90, 20)
        Me.B_ViscWTextBox.TabIndex = 102
        Me.B_ViscWTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_NameCellTextBox
        '
        Me.A_NameCellTextBox.Location = New System.Drawing.Point(323, 75)
        Me.A_NameCellTextBox.Name = "A_NameCellTextBox"
        Me.A_NameCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_NameCellTextBox.TabIndex = 184
        Me.A_NameCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_ToutTextBox
        '
        Me.B_ToutTextBox.Location = New System.Drawing.Point(409, 127)
        Me.B_ToutTextBox.Name = "B_ToutTextBox"
        Me.B_ToutTextBox.Size = New System.Drawing.Size(90, 20)
        Me.B_ToutTextBox.TabIndex = 139
        Me.B_ToutTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_NameTextBox
        '
        Me.A_NameTextBox.Location = New System.Drawing.Point(212, 75)
        Me.A_NameTextBox.Name = "A_NameTextBox"
        Me.A_NameTextBox.Size = New System.Drawing.Size(88, 20)
        Me.A_NameTextBox.TabIndex = 183
        Me.A_NameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(6, 82)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 182
        Me.Label37.Text = "Name:"
        '
        'B_TinCellTextBox
        '
        Me.B_TinCellTextBox.Location = New System.Drawing.Point(530, 101)
        Me.B_TinCellTextBox.Name = "B_TinCellTextBox"
        Me.B_TinCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_TinCellTextBox.TabIndex = 137
        Me.B_TinCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_FoulingTextBox
        '
        Me.B_FoulingTextBox.Location = New System.Drawing.Point(409, 309)
        Me.B_FoulingTextBox.Name = "B_FoulingTextBox"
        Me.B_FoulingTextBox.Size = New System.Drawing.Size(90, 20)
        Me.B_FoulingTextBox.TabIndex = 104
        Me.B_FoulingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_FoulingTextBox
        '
        Me.A_FoulingTextBox.Location = New System.Drawing.Point(210, 309)
        Me.A_FoulingTextBox.Name = "A_FoulingTextBox"
        Me.A_FoulingTextBox.Size = New System.Drawing.Size(90, 20)
        Me.A_FoulingTextBox.TabIndex = 180
        Me.A_FoulingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_TinTextBox
        '
        Me.B_TinTextBox.Location = New System.Drawing.Point(409, 101)
        Me.B_TinTextBox.Name = "B_TinTextBox"
        Me.B_TinTextBox.Size = New System.Drawing.Size(90, 20)
        Me.B_TinTextBox.TabIndex = 136
        Me.B_TinTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_DenTextBox
        '
        Me.A_DenTextBox.Location = New System.Drawing.Point(210, 283)
        Me.A_DenTextBox.Name = "A_DenTextBox"
        Me.A_DenTextBox.Size = New System.Drawing.Size(90, 20)
        Me.A_DenTextBox.TabIndex = 179
        Me.A_DenTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_ViscTextBox
        '
        Me.A_ViscTextBox.Location = New System.Drawing.Point(210, 231)
        Me.A_ViscTextBox.Name = "A_ViscTextBox"
        Me.A_ViscTextBox.Size = New System.Drawing.Size(90, 20)
        Me.A_ViscTextBox.TabIndex = 177
        Me.A_ViscTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_KTextBox
        '
        Me.A_KTextBox.Location = New System.Drawing.Point(212, 179)
        Me.A_KTextBox.Name = "A_KTextBox"
        Me.A_KTextBox.Size = New System.Drawing.Size(88, 20)
        Me.A_KTextBox.TabIndex = 176
        Me.A_KTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(7, 212)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(118, 13)
        Me.Label38.TabIndex = 167
        Me.Label38.Text = "Specific Heat Capacity:"
        '
        'B_NameTextBox
        '
        Me.B_NameTextBox.Location = New System.Drawing.Point(409, 75)
        Me.B_NameTextBox.Name = "B_NameTextBox"
        Me.B_NameTextBox.Size = New System.Drawing.Size(90, 20)
        Me.B_NameTextBox.TabIndex = 130
        '
        'A_CPTextBox
        '
        Me.A_CPTextBox.Location = New System.Drawing.Point(212, 205)
        Me.A_CPTextBox.Name = "A_CPTextBox"
        Me.A_CPTextBox.Size = New System.Drawing.Size(88, 20)
        Me.A_CPTextBox.TabIndex = 175
        Me.A_CPTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_NameCellTextBox
        '
        Me.B_NameCellTextBox.Location = New System.Drawing.Point(530, 75)
        Me.B_NameCellTextBox.Name = "B_NameCellTextBox"
        Me.B_NameCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.B_NameCellTextBox.TabIndex = 131
        Me.B_NameCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 186)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(109, 13)
        Me.Label39.TabIndex = 154
        Me.Label39.Text = "Thermal Conductivity:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(7, 238)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(51, 13)
        Me.Label40.TabIndex = 157
        Me.Label40.Text = "Viscosity:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(6, 290)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(76, 13)
        Me.Label42.TabIndex = 156
        Me.Label42.Text = "Liquid Density:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(7, 316)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 13)
        Me.Label43.TabIndex = 159
        Me.Label43.Text = "Fouling Factor:"
        '
        'A_FoulingCellTextBox
        '
        Me.A_FoulingCellTextBox.Location = New System.Drawing.Point(323, 309)
        Me.A_FoulingCellTextBox.Name = "A_FoulingCellTextBox"
        Me.A_FoulingCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_FoulingCellTextBox.TabIndex = 173
        Me.A_FoulingCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_DenCellTextBox
        '
        Me.A_DenCellTextBox.Location = New System.Drawing.Point(323, 283)
        Me.A_DenCellTextBox.Name = "A_DenCellTextBox"
        Me.A_DenCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_DenCellTextBox.TabIndex = 172
        Me.A_DenCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_ViscCellTextBox
        '
        Me.A_ViscCellTextBox.Location = New System.Drawing.Point(323, 231)
        Me.A_ViscCellTextBox.Name = "A_ViscCellTextBox"
        Me.A_ViscCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_ViscCellTextBox.TabIndex = 170
        Me.A_ViscCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_KCellTextBox
        '
        Me.A_KCellTextBox.Location = New System.Drawing.Point(323, 179)
        Me.A_KCellTextBox.Name = "A_KCellTextBox"
        Me.A_KCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_KCellTextBox.TabIndex = 169
        Me.A_KCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_CPCellTextBox
        '
        Me.A_CPCellTextBox.Location = New System.Drawing.Point(323, 205)
        Me.A_CPCellTextBox.Name = "A_CPCellTextBox"
        Me.A_CPCellTextBox.Size = New System.Drawing.Size(35, 20)
        Me.A_CPCellTextBox.TabIndex = 168
        Me.A_CPCellTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(12, 487)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 24)
        Me.Label6.TabIndex = 141
        Me.Label6.Text = "Demo Version"
        '
        'importxls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(628, 520)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.importcloseButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "importxls"
        Me.Text = "Microsoft Excel Import Wizard"
        Me.TabControl1.ResumeLayout(False)
        Me.TP1.ResumeLayout(False)
        Me.TP1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TP2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DesignOption As System.Windows.Forms.RadioButton
    Friend WithEvents RateOption As System.Windows.Forms.RadioButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TP1 As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Importtab1nextButton As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents importquestionLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents USRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SheetnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SIRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents B_DenCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_DenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_KCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_EnthCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_KTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_EnthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_ToutCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_ToutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_TinCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_TinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_NameCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_FoulingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_ViscWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_CPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_ViscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_FoulingCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_ViscWCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_CPCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents B_ViscCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TP2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents A_ViscWCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_ViscWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Toutunit As System.Windows.Forms.Label
    Friend WithEvents A_EnthCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_EnthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Tinunit As System.Windows.Forms.Label
    Friend WithEvents A_ToutCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_ToutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_TinCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_TinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents A_NameCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents A_FoulingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_DenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_ViscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_KTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents A_CPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents A_FoulingCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_DenCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_ViscCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_KCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_CPCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents denunit As System.Windows.Forms.Label
    Friend WithEvents viscosityunit As System.Windows.Forms.Label
    Friend WithEvents cpunit As System.Windows.Forms.Label
    Friend WithEvents viscunits As System.Windows.Forms.Label
    Friend WithEvents enthunit As System.Windows.Forms.Label
    Friend WithEvents foulingunit As System.Windows.Forms.Label
    Friend WithEvents kunit As System.Windows.Forms.Label
    Friend WithEvents importcloseButton As System.Windows.Forms.Button
    Friend WithEvents importvaluesButton As System.Windows.Forms.Button
    Friend WithEvents importsaecellrefButton As System.Windows.Forms.Button
    Friend WithEvents impportloadcellsrefButton As System.Windows.Forms.Button
    Friend WithEvents Command8 As System.Windows.Forms.Button
    Friend WithEvents importbrowseButton As System.Windows.Forms.Button
    Friend WithEvents OpenExcelFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FluidBLabel As System.Windows.Forms.Label
    Friend WithEvents FluidALabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
