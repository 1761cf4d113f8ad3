''' <summary>
''' Lets the user pick a physical-properties XML file, empties the compound list and the eighteen
''' property lists, then passes the path to an importer object held in a field. Picking a compound
''' in the main list selects the same row index in every property list, so the code relies on all
''' lists holding one row per compound in the same order. The SI and US option buttons set shared
''' unit flags.
''' </summary>
Public Class xml_import

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Created once with the form and reused for every file picked, so any state it keeps carries
    ''' over between imports.
    ''' </summary>
    Dim importing_xml As New xml_importer.importing_xml
    Private Sub xml_import_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        MdiParent = My.Forms.SoftwareMainForm
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        OpenFileDialog1.Filter = "Physical Properties XML File (*.XML)|*.XML|All Files (*.*)|*.*"
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        ' Cancelling leaves the previous path and all list contents untouched.
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        BrowseTxt.Text = OpenFileDialog1.FileName
        ' Every list is emptied before the import so that rows left from an earlier file cannot
        ' shift the row indexes the lists share.
        Listb.Items.Clear()
        Cp.Items.Clear()
        Hv.Items.Clear()
        VP.Items.Clear()
        ViscL.Items.Clear()
        GCp.Items.Clear()
        DenL.Items.Clear()
        ViscV.Items.Clear()
        K.Items.Clear()
        Kv.Items.Clear()
        Ac.Items.Clear()
        Kc.Items.Clear()
        Mp.Items.Clear()
        Bp.Items.Clear()
        Pc.Items.Clear()
        Tc.Items.Clear()
        Vc.Items.Clear()
        ST.Items.Clear()
        MolWt.Items.Clear()
        ' Receives only the chosen path; under On Error Resume Next a failure here is passed over
        ' without a message.
        importing_xml.Myxml_import(BrowseTxt.Text)
    End Sub

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub


    '****************************Import***************************
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        ' The import button only shows this message; nothing is written.
        MsgBox("This feature is not available in this Demo version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub

    Private Sub OptionSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionSI.CheckedChanged
        ' Only the button being checked acts, since CheckedChanged also fires on the button being
        ' cleared; this keeps the two flags opposite.
        If OptionSI.Checked = True Then
            SIUnit = True
            USUnit = False
        End If
    End Sub
    Private Sub OptionUS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionUS.CheckedChanged
        If OptionUS.Checked = True Then
            SIUnit = False
            USUnit = True
        End If
    End Sub

    Private Sub Listb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Listb.SelectedIndexChanged
        On Error Resume Next
        ' An index of -1 means nothing is selected, as happens after the lists are cleared.
        If Listb.SelectedIndex = -1 Then Exit Sub
        ' If a property list has fewer rows than this index, SetSelected raises an error that On
        ' Error Resume Next skips, and the remaining lists are still updated.
        Cp.SetSelected(Listb.SelectedIndex, True)
        Hv.SetSelected(Listb.SelectedIndex, True)
        VP.SetSelected(Listb.SelectedIndex, True)
        ViscL.SetSelected(Listb.SelectedIndex, True)
        GCp.SetSelected(Listb.SelectedIndex, True)
        DenL.SetSelected(Listb.SelectedIndex, True)
        ViscV.SetSelected(Listb.SelectedIndex, True)
        K.SetSelected(Listb.SelectedIndex, True)
        Kv.SetSelected(Listb.SelectedIndex, True)
        Ac.SetSelected(Listb.SelectedIndex, True)
        Kc.SetSelected(Listb.SelectedIndex, True)
        Mp.SetSelected(Listb.SelectedIndex, True)
        Bp.SetSelected(Listb.SelectedIndex, True)
        Pc.SetSelected(Listb.SelectedIndex, True)
        Tc.SetSelected(Listb.SelectedIndex, True)
        Vc.SetSelected(Listb.SelectedIndex, True)
        ST.SetSelected(Listb.SelectedIndex, True)
        MolWt.SetSelected(Listb.SelectedIndex, True)
    End Sub

End Class
