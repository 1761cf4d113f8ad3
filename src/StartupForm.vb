''' <summary>
''' Start-up window shown inside the main MDI form, where the user picks a new or loaded design or
''' rating project, SI or US units, optional cases, or a built-in example. Choices are kept in
''' shared flags (MyFileTypeIsDesign, RatingMode, SIUnit, USUnit, CasesOn). The radio and check
''' handlers update these flags as the user clicks, and Button1_Click writes them again from the
''' current control states before opening NewProjectForm or LoadForm. Switching mode first closes
''' any open project, load, rating or step form. Picking an example closes other open forms and
''' hands off to one of the DesignExample routines.
''' </summary>
Public Class StartupForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Runs each time the form is shown; under On Error Resume Next a failing step is skipped and
    ''' the later steps still run.
    ''' </summary>
    Private Sub StartupForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        MdiParent = SoftwareMainForm
        ' The form is hidden once it has been shown (a Hide here would be undone by the Show that
        ' raised Load), and the rest of this handler still runs.
        If dDateGood(90) = False Then
            BeginInvoke(New MethodInvoker(AddressOf Hide))
        End If
        ' Units are reset to SI on every load, whatever the unit buttons show; the unit handlers
        ' and Button1_Click overwrite this later.
        SIUnit = True
        USUnit = False

        Label3.Text = "Demo Version " & vbCrLf & "v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision

    End Sub

    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Re-applies every choice from the current control states and then opens the matching form;
    ''' the blocks are separate Ifs rather than ElseIf, so each checked option takes effect, and the
    ''' unit flags are set last.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        On Error Resume Next

        ' An empty example box gets Example 1 as its default text.
        If ExamplesComboBox.Text = "" Then
            ExamplesComboBox.Text = "Example 1 - Oil Exchanger - Design Mode (SI Units)" 'default
        End If

        If NewDesignRadioButton.Checked = True Then
            MyFileTypeIsDesign = True
            RatingMode = False

            If NewProjectForm.Visible = True Then
                ' Closing disposes the default instance, so the next reference to NewProjectForm
                ' creates a new one; a form that is already open is replaced by a fresh one rather
                ' than reused.
                NewProjectForm.Close()
                NewProjectForm.Visible = True
                NewProjectForm.BringToFront()
            Else
                NewProjectForm.Visible = True
                NewProjectForm.BringToFront()
            End If
            ' Clearing the saved name, method and path makes the new project start with no link to
            ' a previously saved file.
            savedfilename = Nothing
            savedmethod = Nothing
            savedpath = Nothing

        End If

        ' When cases are ticked this runs in addition to the block above, not instead of it; it
        ' adds CasesOn, and NewProjectForm is replaced once more.
        If NewDesignRadioButton.Checked = True And CasesCheckBox.Checked = True Then
            MyFileTypeIsDesign = True
            CasesOn = True
            RatingMode = False

            If NewProjectForm.Visible = True Then
                NewProjectForm.Close()
                NewProjectForm.Visible = True
                NewProjectForm.BringToFront()
            Else
                NewProjectForm.Visible = True
                NewProjectForm.BringToFront()
            End If
            savedfilename = Nothing
            savedmethod = Nothing
            savedpath = Nothing
        End If


        ' Loading only shows LoadForm; unlike the new-project paths, the saved file data is left
        ' as it is.
        If LoadDesignRadioButton.Checked = True Then
            MyFileTypeIsDesign = True
            RatingMode = False
            LoadForm.Visible = True
            LoadForm.BringToFront()
        End If


        If NewRatingRadioButton.Checked = True Then
            MyFileTypeIsDesign = False
            RatingMode = True
            If NewProjectForm.Visible = True Then
                NewProjectForm.Close()
                NewProjectForm.Visible = True
                NewProjectForm.BringToFront()
            Else
                NewProjectForm.Visible = True
                NewProjectForm.BringToFront()
            End If
            savedfilename = Nothing
            savedmethod = Nothing
            savedpath = Nothing
        End If

        If LoadRatingRadioButton.Checked = True Then
            MyFileTypeIsDesign = False
            RatingMode = True
            LoadForm.Visible = True
            LoadForm.BringToFront()
        End If

        If SIOption.Checked = True Then
            SIUnit = True
            USUnit = False
        End If

        If USOption.Checked = True Then
            SIUnit = False
            USUnit = True
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires for unchecking as well, so each handler sets the flags only when its
    ''' own button is checked.
    ''' </summary>
    Private Sub SIOption_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SIOption.CheckedChanged
        If Not SIOption.Checked Then Return
        SIUnit = True
        USUnit = False
    End Sub

    Private Sub USOption_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles USOption.CheckedChanged
        If Not USOption.Checked Then Return
        SIUnit = False
        USUnit = True

    End Sub

    ''' <summary>
    ''' There is no guard on Checked, so this runs when the button is unchecked as well as when it
    ''' is checked; either way, every open project, load, rating and step form is closed before the
    ''' mode flags are set.
    ''' </summary>
    Private Sub NewDesignRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NewDesignRadioButton.CheckedChanged
        On Error Resume Next
        If NewProjectForm.Visible = True Then NewProjectForm.Close()
        If LoadForm.Visible = True Then LoadForm.Close()
        If rate.Visible = True Then rate.Close()
        If Design1Steps.Visible = True Then Design1Steps.Close()
        MyFileTypeIsDesign = True
        RatingMode = False
    End Sub

    Private Sub LoadDesignRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles LoadDesignRadioButton.CheckedChanged
        On Error Resume Next
        If NewProjectForm.Visible = True Then NewProjectForm.Close()
        If LoadForm.Visible = True Then LoadForm.Close()
        If rate.Visible = True Then rate.Close()
        If Design1Steps.Visible = True Then Design1Steps.Close()
        MyFileTypeIsDesign = True
        RatingMode = False
    End Sub

    ''' <summary>
    ''' Uses the same closing steps as the design handlers but sets rating mode.
    ''' </summary>
    Private Sub NewRatingRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NewRatingRadioButton.CheckedChanged
        On Error Resume Next
        If NewProjectForm.Visible = True Then NewProjectForm.Close()
        If LoadForm.Visible = True Then LoadForm.Close()
        If rate.Visible = True Then rate.Close()
        If Design1Steps.Visible = True Then Design1Steps.Close()
        MyFileTypeIsDesign = False
        RatingMode = True
    End Sub

    Private Sub LoadRatingRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles LoadRatingRadioButton.CheckedChanged
        On Error Resume Next
        If NewProjectForm.Visible = True Then NewProjectForm.Close()
        If LoadForm.Visible = True Then LoadForm.Close()
        If rate.Visible = True Then rate.Close()
        If Design1Steps.Visible = True Then Design1Steps.Close()
        MyFileTypeIsDesign = False
        RatingMode = True

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        ' Opens the address with the system's default handler; any failure is ignored under On
        ' Error Resume Next.
        System.Diagnostics.Process.Start("http://www.vendorsoft.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.vendorsoft-net.example")
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("https://www.hx-tools.example")
    End Sub

    Private Sub CasesCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CasesCheckBox.CheckedChanged
        On Error Resume Next
        ' Ticking shows AddCaseButtonForm only if it is hidden, with its message shown and its
        ' name box and add button disabled, so no case can be added from this form; unticking
        ' closes it if it is visible.
        If CasesCheckBox.Checked = True Then
            CasesOn = True
            If AddCaseButtonForm.Visible = False Then
                AddCaseButtonForm.Visible = True
                AddCaseButtonForm.MSGLabel.Visible = True
                AddCaseButtonForm.Label1.Enabled = False
                AddCaseButtonForm.CaseNameTextBox.Enabled = False
                AddCaseButtonForm.AddCaseButton.Enabled = False
            End If
        End If
        If CasesCheckBox.Checked = False Then
            CasesOn = False
            If AddCaseButtonForm.Visible = True Then
                AddCaseButtonForm.Close()
            End If
        End If
    End Sub

    Private Sub ExamplesComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ExamplesComboBox.SelectedIndexChanged
        ' Other forms are closed only when the main form has two or more MDI children.
        Dim variable As Integer = SoftwareMainForm.MdiChildren.Length
        If variable >= 2 Then
            SoftwareMainForm.LogListBox.Items.Clear()
            Dim i As Integer
            ' The loop counts down because each Close can remove a form from OpenForms and shift
            ' the higher indexes; index 0 is never visited, and forms named SoftwareMainForm or
            ' with this form's name are kept.
            For i = Application.OpenForms.Count - 1 To 1 Step -1
                Dim f As Form = Application.OpenForms(i)
                If (Application.OpenForms(i).Name = "SoftwareMainForm") = False And (Application.OpenForms(i).Name = Name) = False Then
                    f.Close()
                End If

            Next i
        End If
        ' Examples are matched by exact item text, so an item whose text differs from these
        ' strings runs no example.
        If (ExamplesComboBox.Text = "Example 1 - Oil Exchanger - Design Mode (SI Units)") Then
            DesignExample1()
        End If

        If (ExamplesComboBox.Text = "Example 2 - Oil Exchanger - Design Mode (English/US Units)") Then
            DesignExample2()
        End If

        If (ExamplesComboBox.Text = "Example 3 - Water Exchanger - Design Mode (SI Units)") Then
            DesignExample3()
        End If

        If (ExamplesComboBox.Text = "Example 4 - Water Exchanger - Rating Mode (SI Units)") Then
            DesignExample4()
        End If

        If (ExamplesComboBox.Text = "Example 5 - Liquid Exchanger - Rating Mode (English/US Units)") Then
            DesignExample5()
        End If
    End Sub
End Class
