<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitConverter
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.QuantityComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ValueTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FromPrefixComboBox = New System.Windows.Forms.ComboBox()
        Me.FromComboBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToPrefixComboBox = New System.Windows.Forms.ComboBox()
        Me.ToComboBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ResultTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MixedRadioButton = New System.Windows.Forms.RadioButton()
        Me.ScientificRadioButton = New System.Windows.Forms.RadioButton()
        Me.FixedRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DecimalComboBox = New System.Windows.Forms.ComboBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ResultTextBox)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ToComboBox)
        Me.GroupBox1.Controls.Add(Me.ToPrefixComboBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FromComboBox)
        Me.GroupBox1.Controls.Add(Me.FromPrefixComboBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ValueTextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.QuantityComboBox)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 196)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Convert"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Quantity"
        '
        'QuantityComboBox
        '
        Me.QuantityComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QuantityComboBox.FormattingEnabled = True
        Me.QuantityComboBox.Location = New System.Drawing.Point(100, 22)
        Me.QuantityComboBox.MaxDropDownItems = 15
        Me.QuantityComboBox.Name = "QuantityComboBox"
        Me.QuantityComboBox.Size = New System.Drawing.Size(280, 21)
        Me.QuantityComboBox.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Value"
        '
        'ValueTextBox
        '
        Me.ValueTextBox.Location = New System.Drawing.Point(100, 52)
        Me.ValueTextBox.Name = "ValueTextBox"
        Me.ValueTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ValueTextBox.TabIndex = 1
        Me.ValueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "From"
        '
        'FromPrefixComboBox
        '
        Me.FromPrefixComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FromPrefixComboBox.FormattingEnabled = True
        Me.FromPrefixComboBox.Location = New System.Drawing.Point(100, 82)
        Me.FromPrefixComboBox.MaxDropDownItems = 15
        Me.FromPrefixComboBox.Name = "FromPrefixComboBox"
        Me.FromPrefixComboBox.Size = New System.Drawing.Size(50, 21)
        Me.FromPrefixComboBox.TabIndex = 2
        '
        'FromComboBox
        '
        Me.FromComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FromComboBox.FormattingEnabled = True
        Me.FromComboBox.Location = New System.Drawing.Point(156, 82)
        Me.FromComboBox.MaxDropDownItems = 15
        Me.FromComboBox.Name = "FromComboBox"
        Me.FromComboBox.Size = New System.Drawing.Size(224, 21)
        Me.FromComboBox.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "To"
        '
        'ToPrefixComboBox
        '
        Me.ToPrefixComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToPrefixComboBox.FormattingEnabled = True
        Me.ToPrefixComboBox.Location = New System.Drawing.Point(100, 112)
        Me.ToPrefixComboBox.MaxDropDownItems = 15
        Me.ToPrefixComboBox.Name = "ToPrefixComboBox"
        Me.ToPrefixComboBox.Size = New System.Drawing.Size(50, 21)
        Me.ToPrefixComboBox.TabIndex = 4
        '
        'ToComboBox
        '
        Me.ToComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToComboBox.FormattingEnabled = True
        Me.ToComboBox.Location = New System.Drawing.Point(156, 112)
        Me.ToComboBox.MaxDropDownItems = 15
        Me.ToComboBox.Name = "ToComboBox"
        Me.ToComboBox.Size = New System.Drawing.Size(224, 21)
        Me.ToComboBox.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Result"
        '
        'ResultTextBox
        '
        Me.ResultTextBox.BackColor = System.Drawing.Color.White
        Me.ResultTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultTextBox.ForeColor = System.Drawing.Color.Blue
        Me.ResultTextBox.Location = New System.Drawing.Point(100, 142)
        Me.ResultTextBox.Name = "ResultTextBox"
        Me.ResultTextBox.ReadOnly = True
        Me.ResultTextBox.Size = New System.Drawing.Size(280, 20)
        Me.ResultTextBox.TabIndex = 6
        Me.ResultTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(330, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Prefixes: k kilo, M mega, G giga, c centi, m milli, u micro, n nano"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DecimalComboBox)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.FixedRadioButton)
        Me.GroupBox2.Controls.Add(Me.ScientificRadioButton)
        Me.GroupBox2.Controls.Add(Me.MixedRadioButton)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 214)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 50)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Number Format"
        '
        'MixedRadioButton
        '
        Me.MixedRadioButton.AutoSize = True
        Me.MixedRadioButton.Checked = True
        Me.MixedRadioButton.Location = New System.Drawing.Point(12, 20)
        Me.MixedRadioButton.Name = "MixedRadioButton"
        Me.MixedRadioButton.Size = New System.Drawing.Size(53, 17)
        Me.MixedRadioButton.TabIndex = 0
        Me.MixedRadioButton.TabStop = True
        Me.MixedRadioButton.Text = "Mixed"
        Me.MixedRadioButton.UseVisualStyleBackColor = True
        '
        'ScientificRadioButton
        '
        Me.ScientificRadioButton.AutoSize = True
        Me.ScientificRadioButton.Location = New System.Drawing.Point(90, 20)
        Me.ScientificRadioButton.Name = "ScientificRadioButton"
        Me.ScientificRadioButton.Size = New System.Drawing.Size(69, 17)
        Me.ScientificRadioButton.TabIndex = 1
        Me.ScientificRadioButton.Text = "Scientific"
        Me.ScientificRadioButton.UseVisualStyleBackColor = True
        '
        'FixedRadioButton
        '
        Me.FixedRadioButton.AutoSize = True
        Me.FixedRadioButton.Location = New System.Drawing.Point(185, 20)
        Me.FixedRadioButton.Name = "FixedRadioButton"
        Me.FixedRadioButton.Size = New System.Drawing.Size(50, 17)
        Me.FixedRadioButton.TabIndex = 2
        Me.FixedRadioButton.Text = "Fixed"
        Me.FixedRadioButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(250, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Decimals"
        '
        'DecimalComboBox
        '
        Me.DecimalComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DecimalComboBox.FormattingEnabled = True
        Me.DecimalComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.DecimalComboBox.Location = New System.Drawing.Point(320, 19)
        Me.DecimalComboBox.MaxDropDownItems = 15
        Me.DecimalComboBox.Name = "DecimalComboBox"
        Me.DecimalComboBox.Size = New System.Drawing.Size(60, 21)
        Me.DecimalComboBox.TabIndex = 3
        '
        'CloseButton
        '
        Me.CloseButton.Image = My.Resources.Resources.cross
        Me.CloseButton.Location = New System.Drawing.Point(362, 272)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(50, 26)
        Me.CloseButton.TabIndex = 2
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'UnitConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(424, 306)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UnitConverter"
        Me.Text = "Units Converter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents QuantityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FromPrefixComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FromComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToPrefixComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ResultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MixedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ScientificRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FixedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DecimalComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
