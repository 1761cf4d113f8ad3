<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewProjectForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewProjectForm))
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CompanyText = New System.Windows.Forms.TextBox()
        Me.ProjectNameTextbox = New System.Windows.Forms.TextBox()
        Me.EngineerTextbox = New System.Windows.Forms.TextBox()
        Me.DateTextbox = New System.Windows.Forms.DateTimePicker()
        Me.ItemTagTextbox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextbox = New System.Windows.Forms.TextBox()
        Me.RevisionTextbox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RemarksTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProjectNumberTextBox = New System.Windows.Forms.TextBox()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(44, 24)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(475, 31)
        Me.TitleLabel.TabIndex = 1
        Me.TitleLabel.Text = "Shell and Tube Heat Exchanger Design "
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 116)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Project Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Company:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Engineer:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Date:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 220)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Item Tag:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 246)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Description:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Revision:"
        '
        'CompanyText
        '
        Me.CompanyText.Location = New System.Drawing.Point(126, 87)
        Me.CompanyText.Name = "CompanyText"
        Me.CompanyText.Size = New System.Drawing.Size(289, 20)
        Me.CompanyText.TabIndex = 9
        '
        'ProjectNameTextbox
        '
        Me.ProjectNameTextbox.Location = New System.Drawing.Point(126, 113)
        Me.ProjectNameTextbox.Name = "ProjectNameTextbox"
        Me.ProjectNameTextbox.Size = New System.Drawing.Size(289, 20)
        Me.ProjectNameTextbox.TabIndex = 10
        '
        'EngineerTextbox
        '
        Me.EngineerTextbox.Location = New System.Drawing.Point(126, 139)
        Me.EngineerTextbox.Name = "EngineerTextbox"
        Me.EngineerTextbox.Size = New System.Drawing.Size(289, 20)
        Me.EngineerTextbox.TabIndex = 11
        '
        'DateTextbox
        '
        Me.DateTextbox.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DateTextbox.Location = New System.Drawing.Point(126, 191)
        Me.DateTextbox.Name = "DateTextbox"
        Me.DateTextbox.Size = New System.Drawing.Size(289, 20)
        Me.DateTextbox.TabIndex = 12
        '
        'ItemTagTextbox
        '
        Me.ItemTagTextbox.Location = New System.Drawing.Point(126, 217)
        Me.ItemTagTextbox.Name = "ItemTagTextbox"
        Me.ItemTagTextbox.Size = New System.Drawing.Size(289, 20)
        Me.ItemTagTextbox.TabIndex = 13
        '
        'DescriptionTextbox
        '
        Me.DescriptionTextbox.Location = New System.Drawing.Point(126, 243)
        Me.DescriptionTextbox.Name = "DescriptionTextbox"
        Me.DescriptionTextbox.Size = New System.Drawing.Size(289, 20)
        Me.DescriptionTextbox.TabIndex = 14
        '
        'RevisionTextbox
        '
        Me.RevisionTextbox.Location = New System.Drawing.Point(126, 269)
        Me.RevisionTextbox.MaxLength = 5
        Me.RevisionTextbox.Name = "RevisionTextbox"
        Me.RevisionTextbox.Size = New System.Drawing.Size(65, 20)
        Me.RevisionTextbox.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 344)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(222, 39)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Copyright © 2003 - 2018 by Syribex Brinerel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MSc. BEng Chemical Engineering AMIChemE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GarreTor Engineering Software"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 387)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 21
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.garretor.com"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(161, 387)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 22
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.garretor.net"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 298)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Remarks:"
        '
        'RemarksTextBox
        '
        Me.RemarksTextBox.Location = New System.Drawing.Point(126, 295)
        Me.RemarksTextBox.Multiline = True
        Me.RemarksTextBox.Name = "RemarksTextBox"
        Me.RemarksTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RemarksTextBox.Size = New System.Drawing.Size(289, 37)
        Me.RemarksTextBox.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 169)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Project Number:"
        '
        'ProjectNumberTextBox
        '
        Me.ProjectNumberTextBox.Location = New System.Drawing.Point(126, 165)
        Me.ProjectNumberTextBox.Name = "ProjectNumberTextBox"
        Me.ProjectNumberTextBox.Size = New System.Drawing.Size(289, 20)
        Me.ProjectNumberTextBox.TabIndex = 29
        '
        'StartButton
        '
        Me.StartButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Image = My.Resources.Resources.bullet_go
        Me.StartButton.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.StartButton.Location = New System.Drawing.Point(495, 383)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(50, 45)
        Me.StartButton.TabIndex = 30
        Me.StartButton.Text = "Start"
        Me.StartButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(14, 406)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(215, 13)
        Me.LinkLabel5.TabIndex = 49
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "https://www.tube-bundle-tools.example"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(422, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(123, 16)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "DEMO VERSION"
        '
        'NewProjectForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(557, 434)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.ProjectNumberTextBox)
        Me.Controls.Add(Me.RemarksTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.RevisionTextbox)
        Me.Controls.Add(Me.DescriptionTextbox)
        Me.Controls.Add(Me.ItemTagTextbox)
        Me.Controls.Add(Me.DateTextbox)
        Me.Controls.Add(Me.EngineerTextbox)
        Me.Controls.Add(Me.ProjectNameTextbox)
        Me.Controls.Add(Me.CompanyText)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TitleLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NewProjectForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "S&THex"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleLabel As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents CompanyText As TextBox
    Friend WithEvents ProjectNameTextbox As TextBox
    Friend WithEvents EngineerTextbox As TextBox
    Friend WithEvents DateTextbox As DateTimePicker
    Friend WithEvents ItemTagTextbox As TextBox
    Friend WithEvents DescriptionTextbox As TextBox
    Friend WithEvents RevisionTextbox As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label8 As Label
    Friend WithEvents RemarksTextBox As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ProjectNumberTextBox As TextBox
    Friend WithEvents StartButton As Button
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents Label11 As Label
End Class
