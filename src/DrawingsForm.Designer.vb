<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DrawingsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DrawingsForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ExchangerTypeLabel = New System.Windows.Forms.Label()
        Me.BaffletypeLabel = New System.Windows.Forms.Label()
        Me.TubeArrangementLabel = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.splitringfloatinghead = New System.Windows.Forms.PictureBox()
        Me.pullthrough = New System.Windows.Forms.PictureBox()
        Me.fixedtube = New System.Windows.Forms.PictureBox()
        Me.utube1 = New System.Windows.Forms.PictureBox()
        Me.pass8_utube = New System.Windows.Forms.PictureBox()
        Me.pass8_stube_b = New System.Windows.Forms.PictureBox()
        Me.pass6_utubePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.triangularpitch = New System.Windows.Forms.PictureBox()
        Me.squarepitch = New System.Windows.Forms.PictureBox()
        Me.segmental = New System.Windows.Forms.PictureBox()
        Me.Orifice = New System.Windows.Forms.PictureBox()
        Me.DoubleSegmental = New System.Windows.Forms.PictureBox()
        Me.DiscandDoughnut = New System.Windows.Forms.PictureBox()
        Me.pass10_utube = New System.Windows.Forms.PictureBox()
        Me.pass10_stube_a = New System.Windows.Forms.PictureBox()
        Me.pass8_stube_a = New System.Windows.Forms.PictureBox()
        Me.pass6_stube_b = New System.Windows.Forms.PictureBox()
        Me.pass6_stube_a = New System.Windows.Forms.PictureBox()
        Me.pass4_utube = New System.Windows.Forms.PictureBox()
        Me.pass4_stube_b = New System.Windows.Forms.PictureBox()
        Me.passes_2 = New System.Windows.Forms.PictureBox()
        Me.pass4_stube_a = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitringfloatinghead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pullthrough, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fixedtube, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utube1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass8_utube, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass8_stube_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass6_utubePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.triangularpitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.squarepitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.segmental, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orifice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoubleSegmental, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscandDoughnut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass10_utube, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass10_stube_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass8_stube_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass6_stube_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass6_stube_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass4_utube, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass4_stube_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.passes_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass4_stube_a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(519, 535)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "* DO NOT SCALE!"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(237, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Basic Drawings Representations "
        '
        'ExchangerTypeLabel
        '
        Me.ExchangerTypeLabel.AutoSize = True
        Me.ExchangerTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExchangerTypeLabel.ForeColor = System.Drawing.Color.Blue
        Me.ExchangerTypeLabel.Location = New System.Drawing.Point(33, 29)
        Me.ExchangerTypeLabel.Name = "ExchangerTypeLabel"
        Me.ExchangerTypeLabel.Size = New System.Drawing.Size(15, 20)
        Me.ExchangerTypeLabel.TabIndex = 26
        Me.ExchangerTypeLabel.Text = "-"
        '
        'BaffletypeLabel
        '
        Me.BaffletypeLabel.AutoSize = True
        Me.BaffletypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaffletypeLabel.ForeColor = System.Drawing.Color.Blue
        Me.BaffletypeLabel.Location = New System.Drawing.Point(33, 234)
        Me.BaffletypeLabel.Name = "BaffletypeLabel"
        Me.BaffletypeLabel.Size = New System.Drawing.Size(15, 20)
        Me.BaffletypeLabel.TabIndex = 27
        Me.BaffletypeLabel.Text = "-"
        '
        'TubeArrangementLabel
        '
        Me.TubeArrangementLabel.AutoSize = True
        Me.TubeArrangementLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TubeArrangementLabel.ForeColor = System.Drawing.Color.Blue
        Me.TubeArrangementLabel.Location = New System.Drawing.Point(412, 234)
        Me.TubeArrangementLabel.Name = "TubeArrangementLabel"
        Me.TubeArrangementLabel.Size = New System.Drawing.Size(15, 20)
        Me.TubeArrangementLabel.TabIndex = 28
        Me.TubeArrangementLabel.Text = "-"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(509, 550)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(102, 43)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'splitringfloatinghead
        '
        Me.splitringfloatinghead.Image = My.Resources.Resources.hex3
        Me.splitringfloatinghead.Location = New System.Drawing.Point(16, 53)
        Me.splitringfloatinghead.Name = "splitringfloatinghead"
        Me.splitringfloatinghead.Size = New System.Drawing.Size(595, 178)
        Me.splitringfloatinghead.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.splitringfloatinghead.TabIndex = 25
        Me.splitringfloatinghead.TabStop = False
        Me.splitringfloatinghead.Visible = False
        '
        'pullthrough
        '
        Me.pullthrough.Image = My.Resources.Resources.hex4
        Me.pullthrough.Location = New System.Drawing.Point(16, 52)
        Me.pullthrough.Name = "pullthrough"
        Me.pullthrough.Size = New System.Drawing.Size(601, 177)
        Me.pullthrough.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pullthrough.TabIndex = 24
        Me.pullthrough.TabStop = False
        Me.pullthrough.Visible = False
        '
        'fixedtube
        '
        Me.fixedtube.Image = CType(resources.GetObject("fixedtube.Image"), System.Drawing.Image)
        Me.fixedtube.Location = New System.Drawing.Point(15, 53)
        Me.fixedtube.Name = "fixedtube"
        Me.fixedtube.Size = New System.Drawing.Size(630, 177)
        Me.fixedtube.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fixedtube.TabIndex = 23
        Me.fixedtube.TabStop = False
        Me.fixedtube.Visible = False
        '
        'utube1
        '
        Me.utube1.Image = CType(resources.GetObject("utube1.Image"), System.Drawing.Image)
        Me.utube1.Location = New System.Drawing.Point(12, 52)
        Me.utube1.Name = "utube1"
        Me.utube1.Size = New System.Drawing.Size(633, 178)
        Me.utube1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.utube1.TabIndex = 22
        Me.utube1.TabStop = False
        Me.utube1.Visible = False
        '
        'pass8_utube
        '
        Me.pass8_utube.Image = My.Resources.Resources.pass8_utube
        Me.pass8_utube.Location = New System.Drawing.Point(12, 393)
        Me.pass8_utube.Name = "pass8_utube"
        Me.pass8_utube.Size = New System.Drawing.Size(200, 200)
        Me.pass8_utube.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass8_utube.TabIndex = 21
        Me.pass8_utube.TabStop = False
        Me.pass8_utube.Visible = False
        '
        'pass8_stube_b
        '
        Me.pass8_stube_b.Image = My.Resources.Resources.pass8_stube_b
        Me.pass8_stube_b.Location = New System.Drawing.Point(227, 393)
        Me.pass8_stube_b.Name = "pass8_stube_b"
        Me.pass8_stube_b.Size = New System.Drawing.Size(200, 200)
        Me.pass8_stube_b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass8_stube_b.TabIndex = 20
        Me.pass8_stube_b.TabStop = False
        Me.pass8_stube_b.Visible = False
        '
        'pass6_utubePictureBox1
        '
        Me.pass6_utubePictureBox1.Image = My.Resources.Resources.pass6_utube
        Me.pass6_utubePictureBox1.Location = New System.Drawing.Point(12, 393)
        Me.pass6_utubePictureBox1.Name = "pass6_utubePictureBox1"
        Me.pass6_utubePictureBox1.Size = New System.Drawing.Size(200, 200)
        Me.pass6_utubePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass6_utubePictureBox1.TabIndex = 19
        Me.pass6_utubePictureBox1.TabStop = False
        Me.pass6_utubePictureBox1.Visible = False
        '
        'triangularpitch
        '
        Me.triangularpitch.Image = My.Resources.Resources.triangularpitch
        Me.triangularpitch.Location = New System.Drawing.Point(416, 275)
        Me.triangularpitch.Name = "triangularpitch"
        Me.triangularpitch.Size = New System.Drawing.Size(103, 63)
        Me.triangularpitch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.triangularpitch.TabIndex = 18
        Me.triangularpitch.TabStop = False
        '
        'squarepitch
        '
        Me.squarepitch.Image = My.Resources.Resources.squarepitch
        Me.squarepitch.Location = New System.Drawing.Point(416, 275)
        Me.squarepitch.Name = "squarepitch"
        Me.squarepitch.Size = New System.Drawing.Size(114, 65)
        Me.squarepitch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.squarepitch.TabIndex = 17
        Me.squarepitch.TabStop = False
        '
        'segmental
        '
        Me.segmental.Image = My.Resources.Resources.segmental
        Me.segmental.Location = New System.Drawing.Point(16, 257)
        Me.segmental.Name = "segmental"
        Me.segmental.Size = New System.Drawing.Size(324, 115)
        Me.segmental.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.segmental.TabIndex = 14
        Me.segmental.TabStop = False
        Me.segmental.Visible = False
        '
        'Orifice
        '
        Me.Orifice.Image = My.Resources.Resources.Orifice
        Me.Orifice.Location = New System.Drawing.Point(17, 262)
        Me.Orifice.Name = "Orifice"
        Me.Orifice.Size = New System.Drawing.Size(278, 104)
        Me.Orifice.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Orifice.TabIndex = 13
        Me.Orifice.TabStop = False
        Me.Orifice.Visible = False
        '
        'DoubleSegmental
        '
        Me.DoubleSegmental.Image = My.Resources.Resources.DoubleSegmental
        Me.DoubleSegmental.Location = New System.Drawing.Point(17, 262)
        Me.DoubleSegmental.Name = "DoubleSegmental"
        Me.DoubleSegmental.Size = New System.Drawing.Size(323, 108)
        Me.DoubleSegmental.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DoubleSegmental.TabIndex = 12
        Me.DoubleSegmental.TabStop = False
        Me.DoubleSegmental.Visible = False
        '
        'DiscandDoughnut
        '
        Me.DiscandDoughnut.Image = My.Resources.Resources.DiscandDoughnut
        Me.DiscandDoughnut.Location = New System.Drawing.Point(17, 261)
        Me.DiscandDoughnut.Name = "DiscandDoughnut"
        Me.DiscandDoughnut.Size = New System.Drawing.Size(301, 109)
        Me.DiscandDoughnut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DiscandDoughnut.TabIndex = 11
        Me.DiscandDoughnut.TabStop = False
        Me.DiscandDoughnut.Visible = False
        '
        'pass10_utube
        '
        Me.pass10_utube.ErrorImage = My.Resources.Resources.pass10_utube
        Me.pass10_utube.Image = My.Resources.Resources.pass10_utube
        Me.pass10_utube.Location = New System.Drawing.Point(12, 393)
        Me.pass10_utube.Name = "pass10_utube"
        Me.pass10_utube.Size = New System.Drawing.Size(200, 200)
        Me.pass10_utube.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass10_utube.TabIndex = 10
        Me.pass10_utube.TabStop = False
        Me.pass10_utube.Visible = False
        '
        'pass10_stube_a
        '
        Me.pass10_stube_a.Image = My.Resources.Resources.pass10_stube_a
        Me.pass10_stube_a.Location = New System.Drawing.Point(12, 393)
        Me.pass10_stube_a.Name = "pass10_stube_a"
        Me.pass10_stube_a.Size = New System.Drawing.Size(200, 200)
        Me.pass10_stube_a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass10_stube_a.TabIndex = 9
        Me.pass10_stube_a.TabStop = False
        Me.pass10_stube_a.Visible = False
        '
        'pass8_stube_a
        '
        Me.pass8_stube_a.Image = My.Resources.Resources.pass8_stube_a
        Me.pass8_stube_a.Location = New System.Drawing.Point(12, 393)
        Me.pass8_stube_a.Name = "pass8_stube_a"
        Me.pass8_stube_a.Size = New System.Drawing.Size(200, 200)
        Me.pass8_stube_a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass8_stube_a.TabIndex = 8
        Me.pass8_stube_a.TabStop = False
        Me.pass8_stube_a.Visible = False
        '
        'pass6_stube_b
        '
        Me.pass6_stube_b.Image = My.Resources.Resources.pass6_stube_b
        Me.pass6_stube_b.Location = New System.Drawing.Point(12, 393)
        Me.pass6_stube_b.Name = "pass6_stube_b"
        Me.pass6_stube_b.Size = New System.Drawing.Size(200, 200)
        Me.pass6_stube_b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass6_stube_b.TabIndex = 7
        Me.pass6_stube_b.TabStop = False
        Me.pass6_stube_b.Visible = False
        '
        'pass6_stube_a
        '
        Me.pass6_stube_a.Image = My.Resources.Resources.pass6_stube_a
        Me.pass6_stube_a.Location = New System.Drawing.Point(227, 393)
        Me.pass6_stube_a.Name = "pass6_stube_a"
        Me.pass6_stube_a.Size = New System.Drawing.Size(200, 200)
        Me.pass6_stube_a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass6_stube_a.TabIndex = 6
        Me.pass6_stube_a.TabStop = False
        Me.pass6_stube_a.Visible = False
        '
        'pass4_utube
        '
        Me.pass4_utube.Image = My.Resources.Resources.pass4_utube
        Me.pass4_utube.Location = New System.Drawing.Point(12, 393)
        Me.pass4_utube.Name = "pass4_utube"
        Me.pass4_utube.Size = New System.Drawing.Size(200, 200)
        Me.pass4_utube.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass4_utube.TabIndex = 5
        Me.pass4_utube.TabStop = False
        Me.pass4_utube.Visible = False
        '
        'pass4_stube_b
        '
        Me.pass4_stube_b.Image = My.Resources.Resources.pass4_stube_b
        Me.pass4_stube_b.Location = New System.Drawing.Point(227, 393)
        Me.pass4_stube_b.Name = "pass4_stube_b"
        Me.pass4_stube_b.Size = New System.Drawing.Size(200, 200)
        Me.pass4_stube_b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass4_stube_b.TabIndex = 4
        Me.pass4_stube_b.TabStop = False
        Me.pass4_stube_b.Visible = False
        '
        'passes_2
        '
        Me.passes_2.Image = My.Resources.Resources.pass2
        Me.passes_2.Location = New System.Drawing.Point(11, 393)
        Me.passes_2.Name = "passes_2"
        Me.passes_2.Size = New System.Drawing.Size(200, 200)
        Me.passes_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.passes_2.TabIndex = 0
        Me.passes_2.TabStop = False
        Me.passes_2.Visible = False
        '
        'pass4_stube_a
        '
        Me.pass4_stube_a.Image = My.Resources.Resources.pass4_stube_a
        Me.pass4_stube_a.Location = New System.Drawing.Point(12, 393)
        Me.pass4_stube_a.Name = "pass4_stube_a"
        Me.pass4_stube_a.Size = New System.Drawing.Size(200, 200)
        Me.pass4_stube_a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pass4_stube_a.TabIndex = 3
        Me.pass4_stube_a.TabStop = False
        Me.pass4_stube_a.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(492, 491)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 24)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Demo Version"
        '
        'DrawingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(694, 605)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.fixedtube)
        Me.Controls.Add(Me.TubeArrangementLabel)
        Me.Controls.Add(Me.BaffletypeLabel)
        Me.Controls.Add(Me.ExchangerTypeLabel)
        Me.Controls.Add(Me.splitringfloatinghead)
        Me.Controls.Add(Me.pullthrough)
        Me.Controls.Add(Me.utube1)
        Me.Controls.Add(Me.pass8_utube)
        Me.Controls.Add(Me.pass8_stube_b)
        Me.Controls.Add(Me.pass6_utubePictureBox1)
        Me.Controls.Add(Me.triangularpitch)
        Me.Controls.Add(Me.squarepitch)
        Me.Controls.Add(Me.segmental)
        Me.Controls.Add(Me.Orifice)
        Me.Controls.Add(Me.DoubleSegmental)
        Me.Controls.Add(Me.DiscandDoughnut)
        Me.Controls.Add(Me.pass10_utube)
        Me.Controls.Add(Me.pass10_stube_a)
        Me.Controls.Add(Me.pass8_stube_a)
        Me.Controls.Add(Me.pass6_stube_b)
        Me.Controls.Add(Me.pass6_stube_a)
        Me.Controls.Add(Me.pass4_utube)
        Me.Controls.Add(Me.pass4_stube_b)
        Me.Controls.Add(Me.passes_2)
        Me.Controls.Add(Me.pass4_stube_a)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DrawingsForm"
        Me.Text = "Drawing"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitringfloatinghead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pullthrough, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fixedtube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utube1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass8_utube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass8_stube_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass6_utubePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.triangularpitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.squarepitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.segmental, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orifice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoubleSegmental, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscandDoughnut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass10_utube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass10_stube_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass8_stube_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass6_stube_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass6_stube_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass4_utube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass4_stube_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.passes_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass4_stube_a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents passes_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pass4_stube_a As System.Windows.Forms.PictureBox
    Friend WithEvents pass4_stube_b As System.Windows.Forms.PictureBox
    Friend WithEvents pass4_utube As System.Windows.Forms.PictureBox
    Friend WithEvents pass6_stube_a As System.Windows.Forms.PictureBox
    Friend WithEvents pass6_stube_b As System.Windows.Forms.PictureBox
    Friend WithEvents pass8_stube_a As System.Windows.Forms.PictureBox
    Friend WithEvents pass10_stube_a As System.Windows.Forms.PictureBox
    Friend WithEvents pass10_utube As System.Windows.Forms.PictureBox
    Friend WithEvents DiscandDoughnut As System.Windows.Forms.PictureBox
    Friend WithEvents DoubleSegmental As System.Windows.Forms.PictureBox
    Friend WithEvents Orifice As System.Windows.Forms.PictureBox
    Friend WithEvents segmental As System.Windows.Forms.PictureBox
    Friend WithEvents squarepitch As System.Windows.Forms.PictureBox
    Friend WithEvents triangularpitch As System.Windows.Forms.PictureBox
    Friend WithEvents pass6_utubePictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pass8_stube_b As System.Windows.Forms.PictureBox
    Friend WithEvents pass8_utube As System.Windows.Forms.PictureBox
    Friend WithEvents utube1 As System.Windows.Forms.PictureBox
    Friend WithEvents fixedtube As System.Windows.Forms.PictureBox
    Friend WithEvents pullthrough As System.Windows.Forms.PictureBox
    Friend WithEvents splitringfloatinghead As System.Windows.Forms.PictureBox
    Friend WithEvents ExchangerTypeLabel As System.Windows.Forms.Label
    Friend WithEvents BaffletypeLabel As System.Windows.Forms.Label
    Friend WithEvents TubeArrangementLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
