<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class exportdatasheet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(exportdatasheet))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.commentstxt = New System.Windows.Forms.TextBox()
        Me.Commandexportxls = New System.Windows.Forms.Button()
        Me.exportdatasheetbtn = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.T_MolWtTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.S_MolWtTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.xlsRadioButton = New System.Windows.Forms.RadioButton()
        Me.xlsxRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Extra information / Comments / Holds"
        '
        'commentstxt
        '
        Me.commentstxt.Location = New System.Drawing.Point(9, 99)
        Me.commentstxt.Multiline = True
        Me.commentstxt.Name = "commentstxt"
        Me.commentstxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.commentstxt.Size = New System.Drawing.Size(447, 210)
        Me.commentstxt.TabIndex = 1
        '
        'Commandexportxls
        '
        Me.Commandexportxls.BackgroundImage = CType(resources.GetObject("Commandexportxls.BackgroundImage"), System.Drawing.Image)
        Me.Commandexportxls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Commandexportxls.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commandexportxls.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Commandexportxls.Location = New System.Drawing.Point(387, 11)
        Me.Commandexportxls.Name = "Commandexportxls"
        Me.Commandexportxls.Size = New System.Drawing.Size(69, 50)
        Me.Commandexportxls.TabIndex = 2
        Me.Commandexportxls.Text = "MsExcel Datasheet"
        Me.Commandexportxls.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTip1.SetToolTip(Me.Commandexportxls, "Export To MsExcel Datasheet")
        Me.Commandexportxls.UseVisualStyleBackColor = True
        '
        'exportdatasheetbtn
        '
        Me.exportdatasheetbtn.BackgroundImage = CType(resources.GetObject("exportdatasheetbtn.BackgroundImage"), System.Drawing.Image)
        Me.exportdatasheetbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.exportdatasheetbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exportdatasheetbtn.Location = New System.Drawing.Point(387, 43)
        Me.exportdatasheetbtn.Name = "exportdatasheetbtn"
        Me.exportdatasheetbtn.Size = New System.Drawing.Size(69, 50)
        Me.exportdatasheetbtn.TabIndex = 3
        Me.exportdatasheetbtn.Text = "Datasheet"
        Me.exportdatasheetbtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.exportdatasheetbtn, "Export to Software Datasheet")
        Me.exportdatasheetbtn.UseVisualStyleBackColor = True
        '
        'CloseBtn
        '
        Me.CloseBtn.BackgroundImage = CType(resources.GetObject("CloseBtn.BackgroundImage"), System.Drawing.Image)
        Me.CloseBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CloseBtn.Location = New System.Drawing.Point(399, 410)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(69, 50)
        Me.CloseBtn.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.CloseBtn, "Close")
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Molecular weights"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Shell Side"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_MolWtTextBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.exportdatasheetbtn)
        Me.GroupBox1.Controls.Add(Me.S_MolWtTextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.commentstxt)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(462, 319)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Extra Optional Information"
        '
        'T_MolWtTextBox
        '
        Me.T_MolWtTextBox.Location = New System.Drawing.Point(276, 49)
        Me.T_MolWtTextBox.Name = "T_MolWtTextBox"
        Me.T_MolWtTextBox.Size = New System.Drawing.Size(59, 20)
        Me.T_MolWtTextBox.TabIndex = 9
        Me.T_MolWtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(193, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Tube Side"
        '
        'S_MolWtTextBox
        '
        Me.S_MolWtTextBox.Location = New System.Drawing.Point(87, 49)
        Me.S_MolWtTextBox.Name = "S_MolWtTextBox"
        Me.S_MolWtTextBox.Size = New System.Drawing.Size(59, 20)
        Me.S_MolWtTextBox.TabIndex = 7
        Me.S_MolWtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.xlsRadioButton)
        Me.GroupBox2.Controls.Add(Me.xlsxRadioButton)
        Me.GroupBox2.Controls.Add(Me.Commandexportxls)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 337)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(462, 67)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ms Excel Export Settings (If Exporting to Excel Datasheet)"
        '
        'xlsRadioButton
        '
        Me.xlsRadioButton.AutoSize = True
        Me.xlsRadioButton.Location = New System.Drawing.Point(196, 21)
        Me.xlsRadioButton.Name = "xlsRadioButton"
        Me.xlsRadioButton.Size = New System.Drawing.Size(113, 17)
        Me.xlsRadioButton.TabIndex = 1
        Me.xlsRadioButton.TabStop = True
        Me.xlsRadioButton.Text = "MsExcel 97 - 2003"
        Me.xlsRadioButton.UseVisualStyleBackColor = True
        '
        'xlsxRadioButton
        '
        Me.xlsxRadioButton.AutoSize = True
        Me.xlsxRadioButton.Checked = True
        Me.xlsxRadioButton.Location = New System.Drawing.Point(9, 21)
        Me.xlsxRadioButton.Name = "xlsxRadioButton"
        Me.xlsxRadioButton.Size = New System.Drawing.Size(147, 17)
        Me.xlsxRadioButton.TabIndex = 0
        Me.xlsxRadioButton.TabStop = True
        Me.xlsxRadioButton.Text = "MsExcel 2007 and Higher"
        Me.xlsxRadioButton.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(17, 437)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 20)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "Demo Version"
        '
        'exportdatasheet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(481, 466)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CloseBtn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "exportdatasheet"
        Me.Text = "Export to Datasheet"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents commentstxt As System.Windows.Forms.TextBox
    Friend WithEvents Commandexportxls As System.Windows.Forms.Button
    Friend WithEvents exportdatasheetbtn As System.Windows.Forms.Button
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_MolWtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents S_MolWtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents xlsxRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents xlsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
