<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddCaseButtonForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddCaseButtonForm))
        Me.AddCaseButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CaseNameTextBox = New System.Windows.Forms.TextBox()
        Me.MSGLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'AddCaseButton
        '
        Me.AddCaseButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AddCaseButton.BackColor = System.Drawing.Color.DimGray
        Me.AddCaseButton.Enabled = False
        Me.AddCaseButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AddCaseButton.FlatAppearance.BorderSize = 3
        Me.AddCaseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddCaseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddCaseButton.ForeColor = System.Drawing.Color.White
        Me.AddCaseButton.Image = My.Resources.Resources.add
        Me.AddCaseButton.Location = New System.Drawing.Point(12, 55)
        Me.AddCaseButton.Name = "AddCaseButton"
        Me.AddCaseButton.Size = New System.Drawing.Size(181, 78)
        Me.AddCaseButton.TabIndex = 0
        Me.AddCaseButton.Text = "Add Case"
        Me.AddCaseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AddCaseButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Location = New System.Drawing.Point(22, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Case Name (20 Chrs. Max.)"
        '
        'CaseNameTextBox
        '
        Me.CaseNameTextBox.Enabled = False
        Me.CaseNameTextBox.Location = New System.Drawing.Point(12, 29)
        Me.CaseNameTextBox.MaxLength = 20
        Me.CaseNameTextBox.Name = "CaseNameTextBox"
        Me.CaseNameTextBox.Size = New System.Drawing.Size(181, 20)
        Me.CaseNameTextBox.TabIndex = 2
        '
        'MSGLabel
        '
        Me.MSGLabel.AutoSize = True
        Me.MSGLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.MSGLabel.Location = New System.Drawing.Point(74, 146)
        Me.MSGLabel.Name = "MSGLabel"
        Me.MSGLabel.Size = New System.Drawing.Size(61, 13)
        Me.MSGLabel.TabIndex = 3
        Me.MSGLabel.Text = "Pending....."
        '
        'AddCaseButtonForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(201, 168)
        Me.Controls.Add(Me.MSGLabel)
        Me.Controls.Add(Me.CaseNameTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AddCaseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AddCaseButtonForm"
        Me.Text = "Add Case"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AddCaseButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CaseNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MSGLabel As System.Windows.Forms.Label
End Class
