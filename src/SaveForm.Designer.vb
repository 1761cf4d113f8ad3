<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaveForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FileNameTextBox = New System.Windows.Forms.TextBox()
        Me.Savefile1RadioButton = New System.Windows.Forms.RadioButton()
        Me.Savefile2RadioButton = New System.Windows.Forms.RadioButton()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "File name (ID):"
        '
        'FileNameTextBox
        '
        Me.FileNameTextBox.Location = New System.Drawing.Point(95, 12)
        Me.FileNameTextBox.Name = "FileNameTextBox"
        Me.FileNameTextBox.Size = New System.Drawing.Size(167, 20)
        Me.FileNameTextBox.TabIndex = 1
        '
        'Savefile1RadioButton
        '
        Me.Savefile1RadioButton.AutoSize = True
        Me.Savefile1RadioButton.Checked = True
        Me.Savefile1RadioButton.Location = New System.Drawing.Point(12, 45)
        Me.Savefile1RadioButton.Name = "Savefile1RadioButton"
        Me.Savefile1RadioButton.Size = New System.Drawing.Size(221, 17)
        Me.Savefile1RadioButton.TabIndex = 2
        Me.Savefile1RadioButton.TabStop = True
        Me.Savefile1RadioButton.Text = "Save under the default saving folder"
        Me.Savefile1RadioButton.UseVisualStyleBackColor = True
        '
        'Savefile2RadioButton
        '
        Me.Savefile2RadioButton.AutoSize = True
        Me.Savefile2RadioButton.Location = New System.Drawing.Point(12, 68)
        Me.Savefile2RadioButton.Name = "Savefile2RadioButton"
        Me.Savefile2RadioButton.Size = New System.Drawing.Size(188, 17)
        Me.Savefile2RadioButton.TabIndex = 3
        Me.Savefile2RadioButton.Text = "Save to a different location"
        Me.Savefile2RadioButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Image = My.Resources.Resources.disk
        Me.SaveButton.Location = New System.Drawing.Point(268, 12)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(48, 39)
        Me.SaveButton.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.SaveButton, "Save")
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Image = My.Resources.Resources.door_out
        Me.CloseButton.Location = New System.Drawing.Point(268, 57)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(48, 39)
        Me.CloseButton.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.CloseButton, "Close")
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SaveForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(327, 106)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.Savefile2RadioButton)
        Me.Controls.Add(Me.Savefile1RadioButton)
        Me.Controls.Add(Me.FileNameTextBox)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SaveForm"
        Me.Text = "Save a file"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Savefile1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Savefile2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
