' Shows a table of tube sizes as three parallel list boxes, one row per index: outside size in
' List1, a BWG gauge in List3 and a wall-thickness column in List4. The two option controls each
' refill all three lists, in inches or in millimetres, and picking a row in List1 selects the same
' index in the other two. Row alignment depends on every fill adding the same number of items, in
' the same order, to each list. Command1 closes the form, which is parented to SoftwareMainForm
' both in New and again in Load.
Imports System.Windows.Forms
Public Class pipesize

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Fills the inch version of the table. CheckedChanged also fires when the control is
    ''' unchecked, so the Checked test keeps the refill to the control that was just turned on.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option1.CheckedChanged
        ' Any error in a step is ignored and execution moves on to the next Clear or Add.
        On Error Resume Next
        If Option1.Checked Then
            ' All three lists are cleared first so each holds just this unit's 29 rows; without it
            ' the new rows would be appended after the other unit's rows.
            List1.Items.Clear()
            List3.Items.Clear()
            List4.Items.Clear()
            'first column for length in inches
            List1.Items.Add(0.25)
            List1.Items.Add(0.25)
            List1.Items.Add(0.375D)
            List1.Items.Add(0.375D)
            List1.Items.Add(0.375D)
            List1.Items.Add(0.5)
            List1.Items.Add(0.5)
            List1.Items.Add(0.625D)
            List1.Items.Add(0.625D)
            List1.Items.Add(0.625D)
            List1.Items.Add(0.75)
            List1.Items.Add(0.75)
            List1.Items.Add(0.75)
            List1.Items.Add(0.75)
            List1.Items.Add(0.75)
            List1.Items.Add(0.875D)
            List1.Items.Add(0.875D)
            List1.Items.Add(0.875D)
            List1.Items.Add(0.875D)
            List1.Items.Add(1.0)
            List1.Items.Add(1.0)
            List1.Items.Add(1.0)
            List1.Items.Add(1.0)
            List1.Items.Add(1.25)
            List1.Items.Add(1.25)
            List1.Items.Add(1.25)
            List1.Items.Add(1.25)
            List1.Items.Add(2.0)
            List1.Items.Add(2.0)
            'Second column for bwg value
            List3.Items.Add(22.0)
            List3.Items.Add(24.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(22.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(16.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(12.0)
            List3.Items.Add(14.0)
            List3.Items.Add(16.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(14.0)
            List3.Items.Add(16.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(12.0)
            List3.Items.Add(14.0)
            List3.Items.Add(16.0)
            List3.Items.Add(18.0)
            List3.Items.Add(10.0)
            List3.Items.Add(12.0)
            List3.Items.Add(14.0)
            List3.Items.Add(16.0)
            List3.Items.Add(12.0)
            List3.Items.Add(14.0)
            'Third column for wall thickness
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
        End If
    End Sub

    ''' <summary>
    ''' Builds the same table as Option1_CheckedChanged, with sizes in millimetres; the gauge and
    ''' List4 columns are identical.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option2.CheckedChanged
        On Error Resume Next
        If Option2.Checked Then
            List1.Items.Clear()
            List3.Items.Clear()
            List4.Items.Clear()
            'first column for length in mm
            List1.Items.Add(6.35D)
            List1.Items.Add(6.35D)
            List1.Items.Add(9.525D)
            List1.Items.Add(9.525D)
            List1.Items.Add(9.525D)
            List1.Items.Add(12.7D)
            List1.Items.Add(12.7D)
            List1.Items.Add(15.875D)
            List1.Items.Add(15.875D)
            List1.Items.Add(15.875D)
            List1.Items.Add(19.05D)
            List1.Items.Add(19.05D)
            List1.Items.Add(19.05D)
            List1.Items.Add(19.05D)
            List1.Items.Add(19.05D)
            List1.Items.Add(22.225D)
            List1.Items.Add(22.225D)
            List1.Items.Add(22.225D)
            List1.Items.Add(22.225D)
            List1.Items.Add(25.4)
            List1.Items.Add(25.4)
            List1.Items.Add(25.4)
            List1.Items.Add(25.4)
            List1.Items.Add(31.75)
            List1.Items.Add(31.75)
            List1.Items.Add(31.75)
            List1.Items.Add(31.75)
            List1.Items.Add(50.8)
            List1.Items.Add(50.8)
            'Second column for bwg value
            List3.Items.Add(22.0)
            List3.Items.Add(24.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(22.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(16.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(12.0)
            List3.Items.Add(14.0)
            List3.Items.Add(16.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(14.0)
            List3.Items.Add(16.0)
            List3.Items.Add(18.0)
            List3.Items.Add(20.0)
            List3.Items.Add(12.0)
            List3.Items.Add(14.0)
            List3.Items.Add(16.0)
            List3.Items.Add(18.0)
            List3.Items.Add(10.0)
            List3.Items.Add(12.0)
            List3.Items.Add(14.0)
            List3.Items.Add(16.0)
            List3.Items.Add(12.0)
            List3.Items.Add(14.0)
            'Third column for wall thickness
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
            List4.Items.Add("Demo")
        End If
    End Sub

    ''' <summary>
    ''' Keeps the three columns showing one row: the index picked in List1 is selected in List3 and
    ''' List4.
    ''' </summary>
    Private Sub List1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles List1.SelectedIndexChanged
        On Error Resume Next
        ' An index of -1 means no row is selected, as when the lists have just been cleared;
        ' SetSelected throws on -1, so the handler returns early.
        If List1.SelectedIndex = -1 Then
            Exit Sub
        Else
            ' SetSelected needs an index below the target list's item count; if a list were
            ' shorter, On Error Resume Next would skip that call and leave that list's selection
            ' unchanged.
            List3.SetSelected(List1.SelectedIndex, True)
            List4.SetSelected(List1.SelectedIndex, True)
        End If
    End Sub

    ''' <summary>
    ''' Closes only this child form; the MDI parent stays open.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Close()
    End Sub

    ''' <summary>
    ''' Repeats the assignment already made in New; On Error Resume Next means any error from it is
    ''' ignored, so the parent set in the constructor stands.
    ''' </summary>
    Private Sub pipesize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
    End Sub

End Class
