<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tubecounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tubecounts))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CountButton = New System.Windows.Forms.Button()
        Me.diameterunitLabel = New System.Windows.Forms.Label()
        Me.ShellIDComboBox = New System.Windows.Forms.ComboBox()
        Me.TubePassesComboBox = New System.Windows.Forms.ComboBox()
        Me.ODPitchComboBox = New System.Windows.Forms.ComboBox()
        Me.TubeOrientationComboBox = New System.Windows.Forms.ComboBox()
        Me.TEMARearHeadTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumberoftubesLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SIRadioButton = New System.Windows.Forms.RadioButton()
        Me.USRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.CountButton)
        Me.GroupBox1.Controls.Add(Me.diameterunitLabel)
        Me.GroupBox1.Controls.Add(Me.ShellIDComboBox)
        Me.GroupBox1.Controls.Add(Me.TubePassesComboBox)
        Me.GroupBox1.Controls.Add(Me.ODPitchComboBox)
        Me.GroupBox1.Controls.Add(Me.TubeOrientationComboBox)
        Me.GroupBox1.Controls.Add(Me.TEMARearHeadTypeComboBox)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.NumberoftubesLabel)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(503, 232)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Image = My.Resources.Resources.cross
        Me.Button1.Location = New System.Drawing.Point(391, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 16
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CountButton
        '
        Me.CountButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CountButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountButton.Image = My.Resources.Resources.calculator
        Me.CountButton.Location = New System.Drawing.Point(447, 176)
        Me.CountButton.Name = "CountButton"
        Me.CountButton.Size = New System.Drawing.Size(50, 50)
        Me.CountButton.TabIndex = 15
        Me.CountButton.UseVisualStyleBackColor = True
        '
        'diameterunitLabel
        '
        Me.diameterunitLabel.AutoSize = True
        Me.diameterunitLabel.Location = New System.Drawing.Point(469, 127)
        Me.diameterunitLabel.Name = "diameterunitLabel"
        Me.diameterunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.diameterunitLabel.TabIndex = 14
        Me.diameterunitLabel.Text = "-"
        '
        'ShellIDComboBox
        '
        Me.ShellIDComboBox.Enabled = False
        Me.ShellIDComboBox.FormattingEnabled = True
        Me.ShellIDComboBox.Location = New System.Drawing.Point(208, 124)
        Me.ShellIDComboBox.Name = "ShellIDComboBox"
        Me.ShellIDComboBox.Size = New System.Drawing.Size(255, 21)
        Me.ShellIDComboBox.TabIndex = 13
        '
        'TubePassesComboBox
        '
        Me.TubePassesComboBox.Enabled = False
        Me.TubePassesComboBox.FormattingEnabled = True
        Me.TubePassesComboBox.Location = New System.Drawing.Point(208, 97)
        Me.TubePassesComboBox.Name = "TubePassesComboBox"
        Me.TubePassesComboBox.Size = New System.Drawing.Size(255, 21)
        Me.TubePassesComboBox.TabIndex = 12
        '
        'ODPitchComboBox
        '
        Me.ODPitchComboBox.Enabled = False
        Me.ODPitchComboBox.FormattingEnabled = True
        Me.ODPitchComboBox.Location = New System.Drawing.Point(208, 70)
        Me.ODPitchComboBox.Name = "ODPitchComboBox"
        Me.ODPitchComboBox.Size = New System.Drawing.Size(255, 21)
        Me.ODPitchComboBox.TabIndex = 11
        '
        'TubeOrientationComboBox
        '
        Me.TubeOrientationComboBox.Enabled = False
        Me.TubeOrientationComboBox.FormattingEnabled = True
        Me.TubeOrientationComboBox.Items.AddRange(New Object() {"Square Pitch", "Triangular Pitch"})
        Me.TubeOrientationComboBox.Location = New System.Drawing.Point(208, 43)
        Me.TubeOrientationComboBox.Name = "TubeOrientationComboBox"
        Me.TubeOrientationComboBox.Size = New System.Drawing.Size(255, 21)
        Me.TubeOrientationComboBox.TabIndex = 10
        '
        'TEMARearHeadTypeComboBox
        '
        Me.TEMARearHeadTypeComboBox.FormattingEnabled = True
        Me.TEMARearHeadTypeComboBox.Items.AddRange(New Object() {"P", "S", "U", "L", "M"})
        Me.TEMARearHeadTypeComboBox.Location = New System.Drawing.Point(208, 16)
        Me.TEMARearHeadTypeComboBox.Name = "TEMARearHeadTypeComboBox"
        Me.TEMARearHeadTypeComboBox.Size = New System.Drawing.Size(255, 21)
        Me.TEMARearHeadTypeComboBox.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(256, 158)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Tubes"
        '
        'NumberoftubesLabel
        '
        Me.NumberoftubesLabel.AutoSize = True
        Me.NumberoftubesLabel.Location = New System.Drawing.Point(205, 158)
        Me.NumberoftubesLabel.Name = "NumberoftubesLabel"
        Me.NumberoftubesLabel.Size = New System.Drawing.Size(13, 13)
        Me.NumberoftubesLabel.TabIndex = 7
        Me.NumberoftubesLabel.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Number of Tubes"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Shell Internal Diameter"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(121, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Number of Tube Passes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(198, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Tube Outer Diameter (OD) and Pitch (Pt)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Tube Orientation"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "TEMA Rear Head Type"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SIRadioButton)
        Me.GroupBox2.Controls.Add(Me.USRadioButton)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(503, 50)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Units"
        '
        'SIRadioButton
        '
        Me.SIRadioButton.AutoSize = True
        Me.SIRadioButton.Location = New System.Drawing.Point(100, 19)
        Me.SIRadioButton.Name = "SIRadioButton"
        Me.SIRadioButton.Size = New System.Drawing.Size(62, 17)
        Me.SIRadioButton.TabIndex = 16
        Me.SIRadioButton.TabStop = True
        Me.SIRadioButton.Text = "SI Units"
        Me.SIRadioButton.UseVisualStyleBackColor = True
        '
        'USRadioButton
        '
        Me.USRadioButton.AutoSize = True
        Me.USRadioButton.Location = New System.Drawing.Point(10, 19)
        Me.USRadioButton.Name = "USRadioButton"
        Me.USRadioButton.Size = New System.Drawing.Size(67, 17)
        Me.USRadioButton.TabIndex = 15
        Me.USRadioButton.TabStop = True
        Me.USRadioButton.Text = "US Units"
        Me.USRadioButton.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(6, 204)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 20)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "Demo Version"
        '
        'tubecounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(527, 307)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "tubecounts"
        Me.Text = "Tube Counts"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CountButton As System.Windows.Forms.Button
    Friend WithEvents diameterunitLabel As System.Windows.Forms.Label
    Friend WithEvents ShellIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TubePassesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ODPitchComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TubeOrientationComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TEMARearHeadTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumberoftubesLabel As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SIRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents USRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
