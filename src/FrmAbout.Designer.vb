<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAbout))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.twitter = New System.Windows.Forms.PictureBox()
        Me.Facebook = New System.Windows.Forms.PictureBox()
        Me.YouTube = New System.Windows.Forms.PictureBox()
        Me.GPlay = New System.Windows.Forms.PictureBox()
        Me.GPlus = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.twitter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Facebook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YouTube, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(459, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Shell and Tube Heat Exchanger Design v3.3.0.0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(336, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Copyright © 2003 - 2018 by Syribex Brinerel - GarreTor Engineering"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 55)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.garretor.example"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(158, 55)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 4
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://net.garretor.example"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(299, 55)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel3.TabIndex = 5
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "http://org.garretor.example"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(311, 79)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(161, 13)
        Me.LinkLabel4.TabIndex = 6
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Email: support@garretor.example"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(442, 243)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Demo Version"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 270)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(579, 63)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(550, 39)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 339)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(579, 140)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "References && Acknowledgements"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(428, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "5. Robert W. Serth, Process Heat Transfer Principles and Applications, 2007, Elsev" & _
    "ier Inc"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(520, 26)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "1.  Standards of Tubular Exchanger Manufacturers Association, 6th Edition, TEMA I" & _
    "ncorporated, Tarry town, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Newyork, 1978"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(549, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "4. Sadik Kakac, Hongtan Lui, Heat Exchangers Selection, Rating and Thermal Design" & _
    ", CRC Press, Second Edition"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(569, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "2.  Sinnott, R.K., Coulson and Richardson's Chemical Engineering Design, Vol. 6 ," & _
    " Third edition, Butterworth-Heinemann"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(373, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "3. D. Q. Kern, Process Heat Transfer, McGraw-Hill, International Edition, 1950"
        '
        'twitter
        '
        Me.twitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.twitter.Image = My.Resources.Resources.twitter_1
        Me.twitter.Location = New System.Drawing.Point(343, 492)
        Me.twitter.Name = "twitter"
        Me.twitter.Size = New System.Drawing.Size(32, 32)
        Me.twitter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.twitter.TabIndex = 17
        Me.twitter.TabStop = False
        Me.ToolTip1.SetToolTip(Me.twitter, "GarreTor On Twitter")
        '
        'Facebook
        '
        Me.Facebook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Facebook.Image = My.Resources.Resources.facebook
        Me.Facebook.Location = New System.Drawing.Point(305, 492)
        Me.Facebook.Name = "Facebook"
        Me.Facebook.Size = New System.Drawing.Size(32, 32)
        Me.Facebook.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Facebook.TabIndex = 16
        Me.Facebook.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Facebook, "GarreTor on Facebook")
        '
        'YouTube
        '
        Me.YouTube.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YouTube.Image = My.Resources.Resources.youtube
        Me.YouTube.Location = New System.Drawing.Point(267, 492)
        Me.YouTube.Name = "YouTube"
        Me.YouTube.Size = New System.Drawing.Size(32, 32)
        Me.YouTube.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.YouTube.TabIndex = 15
        Me.YouTube.TabStop = False
        Me.ToolTip1.SetToolTip(Me.YouTube, "YouTube Channel")
        '
        'GPlay
        '
        Me.GPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GPlay.Image = My.Resources.Resources.google_play
        Me.GPlay.Location = New System.Drawing.Point(229, 492)
        Me.GPlay.Name = "GPlay"
        Me.GPlay.Size = New System.Drawing.Size(32, 32)
        Me.GPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GPlay.TabIndex = 14
        Me.GPlay.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GPlay, "Google Play App Store")
        '
        'GPlus
        '
        Me.GPlus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GPlus.Image = My.Resources.Resources.googleplus
        Me.GPlus.Location = New System.Drawing.Point(191, 492)
        Me.GPlus.Name = "GPlus"
        Me.GPlus.Size = New System.Drawing.Size(32, 32)
        Me.GPlus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.GPlus.TabIndex = 13
        Me.GPlus.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GPlus, "Google Plus")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.hex
        Me.PictureBox2.Location = New System.Drawing.Point(30, 98)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(550, 174)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.Image = My.Resources.Resources.cross
        Me.cmdOK.Location = New System.Drawing.Point(541, 485)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(45, 45)
        Me.cmdOK.TabIndex = 9
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(492, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 86)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(14, 79)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(215, 13)
        Me.LinkLabel5.TabIndex = 18
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "https://www.design-tools.example"
        '
        'FrmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(591, 536)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.twitter)
        Me.Controls.Add(Me.Facebook)
        Me.Controls.Add(Me.YouTube)
        Me.Controls.Add(Me.GPlay)
        Me.Controls.Add(Me.GPlus)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAbout"
        Me.Text = "About this software"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.twitter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Facebook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YouTube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GPlus As System.Windows.Forms.PictureBox
    Friend WithEvents GPlay As System.Windows.Forms.PictureBox
    Friend WithEvents YouTube As System.Windows.Forms.PictureBox
    Friend WithEvents Facebook As System.Windows.Forms.PictureBox
    Friend WithEvents twitter As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
End Class
