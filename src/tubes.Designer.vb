<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tubes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tubes))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.T_TubeArrangementTextbox = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LengthUnitLabel = New System.Windows.Forms.Label()
        Me.PitchUnitLabel = New System.Windows.Forms.Label()
        Me.ODUnitLabel = New System.Windows.Forms.Label()
        Me.TThicknessUnitLabel = New System.Windows.Forms.Label()
        Me.OptionUS = New System.Windows.Forms.RadioButton()
        Me.OptionSI = New System.Windows.Forms.RadioButton()
        Me.LenghtTextBox = New System.Windows.Forms.TextBox()
        Me.PitchTextBox = New System.Windows.Forms.TextBox()
        Me.ODTextBox = New System.Windows.Forms.TextBox()
        Me.TThicknessTextBox = New System.Windows.Forms.TextBox()
        Me.BWGTextBox = New System.Windows.Forms.TextBox()
        Me.txtFields1 = New System.Windows.Forms.TextBox()
        Me.lblLabels7 = New System.Windows.Forms.Label()
        Me.lblLabels6 = New System.Windows.Forms.Label()
        Me.lblLabels5 = New System.Windows.Forms.Label()
        Me.lblLabels4 = New System.Windows.Forms.Label()
        Me.lblLabels3 = New System.Windows.Forms.Label()
        Me.lblLabels2 = New System.Windows.Forms.Label()
        Me.lblLabels1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.AddButton = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.LoadtoDesignModeRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadtoRateRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_TubeArrangementTextbox)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.LengthUnitLabel)
        Me.GroupBox1.Controls.Add(Me.PitchUnitLabel)
        Me.GroupBox1.Controls.Add(Me.ODUnitLabel)
        Me.GroupBox1.Controls.Add(Me.TThicknessUnitLabel)
        Me.GroupBox1.Controls.Add(Me.OptionUS)
        Me.GroupBox1.Controls.Add(Me.OptionSI)
        Me.GroupBox1.Controls.Add(Me.LenghtTextBox)
        Me.GroupBox1.Controls.Add(Me.PitchTextBox)
        Me.GroupBox1.Controls.Add(Me.ODTextBox)
        Me.GroupBox1.Controls.Add(Me.TThicknessTextBox)
        Me.GroupBox1.Controls.Add(Me.BWGTextBox)
        Me.GroupBox1.Controls.Add(Me.txtFields1)
        Me.GroupBox1.Controls.Add(Me.lblLabels7)
        Me.GroupBox1.Controls.Add(Me.lblLabels6)
        Me.GroupBox1.Controls.Add(Me.lblLabels5)
        Me.GroupBox1.Controls.Add(Me.lblLabels4)
        Me.GroupBox1.Controls.Add(Me.lblLabels3)
        Me.GroupBox1.Controls.Add(Me.lblLabels2)
        Me.GroupBox1.Controls.Add(Me.lblLabels1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 230)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'T_TubeArrangementTextbox
        '
        Me.T_TubeArrangementTextbox.FormattingEnabled = True
        Me.T_TubeArrangementTextbox.Items.AddRange(New Object() {"Square", "Triangular"})
        Me.T_TubeArrangementTextbox.Location = New System.Drawing.Point(167, 201)
        Me.T_TubeArrangementTextbox.Name = "T_TubeArrangementTextbox"
        Me.T_TubeArrangementTextbox.Size = New System.Drawing.Size(114, 21)
        Me.T_TubeArrangementTextbox.TabIndex = 33
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(19, 204)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 13)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Tube Arrangement"
        '
        'LengthUnitLabel
        '
        Me.LengthUnitLabel.AutoSize = True
        Me.LengthUnitLabel.Location = New System.Drawing.Point(287, 182)
        Me.LengthUnitLabel.Name = "LengthUnitLabel"
        Me.LengthUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.LengthUnitLabel.TabIndex = 19
        Me.LengthUnitLabel.Text = "-"
        '
        'PitchUnitLabel
        '
        Me.PitchUnitLabel.AutoSize = True
        Me.PitchUnitLabel.Location = New System.Drawing.Point(287, 152)
        Me.PitchUnitLabel.Name = "PitchUnitLabel"
        Me.PitchUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.PitchUnitLabel.TabIndex = 18
        Me.PitchUnitLabel.Text = "-"
        '
        'ODUnitLabel
        '
        Me.ODUnitLabel.AutoSize = True
        Me.ODUnitLabel.Location = New System.Drawing.Point(287, 130)
        Me.ODUnitLabel.Name = "ODUnitLabel"
        Me.ODUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ODUnitLabel.TabIndex = 17
        Me.ODUnitLabel.Text = "-"
        '
        'TThicknessUnitLabel
        '
        Me.TThicknessUnitLabel.AutoSize = True
        Me.TThicknessUnitLabel.Location = New System.Drawing.Point(287, 104)
        Me.TThicknessUnitLabel.Name = "TThicknessUnitLabel"
        Me.TThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.TThicknessUnitLabel.TabIndex = 16
        Me.TThicknessUnitLabel.Text = "-"
        '
        'OptionUS
        '
        Me.OptionUS.AutoSize = True
        Me.OptionUS.Location = New System.Drawing.Point(237, 50)
        Me.OptionUS.Name = "OptionUS"
        Me.OptionUS.Size = New System.Drawing.Size(67, 17)
        Me.OptionUS.TabIndex = 15
        Me.OptionUS.TabStop = True
        Me.OptionUS.Text = "US Units"
        Me.OptionUS.UseVisualStyleBackColor = True
        '
        'OptionSI
        '
        Me.OptionSI.AutoSize = True
        Me.OptionSI.Location = New System.Drawing.Point(167, 50)
        Me.OptionSI.Name = "OptionSI"
        Me.OptionSI.Size = New System.Drawing.Size(62, 17)
        Me.OptionSI.TabIndex = 14
        Me.OptionSI.TabStop = True
        Me.OptionSI.Text = "SI Units"
        Me.OptionSI.UseVisualStyleBackColor = True
        '
        'LenghtTextBox
        '
        Me.LenghtTextBox.Location = New System.Drawing.Point(167, 175)
        Me.LenghtTextBox.Name = "LenghtTextBox"
        Me.LenghtTextBox.Size = New System.Drawing.Size(114, 20)
        Me.LenghtTextBox.TabIndex = 13
        Me.LenghtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PitchTextBox
        '
        Me.PitchTextBox.Location = New System.Drawing.Point(167, 149)
        Me.PitchTextBox.Name = "PitchTextBox"
        Me.PitchTextBox.Size = New System.Drawing.Size(114, 20)
        Me.PitchTextBox.TabIndex = 12
        Me.PitchTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ODTextBox
        '
        Me.ODTextBox.Location = New System.Drawing.Point(167, 123)
        Me.ODTextBox.Name = "ODTextBox"
        Me.ODTextBox.Size = New System.Drawing.Size(114, 20)
        Me.ODTextBox.TabIndex = 11
        Me.ODTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TThicknessTextBox
        '
        Me.TThicknessTextBox.Location = New System.Drawing.Point(167, 97)
        Me.TThicknessTextBox.Name = "TThicknessTextBox"
        Me.TThicknessTextBox.Size = New System.Drawing.Size(114, 20)
        Me.TThicknessTextBox.TabIndex = 10
        Me.TThicknessTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BWGTextBox
        '
        Me.BWGTextBox.Location = New System.Drawing.Point(167, 71)
        Me.BWGTextBox.Name = "BWGTextBox"
        Me.BWGTextBox.Size = New System.Drawing.Size(114, 20)
        Me.BWGTextBox.TabIndex = 9
        Me.BWGTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFields1
        '
        Me.txtFields1.Location = New System.Drawing.Point(44, 19)
        Me.txtFields1.Name = "txtFields1"
        Me.txtFields1.Size = New System.Drawing.Size(274, 20)
        Me.txtFields1.TabIndex = 7
        Me.txtFields1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFields1, "Enter a Unique File name identifier")
        '
        'lblLabels7
        '
        Me.lblLabels7.AutoSize = True
        Me.lblLabels7.Location = New System.Drawing.Point(19, 182)
        Me.lblLabels7.Name = "lblLabels7"
        Me.lblLabels7.Size = New System.Drawing.Size(43, 13)
        Me.lblLabels7.TabIndex = 6
        Me.lblLabels7.Text = "Length:"
        '
        'lblLabels6
        '
        Me.lblLabels6.AutoSize = True
        Me.lblLabels6.Location = New System.Drawing.Point(19, 156)
        Me.lblLabels6.Name = "lblLabels6"
        Me.lblLabels6.Size = New System.Drawing.Size(34, 13)
        Me.lblLabels6.TabIndex = 5
        Me.lblLabels6.Text = "Pitch:"
        '
        'lblLabels5
        '
        Me.lblLabels5.AutoSize = True
        Me.lblLabels5.Location = New System.Drawing.Point(17, 130)
        Me.lblLabels5.Name = "lblLabels5"
        Me.lblLabels5.Size = New System.Drawing.Size(91, 13)
        Me.lblLabels5.TabIndex = 4
        Me.lblLabels5.Text = "Outside Diameter:"
        '
        'lblLabels4
        '
        Me.lblLabels4.AutoSize = True
        Me.lblLabels4.Location = New System.Drawing.Point(17, 104)
        Me.lblLabels4.Name = "lblLabels4"
        Me.lblLabels4.Size = New System.Drawing.Size(87, 13)
        Me.lblLabels4.TabIndex = 3
        Me.lblLabels4.Text = "Tube Thickness:"
        '
        'lblLabels3
        '
        Me.lblLabels3.AutoSize = True
        Me.lblLabels3.Location = New System.Drawing.Point(17, 78)
        Me.lblLabels3.Name = "lblLabels3"
        Me.lblLabels3.Size = New System.Drawing.Size(36, 13)
        Me.lblLabels3.TabIndex = 2
        Me.lblLabels3.Text = "BWG:"
        '
        'lblLabels2
        '
        Me.lblLabels2.AutoSize = True
        Me.lblLabels2.Location = New System.Drawing.Point(17, 52)
        Me.lblLabels2.Name = "lblLabels2"
        Me.lblLabels2.Size = New System.Drawing.Size(112, 13)
        Me.lblLabels2.TabIndex = 1
        Me.lblLabels2.Text = "Unit of measurements:"
        '
        'lblLabels1
        '
        Me.lblLabels1.AutoSize = True
        Me.lblLabels1.Location = New System.Drawing.Point(17, 22)
        Me.lblLabels1.Name = "lblLabels1"
        Me.lblLabels1.Size = New System.Drawing.Size(21, 13)
        Me.lblLabels1.TabIndex = 0
        Me.lblLabels1.Text = "ID:"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.SeaShell
        Me.GroupBox4.Controls.Add(Me.SearchButton)
        Me.GroupBox4.Controls.Add(Me.TextBox7)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(437, 225)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(229, 60)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Search"
        '
        'SearchButton
        '
        Me.SearchButton.Image = Global.IxdaVo.My.Resources.Resources.zoom_in
        Me.SearchButton.Location = New System.Drawing.Point(186, 23)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchButton.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.SearchButton, "Search List")
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 23)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(174, 20)
        Me.TextBox7.TabIndex = 2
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
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdDelete)
        Me.GroupBox6.Controls.Add(Me.Button10)
        Me.GroupBox6.Controls.Add(Me.AddButton)
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Location = New System.Drawing.Point(341, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(90, 274)
        Me.GroupBox6.TabIndex = 6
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
        Me.Button2.Location = New System.Drawing.Point(15, 223)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 44)
        Me.Button2.TabIndex = 12
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(437, 20)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(229, 199)
        Me.ListBox1.TabIndex = 15
        '
        'LoadtoDesignModeRadioButton
        '
        Me.LoadtoDesignModeRadioButton.AutoSize = True
        Me.LoadtoDesignModeRadioButton.Location = New System.Drawing.Point(12, 248)
        Me.LoadtoDesignModeRadioButton.Name = "LoadtoDesignModeRadioButton"
        Me.LoadtoDesignModeRadioButton.Size = New System.Drawing.Size(127, 17)
        Me.LoadtoDesignModeRadioButton.TabIndex = 16
        Me.LoadtoDesignModeRadioButton.TabStop = True
        Me.LoadtoDesignModeRadioButton.Text = "Load to Design Mode"
        Me.LoadtoDesignModeRadioButton.UseVisualStyleBackColor = True
        '
        'LoadtoRateRadioButton
        '
        Me.LoadtoRateRadioButton.AutoSize = True
        Me.LoadtoRateRadioButton.Location = New System.Drawing.Point(12, 274)
        Me.LoadtoRateRadioButton.Name = "LoadtoRateRadioButton"
        Me.LoadtoRateRadioButton.Size = New System.Drawing.Size(125, 17)
        Me.LoadtoRateRadioButton.TabIndex = 17
        Me.LoadtoRateRadioButton.TabStop = True
        Me.LoadtoRateRadioButton.Text = "Load to Rating Mode"
        Me.LoadtoRateRadioButton.UseVisualStyleBackColor = True
        '
        'LoadButton
        '
        Me.LoadButton.Location = New System.Drawing.Point(147, 258)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(39, 23)
        Me.LoadButton.TabIndex = 18
        Me.LoadButton.Text = "Load"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(213, 271)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 20)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "Demo Version"
        '
        'tubes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(678, 295)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.LoadButton)
        Me.Controls.Add(Me.LoadtoRateRadioButton)
        Me.Controls.Add(Me.LoadtoDesignModeRadioButton)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "tubes"
        Me.Text = "Tubes Database"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblLabels1 As Label
    Friend WithEvents lblLabels3 As Label
    Friend WithEvents lblLabels2 As Label
    Friend WithEvents lblLabels4 As Label
    Friend WithEvents lblLabels5 As Label
    Friend WithEvents lblLabels6 As Label
    Friend WithEvents lblLabels7 As Label
    Friend WithEvents LenghtTextBox As TextBox
    Friend WithEvents PitchTextBox As TextBox
    Friend WithEvents ODTextBox As TextBox
    Friend WithEvents TThicknessTextBox As TextBox
    Friend WithEvents BWGTextBox As TextBox
    Friend WithEvents txtFields1 As TextBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents AddButton As Button
    Friend WithEvents OptionUS As RadioButton
    Friend WithEvents OptionSI As RadioButton
    Friend WithEvents cmdDelete As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents LengthUnitLabel As Label
    Friend WithEvents PitchUnitLabel As Label
    Friend WithEvents ODUnitLabel As Label
    Friend WithEvents TThicknessUnitLabel As Label
    Friend WithEvents LoadtoDesignModeRadioButton As RadioButton
    Friend WithEvents LoadtoRateRadioButton As RadioButton
    Friend WithEvents LoadButton As Button
    Friend WithEvents SearchButton As Button
    Friend WithEvents T_TubeArrangementTextbox As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label18 As Label
End Class
