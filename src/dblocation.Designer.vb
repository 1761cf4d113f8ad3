<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dblocation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dblocation))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.locationtext = New System.Windows.Forms.TextBox()
        Me.Browse = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.Button()
        Me.closedb = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(407, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(242, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Browse to database location (Executable file .exe)"
        '
        'locationtext
        '
        Me.locationtext.Enabled = False
        Me.locationtext.Location = New System.Drawing.Point(15, 83)
        Me.locationtext.Multiline = True
        Me.locationtext.Name = "locationtext"
        Me.locationtext.Size = New System.Drawing.Size(344, 75)
        Me.locationtext.TabIndex = 2
        '
        'Browse
        '
        Me.Browse.BackgroundImage = CType(resources.GetObject("Browse.BackgroundImage"), System.Drawing.Image)
        Me.Browse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Browse.Location = New System.Drawing.Point(365, 48)
        Me.Browse.Name = "Browse"
        Me.Browse.Size = New System.Drawing.Size(50, 50)
        Me.Browse.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Browse, "Browse to Executable file")
        Me.Browse.UseVisualStyleBackColor = True
        '
        'Save
        '
        Me.Save.BackgroundImage = CType(resources.GetObject("Save.BackgroundImage"), System.Drawing.Image)
        Me.Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Save.Location = New System.Drawing.Point(365, 104)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(50, 50)
        Me.Save.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Save, "Save")
        Me.Save.UseVisualStyleBackColor = True
        '
        'closedb
        '
        Me.closedb.BackgroundImage = CType(resources.GetObject("closedb.BackgroundImage"), System.Drawing.Image)
        Me.closedb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.closedb.Location = New System.Drawing.Point(365, 160)
        Me.closedb.Name = "closedb"
        Me.closedb.Size = New System.Drawing.Size(50, 50)
        Me.closedb.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.closedb, "close")
        Me.closedb.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(93, 188)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(48, 17)
        Me.RadioButton2.TabIndex = 13
        Me.RadioButton2.Text = "64bit"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(15, 188)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(48, 17)
        Me.RadioButton1.TabIndex = 12
        Me.RadioButton1.Text = "32bit"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(327, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Select  Operating System Type to Restore Default Installation Folder"
        '
        'dblocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(422, 219)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.closedb)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Browse)
        Me.Controls.Add(Me.locationtext)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dblocation"
        Me.Text = "Physical Properties Database Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents locationtext As System.Windows.Forms.TextBox
    Friend WithEvents Browse As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents closedb As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
