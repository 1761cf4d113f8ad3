''' <summary>
''' Keeps a folder of tube records, one text file per record named after its ID with a .tube
''' extension, under UserDB\Tubes in the startup folder. Loading, saving and deleting each rebuild
''' ListBox1 from the files in that folder, and selecting an entry reads its file back into the
''' fields. A record is nine lines in a fixed order: the ID, the SI and US option states, then six
''' field values; the writer and the reader must keep that order. The unit options set the shared
''' SIUnit and USUnit flags, call Measurement_Units, then copy the unit strings into the labels.
''' </summary>
Public Class tubes

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub tubes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the folder is missing, GetFiles fails and Resume Next skips the loop, so the list
        ' stays empty and loading goes on to the unit options.
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        'populates the tube list from the list of existing database files.
        ListBox1.Items.Clear()
        Dim Dir As New System.IO.DirectoryInfo(Application.StartupPath & "\UserDB\Tubes\")
        Dim FInfo As System.IO.FileInfo
        Dim Dir_Path As String
        Dir_Path = Application.StartupPath & "\UserDB\Tubes\"
        For Each FInfo In Dir.GetFiles("*.tube")
            ListBox1.Items.Add(FInfo.Name)
        Next FInfo


        'checks the value of SIU and USU and sets the radio buttons accordingly
        If SIUnit = True Then
            ' Checking an option raises its CheckedChanged handler below, which rewrites the
            ' shared flags and fills the unit labels.
            OptionSI.Checked = True
        Else
            If USUnit = True Then
                OptionUS.Checked = True
            Else ' If both SIU and USU are set to false, then set the default units to SI.
                OptionSI.Checked = True
            End If
        End If
    End Sub

    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        On Error Resume Next
        ' An ID of only spaces passes this check.
        If txtFields1.Text = Nothing Or txtFields1.Text = "" Then
            MsgBox("Please enter a file name under ID", MsgBoxStyle.Critical, "Error")
        Else
            Dim Dir_Path, File_Path, File_Ext As String
            File_Ext = Nothing
            File_Ext = ".tube"
            Dir_Path = Application.StartupPath & "\UserDB\Tubes\"
            ' The ID becomes the file name as typed, so ID "T1" is saved as T1.tube in the Tubes
            ' folder.
            File_Path = Dir_Path & txtFields1.Text & File_Ext
            If System.IO.File.Exists(File_Path) Then
                ' Answering Yes falls through, and CreateText below empties the existing file
                ' before it is rewritten.
                Dim Dupl_File = MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Duplicate ID")
                If Dupl_File = vbNo Then
                    Exit Sub
                End If

            End If

            Dim FILE_NAME As String
            Dim objWriter As System.IO.StreamWriter

            FILE_NAME = File_Path
            ' Err is cleared so the check below sees only a CreateText failure. Under Resume Next
            ' a failed create would otherwise leave objWriter as Nothing and let every write fail
            ' without notice.
            Err.Clear()
            objWriter = System.IO.File.CreateText(FILE_NAME)
            If Err.Number <> 0 Then
                MsgBox("The tube could not be saved: " & Err.Description, MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' This line order is the file format that ListBox1_SelectedIndexChanged reads back.
            ' The two option states are written as the text "True" or "False".
            objWriter.WriteLine(txtFields1.Text)
            objWriter.WriteLine(OptionSI.Checked)
            objWriter.WriteLine(OptionUS.Checked)

            objWriter.WriteLine(BWGTextBox.Text)
            objWriter.WriteLine(TThicknessTextBox.Text)
            objWriter.WriteLine(ODTextBox.Text)
            objWriter.WriteLine(PitchTextBox.Text)
            objWriter.WriteLine(LenghtTextBox.Text)
            objWriter.WriteLine(T_TubeArrangementTextbox.Text)
            objWriter.Close()

            ' The list is rebuilt from disk so that a new file appears in it.
            ListBox1.Items.Clear()
            Dim Dir As New System.IO.DirectoryInfo(Application.StartupPath & "\UserDB\Tubes\")
            Dim FInfo As System.IO.FileInfo

            Dir_Path = Application.StartupPath & "\UserDB\Tubes\"
            For Each FInfo In Dir.GetFiles("*.tube")
                ListBox1.Items.Add(FInfo.Name)
            Next FInfo

        End If
    End Sub

    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click

        Try
            If ListBox1.SelectedIndex = -1 Then 'checks if nothing is selected
                MsgBox("Please select a Tube ID to delete", MsgBoxStyle.Critical, "Error")
            Else
                ' The item is the full file name, extension included, so it joins straight onto
                ' the folder path.
                Dim strSelectedItem As String = ListBox1.SelectedItem
                If MsgBox("Are you sure you want to delete the selected Tube ID?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Nothing) = MsgBoxResult.Yes Then
                    System.IO.File.Delete(Application.StartupPath & "\UserDB\Tubes\" & strSelectedItem)
                    ListBox1.Items.Clear()

                    Dim Dir As New System.IO.DirectoryInfo(Application.StartupPath & "\UserDB\Tubes\")
                    Dim FInfo As System.IO.FileInfo
                    Dim Dir_Path As String

                    Dir_Path = Application.StartupPath & "\UserDB\Tubes\"
                    For Each FInfo In Dir.GetFiles("*.tube")
                        ListBox1.Items.Add(FInfo.Name)
                    Next FInfo
                Else
                    Return
                End If

            End If

        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, vbOKOnly + vbCritical, "Critical Error")
        End Try


    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        On Error Resume Next
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        Dim objreader As System.IO.StreamReader
        ' Err is checked at once so that a missing or locked file stops the handler before any
        ' field is changed.
        objreader = System.IO.File.OpenText(Application.StartupPath & "\UserDB\Tubes\" & ListBox1.SelectedItem)
        If Err.Number <> 0 Then Exit Sub

        ' Each pass reads nine lines. If a file is short, ReadLine returns Nothing at the end and
        ' the remaining fields are blanked. If a file is longer, later groups of lines overwrite
        ' the fields, and the last group wins.
        Do While objreader.Peek <> -1
            txtFields1.Text = objreader.ReadLine
            ' Only a "True" line changes the options, so a record with both flags "False" keeps
            ' the current selection. Changing Checked raises the option handlers, so the shared
            ' unit flags follow the loaded record.
            If (objreader.ReadLine = "True") Then
                OptionSI.Checked = True
                OptionUS.Checked = False
            End If
            If (objreader.ReadLine = "True") Then
                OptionSI.Checked = False
                OptionUS.Checked = True
            End If
            BWGTextBox.Text = objreader.ReadLine
            TThicknessTextBox.Text = objreader.ReadLine
            ODTextBox.Text = objreader.ReadLine
            PitchTextBox.Text = objreader.ReadLine
            LenghtTextBox.Text = objreader.ReadLine
            T_TubeArrangementTextbox.Text = objreader.ReadLine
        Loop
        objreader.Close()


    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Only the entry fields are cleared. The unit options and the list keep their state.
        txtFields1.Clear()
        BWGTextBox.Clear()
        TThicknessTextBox.Clear()
        ODTextBox.Clear()
        PitchTextBox.Clear()
        LenghtTextBox.Clear()
        T_TubeArrangementTextbox.Text = ""
    End Sub

    Private Sub OptionSI_CheckedChanged(sender As Object, e As EventArgs) Handles OptionSI.CheckedChanged
        Try
            SIUnit = True
            USUnit = False
            ' The flags are set before Measurement_Units runs, and the label texts are read after
            ' it.
            Measurement_Units()

            TThicknessUnitLabel.Text = TubeThicknessUnit
            ODUnitLabel.Text = OutsideDiameterunit
            PitchUnitLabel.Text = PitchUnit
            LengthUnitLabel.Text = TubeLengthUnit
        Catch ex As Exception

        End Try

    End Sub

    Private Sub OptionUS_CheckedChanged(sender As Object, e As EventArgs) Handles OptionUS.CheckedChanged
        Try
            SIUnit = False
            USUnit = True
            Measurement_Units()

            TThicknessUnitLabel.Text = TubeThicknessUnit
            ODUnitLabel.Text = OutsideDiameterunit
            PitchUnitLabel.Text = PitchUnit
            LengthUnitLabel.Text = TubeLengthUnit
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        On Error Resume Next
        ' LoadButton only shows this message.
        MsgBox("This feature isn't available in this Demo version", vbInformation, "Demo version limitation")


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub SearchButton_Click(sender As Object, e As EventArgs) Handles SearchButton.Click
        Try
            With ListBox1
                ' The selection is cleared first so that a search with no match leaves nothing
                ' selected. The resulting SelectedIndexChanged returns at once on -1.
                .SelectedIndex = -1
                If TextBox7.Text <> "" Then
                    For Each item As String In .Items
                        ' The match ignores case and adds the extension, so typing "t1" finds
                        ' "T1.tube". Setting SelectedItem raises SelectedIndexChanged, which loads
                        ' that record.
                        If item.ToLower = TextBox7.Text.ToLower & ".tube" Then
                            .SelectedItem = item
                            Exit For
                        End If
                    Next
                End If
            End With
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, vbOKOnly + vbCritical, "Critical Error")
        End Try

    End Sub

End Class
