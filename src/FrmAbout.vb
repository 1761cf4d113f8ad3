''' <summary>
''' About window that opens as an MDI child of SoftwareMainForm and sets its title when it loads. It
''' closes when OK is clicked. Each link label or icon passes a fixed web address to Process.Start,
''' so the system's default handler opens the page. The handlers keep no shared state, and every
''' launch uses On Error Resume Next, so a failed launch leaves the form open with no message.
''' </summary>
Public Class FrmAbout

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any error from re-parenting or setting the title is skipped, so the form still loads.
        On Error Resume Next
        ' Repeats the parent already set in the constructor.
        Me.MdiParent = SoftwareMainForm
        Me.Text = "About This Software"
    End Sub

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' If no handler can open the address, the exception is dropped and the click does nothing.
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.garretor.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("http://net.garretor.example")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("http://org.garretor.example")
    End Sub

    ''' <summary>
    ''' The icon handlers work like the link labels but respond to a plain Click rather than
    ''' LinkClicked.
    ''' </summary>
    Private Sub GPlus_Click(sender As Object, e As EventArgs) Handles GPlus.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://google.com/+Garretor")
    End Sub

    Private Sub GPlay_Click(sender As Object, e As EventArgs) Handles GPlay.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("https://play.google.com/store/apps/developer?id=GarreTor+Engineering")
    End Sub

    Private Sub YouTube_Click(sender As Object, e As EventArgs) Handles YouTube.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.youtube.com/user/garretor")
    End Sub

    Private Sub Facebook_Click(sender As Object, e As EventArgs) Handles Facebook.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("https://www.facebook.com/pages/Garretor-Engineering/100000000000000")
    End Sub

    Private Sub twitter_Click(sender As Object, e As EventArgs) Handles twitter.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.twitter.com/garretor")
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("https://www.design-tools.example")
    End Sub
End Class
