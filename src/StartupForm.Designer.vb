<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartupForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartupForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LoadRatingRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadDesignRadioButton = New System.Windows.Forms.RadioButton()
        Me.NewRatingRadioButton = New System.Windows.Forms.RadioButton()
        Me.NewDesignRadioButton = New System.Windows.Forms.RadioButton()
        Me.CasesCheckBox = New System.Windows.Forms.CheckBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.USOption = New System.Windows.Forms.RadioButton()
        Me.SIOption = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ExamplesComboBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LoadRatingRadioButton)
        Me.GroupBox1.Controls.Add(Me.LoadDesignRadioButton)
        Me.GroupBox1.Controls.Add(Me.NewRatingRadioButton)
        Me.GroupBox1.Controls.Add(Me.NewDesignRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(545, 78)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mode"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(224, 9)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton1.TabIndex = 6
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Select.."
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, (CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle)), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(319, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Rating"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, (CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle)), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Design"
        '
        'LoadRatingRadioButton
        '
        Me.LoadRatingRadioButton.AutoCheck = False
        Me.LoadRatingRadioButton.AutoSize = True
        Me.LoadRatingRadioButton.Location = New System.Drawing.Point(322, 55)
        Me.LoadRatingRadioButton.Name = "LoadRatingRadioButton"
        Me.LoadRatingRadioButton.Size = New System.Drawing.Size(139, 17)
        Me.LoadRatingRadioButton.TabIndex = 3
        Me.LoadRatingRadioButton.Text = "Load an Existing Project"
        Me.LoadRatingRadioButton.UseVisualStyleBackColor = True
        '
        'LoadDesignRadioButton
        '
        Me.LoadDesignRadioButton.AutoCheck = False
        Me.LoadDesignRadioButton.AutoSize = True
        Me.LoadDesignRadioButton.Location = New System.Drawing.Point(17, 55)
        Me.LoadDesignRadioButton.Name = "LoadDesignRadioButton"
        Me.LoadDesignRadioButton.Size = New System.Drawing.Size(139, 17)
        Me.LoadDesignRadioButton.TabIndex = 1
        Me.LoadDesignRadioButton.Text = "Load an Existing Project"
        Me.LoadDesignRadioButton.UseVisualStyleBackColor = True
        '
        'NewRatingRadioButton
        '
        Me.NewRatingRadioButton.AutoCheck = False
        Me.NewRatingRadioButton.AutoSize = True
        Me.NewRatingRadioButton.Location = New System.Drawing.Point(322, 32)
        Me.NewRatingRadioButton.Name = "NewRatingRadioButton"
        Me.NewRatingRadioButton.Size = New System.Drawing.Size(117, 17)
        Me.NewRatingRadioButton.TabIndex = 2
        Me.NewRatingRadioButton.Text = "Create New Project"
        Me.NewRatingRadioButton.UseVisualStyleBackColor = True
        '
        'NewDesignRadioButton
        '
        Me.NewDesignRadioButton.AutoCheck = False
        Me.NewDesignRadioButton.AutoSize = True
        Me.NewDesignRadioButton.Location = New System.Drawing.Point(17, 32)
        Me.NewDesignRadioButton.Name = "NewDesignRadioButton"
        Me.NewDesignRadioButton.Size = New System.Drawing.Size(117, 17)
        Me.NewDesignRadioButton.TabIndex = 0
        Me.NewDesignRadioButton.Text = "Create New Project"
        Me.NewDesignRadioButton.UseVisualStyleBackColor = True
        '
        'CasesCheckBox
        '
        Me.CasesCheckBox.AutoSize = True
        Me.CasesCheckBox.Location = New System.Drawing.Point(334, 327)
        Me.CasesCheckBox.Name = "CasesCheckBox"
        Me.CasesCheckBox.Size = New System.Drawing.Size(94, 17)
        Me.CasesCheckBox.TabIndex = 2
        Me.CasesCheckBox.Text = "Multiple Cases"
        Me.CasesCheckBox.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(82, 10)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(475, 62)
        Me.TitleLabel.TabIndex = 31
        Me.TitleLabel.Text = "Shell and Tube Heat Exchanger Design " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(S&&THex)"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.USOption)
        Me.GroupBox3.Controls.Add(Me.SIOption)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 252)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(545, 57)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Units of Measurement"
        '
        'USOption
        '
        Me.USOption.AutoCheck = False
        Me.USOption.AutoSize = True
        Me.USOption.Location = New System.Drawing.Point(322, 28)
        Me.USOption.Name = "USOption"
        Me.USOption.Size = New System.Drawing.Size(110, 17)
        Me.USOption.TabIndex = 1
        Me.USOption.Text = "English (US) Units"
        Me.USOption.UseVisualStyleBackColor = True
        '
        'SIOption
        '
        Me.SIOption.AutoCheck = False
        Me.SIOption.AutoSize = True
        Me.SIOption.Checked = True
        Me.SIOption.Location = New System.Drawing.Point(17, 28)
        Me.SIOption.Name = "SIOption"
        Me.SIOption.Size = New System.Drawing.Size(62, 17)
        Me.SIOption.TabIndex = 0
        Me.SIOption.TabStop = True
        Me.SIOption.Text = "SI Units"
        Me.SIOption.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(509, 315)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 39)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "GO"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Location = New System.Drawing.Point(4, 56)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 44
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.vendorsoft-net.example"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(4, 38)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 43
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.vendorsoft.example"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(3, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(428, 26)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Copyright © 2003 - 2018 by Sample Author  MSc. BEng Chemical Engineering AMIChemE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vendorsoft Engineering Soft" & _
    "ware"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = Global.IxdaVo.My.Resources.Resources.logo
        Me.PictureBox2.Location = New System.Drawing.Point(3, 93)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(92, 42)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 45
        Me.PictureBox2.TabStop = False
        '
        'CloseButton
        '
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(12, 315)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(48, 39)
        Me.CloseButton.TabIndex = 41
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.IxdaVo.My.Resources.Resources.STHex
        Me.PictureBox1.Location = New System.Drawing.Point(7, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(69, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(101, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 32)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Demo Version" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V3.3.0.0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.IxdaVo.My.Resources.Resources.hex
        Me.PictureBox3.Location = New System.Drawing.Point(197, 18)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(367, 117)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 47
        Me.PictureBox3.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LinkLabel5)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 363)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(568, 141)
        Me.Panel1.TabIndex = 48
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(3, 76)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(188, 13)
        Me.LinkLabel5.TabIndex = 48
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "https://hx-tools.example"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ExamplesComboBox)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(545, 77)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Demo Example"
        '
        'ExamplesComboBox
        '
        Me.ExamplesComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExamplesComboBox.ForeColor = System.Drawing.Color.Maroon
        Me.ExamplesComboBox.FormattingEnabled = True
        Me.ExamplesComboBox.Items.AddRange(New Object() {"Example 1 - Oil Exchanger - Design Mode (SI Units)", "Example 2 - Oil Exchanger - Design Mode (English/US Units)", "Example 3 - Water Exchanger - Design Mode (SI Units)", "Example 4 - Water E" & _
                        "xchanger - Rating Mode (SI Units)", "Example 5 - Liquid Exchanger - Rating Mode (English/US Units)"})
        Me.ExamplesComboBox.Location = New System.Drawing.Point(17, 50)
        Me.ExamplesComboBox.Name = "ExamplesComboBox"
        Me.ExamplesComboBox.Size = New System.Drawing.Size(438, 21)
        Me.ExamplesComboBox.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(14, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(510, 30)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Demo Limitations: The Demo version of this product will only run any of the examp" & _
    "les below. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Some features have been limited. Software interface is locked to example selected"
        '
        'StartupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(568, 504)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.CasesCheckBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StartupForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LoadDesignRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NewDesignRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LoadRatingRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NewRatingRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents USOption As System.Windows.Forms.RadioButton
    Friend WithEvents SIOption As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents CasesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ExamplesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
