<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class exportxls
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(exportxls))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RatingModeCheck = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.xlsRadioButton = New System.Windows.Forms.RadioButton()
        Me.xlsxRadioButton = New System.Windows.Forms.RadioButton()
        Me.csvRadioButton = New System.Windows.Forms.RadioButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FilenameTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Export summary of results"
        '
        'RatingModeCheck
        '
        Me.RatingModeCheck.AutoSize = True
        Me.RatingModeCheck.Enabled = False
        Me.RatingModeCheck.ForeColor = System.Drawing.Color.DarkRed
        Me.RatingModeCheck.Location = New System.Drawing.Point(12, 143)
        Me.RatingModeCheck.Name = "RatingModeCheck"
        Me.RatingModeCheck.Size = New System.Drawing.Size(120, 17)
        Me.RatingModeCheck.TabIndex = 3
        Me.RatingModeCheck.Text = "Rating Mode Active"
        Me.RatingModeCheck.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackgroundImage = CType(resources.GetObject("Command1.BackgroundImage"), System.Drawing.Image)
        Me.Command1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.Color.Green
        Me.Command1.Location = New System.Drawing.Point(302, 12)
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(50, 50)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "Export"
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTip1.SetToolTip(Me.Command1, "Export")
        Me.Command1.UseVisualStyleBackColor = True
        '
        'Command3
        '
        Me.Command3.BackgroundImage = CType(resources.GetObject("Command3.BackgroundImage"), System.Drawing.Image)
        Me.Command3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Command3.Location = New System.Drawing.Point(302, 101)
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(50, 50)
        Me.Command3.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Command3, "Close")
        Me.Command3.UseVisualStyleBackColor = True
        '
        'xlsRadioButton
        '
        Me.xlsRadioButton.AutoSize = True
        Me.xlsRadioButton.Location = New System.Drawing.Point(15, 81)
        Me.xlsRadioButton.Name = "xlsRadioButton"
        Me.xlsRadioButton.Size = New System.Drawing.Size(150, 17)
        Me.xlsRadioButton.TabIndex = 4
        Me.xlsRadioButton.Text = "Export to MsExcel - .xls file"
        Me.xlsRadioButton.UseVisualStyleBackColor = True
        '
        'xlsxRadioButton
        '
        Me.xlsxRadioButton.AutoSize = True
        Me.xlsxRadioButton.Location = New System.Drawing.Point(15, 58)
        Me.xlsxRadioButton.Name = "xlsxRadioButton"
        Me.xlsxRadioButton.Size = New System.Drawing.Size(155, 17)
        Me.xlsxRadioButton.TabIndex = 5
        Me.xlsxRadioButton.Text = "Export to MsExcel - .xlsx file"
        Me.xlsxRadioButton.UseVisualStyleBackColor = True
        '
        'csvRadioButton
        '
        Me.csvRadioButton.AutoSize = True
        Me.csvRadioButton.Checked = True
        Me.csvRadioButton.Location = New System.Drawing.Point(15, 35)
        Me.csvRadioButton.Name = "csvRadioButton"
        Me.csvRadioButton.Size = New System.Drawing.Size(106, 17)
        Me.csvRadioButton.TabIndex = 6
        Me.csvRadioButton.TabStop = True
        Me.csvRadioButton.Text = "Export to .csv file"
        Me.csvRadioButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "File name:"
        '
        'FilenameTextBox
        '
        Me.FilenameTextBox.Location = New System.Drawing.Point(73, 107)
        Me.FilenameTextBox.Name = "FilenameTextBox"
        Me.FilenameTextBox.Size = New System.Drawing.Size(112, 20)
        Me.FilenameTextBox.TabIndex = 8
        '
        'exportxls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(364, 162)
        Me.Controls.Add(Me.FilenameTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.csvRadioButton)
        Me.Controls.Add(Me.xlsxRadioButton)
        Me.Controls.Add(Me.xlsRadioButton)
        Me.Controls.Add(Me.RatingModeCheck)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "exportxls"
        Me.Text = "Export Summary"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Command3 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents RatingModeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents xlsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents xlsxRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents csvRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FilenameTextBox As System.Windows.Forms.TextBox
End Class
