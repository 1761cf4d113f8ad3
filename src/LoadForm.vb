''' <summary>
''' Lists saved case files from the Saved_Cases folder under the startup path and lets the user
''' delete one. The shared MyFileTypeIsDesign flag picks the file extension. Loading is not done
''' here: both load buttons show a demo-limitation message and close the form. Two radio buttons
''' switch between the list with its load and delete buttons, and Button1 on its own.
''' </summary>
Public Class LoadForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Any exception from Close is swallowed, so the button never shows an error.
    ''' </summary>
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LoadForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Each failing statement is skipped, so a missing Saved_Cases folder, for example, does
        ' not stop the form from opening.
        On Error Resume Next

        Me.MdiParent = SoftwareMainForm
        Me.projectsListBox.Items.Clear()

        Dim dir As New System.IO.DirectoryInfo(Application.StartupPath & "\Saved_Cases\")
        Dim files As System.IO.FileInfo()
        Dim file As System.IO.FileInfo

        Dim sDirectory As String = Application.StartupPath & "\Saved_Cases\"
        ' True lists .IxdaVod files and False lists .IxdaVor files. A value that compares as
        ' neither reaches the Else, which sets the flag to True and lists .IxdaVod.
        If MyFileTypeIsDesign = True Then
            files = dir.GetFiles("*.IxdaVod")
        ElseIf MyFileTypeIsDesign = False Then
            files = dir.GetFiles("*.IxdaVor")
        Else
            MyFileTypeIsDesign = True
            files = dir.GetFiles("*.IxdaVod") 'initially cases are stored as STHex_Designs
        End If


        For Each file In files
            ' Only the file name is stored, without its folder. Delete later joins this name back
            ' onto the Saved_Cases path.
            projectsListBox.Items.Add(file.Name)
        Next

    End Sub

    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        Try
            ' No file is read; the form only closes after the message.
            MsgBox("This feature is not available in this Demo version", MsgBoxStyle.Information, "Demo version limitation")

            Me.Close()

        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub DeleteProjectButton_Click(sender As Object, e As EventArgs) Handles DeleteProjectButton.Click
        Try
            ' An index of -1 means nothing is selected, so nothing is deleted.
            If projectsListBox.SelectedIndex = -1 Then
                MsgBox("Please select a project to delete", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' The selected text is the bare file name added by the listing loop, so it is used
            ' directly as the file name inside Saved_Cases.
            Dim projectoDelete As String = projectsListBox.SelectedItem
            Dim theResult As MsgBoxResult
            theResult = MsgBox("Are you sure you want to delete the selected project?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)

            If theResult = MsgBoxResult.Yes Then
                'to continue
                'delete file
                System.IO.File.Delete(Application.StartupPath & "\Saved_Cases\" & projectoDelete)

                'Update listbox
                projectsListBox.Items.Clear()
                ' Rebuilds the list with the same extension rule as Load, so the deleted entry
                ' disappears and the filter stays the same.
                Dim dir As New System.IO.DirectoryInfo(Application.StartupPath & "\Saved_Cases\")
                Dim files As System.IO.FileInfo()
                Dim file As System.IO.FileInfo

                Dim sDirectory As String = Application.StartupPath & "\Saved_Cases\"
                If MyFileTypeIsDesign = True Then
                    files = dir.GetFiles("*.IxdaVod")
                ElseIf MyFileTypeIsDesign = False Then
                    files = dir.GetFiles("*.IxdaVor")
                Else
                    MyFileTypeIsDesign = True
                    files = dir.GetFiles("*.IxdaVod")
                End If

                For Each file In files
                    projectsListBox.Items.Add(file.Name)
                Next

            Else
                ' Choosing No leaves both the file and the list unchanged.
                Exit Sub

            End If

        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Behaves the same as LoadButton: it shows the message and closes the form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            MsgBox("This feature is not available in this Demo version", MsgBoxStyle.Information, "Demo version limitation")

            Me.Close()

        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub Loadfile2RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Loadfile2RadioButton.CheckedChanged
        Try
            ' This handler acts only when its button becomes checked. Clearing it changes nothing
            ' until Loadfile1RadioButton's handler runs.
            If Loadfile2RadioButton.Checked = True Then
                Button1.Enabled = True
                LoadButton.Enabled = False
                DeleteProjectButton.Enabled = False
                projectsListBox.Enabled = False
            End If

        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub Loadfile1RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Loadfile1RadioButton.CheckedChanged
        Try
            ' Reverses the other radio button's state: it enables the list, load and delete
            ' buttons and disables Button1.
            If Loadfile1RadioButton.Checked = True Then
                Button1.Enabled = False
                LoadButton.Enabled = True
                DeleteProjectButton.Enabled = True
                projectsListBox.Enabled = True
            End If

        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
End Class
