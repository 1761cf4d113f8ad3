<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uo))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.OptionUS = New System.Windows.Forms.RadioButton()
        Me.OptionSI = New System.Windows.Forms.RadioButton()
        Me.OverallHTransferCoeffUnitLabel = New System.Windows.Forms.Label()
        Me.OverallHTtxtFields = New System.Windows.Forms.TextBox()
        Me.NametxtFields = New System.Windows.Forms.TextBox()
        Me.txtFields1 = New System.Windows.Forms.TextBox()
        Me.lblLabels4 = New System.Windows.Forms.Label()
        Me.lblLabels3 = New System.Windows.Forms.Label()
        Me.lblLabels2 = New System.Windows.Forms.Label()
        Me.lblLabels1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LoadButton)
        Me.GroupBox1.Controls.Add(Me.OptionUS)
        Me.GroupBox1.Controls.Add(Me.OptionSI)
        Me.GroupBox1.Controls.Add(Me.OverallHTransferCoeffUnitLabel)
        Me.GroupBox1.Controls.Add(Me.OverallHTtxtFields)
        Me.GroupBox1.Controls.Add(Me.NametxtFields)
        Me.GroupBox1.Controls.Add(Me.txtFields1)
        Me.GroupBox1.Controls.Add(Me.lblLabels4)
        Me.GroupBox1.Controls.Add(Me.lblLabels3)
        Me.GroupBox1.Controls.Add(Me.lblLabels2)
        Me.GroupBox1.Controls.Add(Me.lblLabels1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(406, 145)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        '
        'LoadButton
        '
        Me.LoadButton.Location = New System.Drawing.Point(361, 116)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(39, 23)
        Me.LoadButton.TabIndex = 24
        Me.LoadButton.Text = "Load"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'OptionUS
        '
        Me.OptionUS.AutoSize = True
        Me.OptionUS.Location = New System.Drawing.Point(237, 50)
        Me.OptionUS.Name = "OptionUS"
        Me.OptionUS.Size = New System.Drawing.Size(67, 17)
        Me.OptionUS.TabIndex = 17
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
        Me.OptionSI.TabIndex = 16
        Me.OptionSI.TabStop = True
        Me.OptionSI.Text = "SI Units"
        Me.OptionSI.UseVisualStyleBackColor = True
        '
        'OverallHTransferCoeffUnitLabel
        '
        Me.OverallHTransferCoeffUnitLabel.AutoSize = True
        Me.OverallHTransferCoeffUnitLabel.Location = New System.Drawing.Point(287, 100)
        Me.OverallHTransferCoeffUnitLabel.Name = "OverallHTransferCoeffUnitLabel"
        Me.OverallHTransferCoeffUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.OverallHTransferCoeffUnitLabel.TabIndex = 11
        Me.OverallHTransferCoeffUnitLabel.Text = "-"
        '
        'OverallHTtxtFields
        '
        Me.OverallHTtxtFields.Location = New System.Drawing.Point(167, 97)
        Me.OverallHTtxtFields.Name = "OverallHTtxtFields"
        Me.OverallHTtxtFields.Size = New System.Drawing.Size(114, 20)
        Me.OverallHTtxtFields.TabIndex = 10
        Me.OverallHTtxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NametxtFields
        '
        Me.NametxtFields.Location = New System.Drawing.Point(167, 71)
        Me.NametxtFields.Name = "NametxtFields"
        Me.NametxtFields.Size = New System.Drawing.Size(114, 20)
        Me.NametxtFields.TabIndex = 9
        Me.NametxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFields1
        '
        Me.txtFields1.Location = New System.Drawing.Point(44, 19)
        Me.txtFields1.Name = "txtFields1"
        Me.txtFields1.Size = New System.Drawing.Size(237, 20)
        Me.txtFields1.TabIndex = 7
        Me.txtFields1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFields1, "Enter a Unique File name identifier")
        '
        'lblLabels4
        '
        Me.lblLabels4.AutoSize = True
        Me.lblLabels4.Location = New System.Drawing.Point(17, 104)
        Me.lblLabels4.Name = "lblLabels4"
        Me.lblLabels4.Size = New System.Drawing.Size(111, 13)
        Me.lblLabels4.TabIndex = 3
        Me.lblLabels4.Text = "Overall Heat Transfer:"
        '
        'lblLabels3
        '
        Me.lblLabels3.AutoSize = True
        Me.lblLabels3.Location = New System.Drawing.Point(17, 78)
        Me.lblLabels3.Name = "lblLabels3"
        Me.lblLabels3.Size = New System.Drawing.Size(38, 13)
        Me.lblLabels3.TabIndex = 2
        Me.lblLabels3.Text = "Name:"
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
        'SearchButton
        '
        Me.SearchButton.Image = My.Resources.zoom_in
        Me.SearchButton.Location = New System.Drawing.Point(269, 21)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(37, 23)
        Me.SearchButton.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.SearchButton, "Search List")
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 157)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(310, 199)
        Me.ListBox1.TabIndex = 21
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdDelete)
        Me.GroupBox6.Controls.Add(Me.Button10)
        Me.GroupBox6.Controls.Add(Me.AddButton)
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Controls.Add(Me.PictureBox1)
        Me.GroupBox6.Location = New System.Drawing.Point(322, 157)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(90, 267)
        Me.GroupBox6.TabIndex = 22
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
        Me.Button2.Location = New System.Drawing.Point(16, 211)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 44)
        Me.Button2.TabIndex = 12
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(30, 168)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 31)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.SeaShell
        Me.GroupBox2.Controls.Add(Me.SearchButton)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 364)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(310, 60)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 23)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(257, 20)
        Me.TextBox7.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(292, 427)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 20)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "Demo Version"
        '
        'Uo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(419, 452)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Uo"
        Me.Text = "Overall Heat Transfer Coefficient database"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OverallHTtxtFields As System.Windows.Forms.TextBox
    Friend WithEvents NametxtFields As System.Windows.Forms.TextBox
    Friend WithEvents txtFields1 As System.Windows.Forms.TextBox
    Friend WithEvents lblLabels4 As System.Windows.Forms.Label
    Friend WithEvents lblLabels3 As System.Windows.Forms.Label
    Friend WithEvents lblLabels2 As System.Windows.Forms.Label
    Friend WithEvents lblLabels1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents OverallHTransferCoeffUnitLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents OptionUS As System.Windows.Forms.RadioButton
    Friend WithEvents OptionSI As System.Windows.Forms.RadioButton
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents Label18 As Label
End Class
