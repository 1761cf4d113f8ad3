' Keeps a folder of small text records under the startup path's UserDB\U directory, one ".u" file
' per ID, holding the ID, two unit flags, a name and an overall heat transfer coefficient. The
' list box shows the folder's file names and is rebuilt after each load, save and delete. Choosing
' a list entry reads that file back into the fields, and a search picks an entry by ID. The two
' unit options write the shared SIUnit and USUnit flags, and each then refreshes the unit label.
Option Explicit On
Imports System.IO

Public Class Uo

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub Uo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        ListBox1.Items.Clear()
        Dim di As New IO.DirectoryInfo(Application.StartupPath & "\UserDB\U\")
        Dim aryFi As IO.FileInfo() = Nothing
        Dim fi As IO.FileInfo
        Dim myfiles As String = Application.StartupPath & "\UserDB\U\"
        aryFi = di.GetFiles("*.u")
        For Each fi In aryFi
            ListBox1.Items.Add(fi.Name)
        Next

        ' Setting Checked raises that option's CheckedChanged handler, which resets the shared
        ' flags and the unit label. When neither flag is set, SI is the default.
        If SIUnit = True Then
            OptionSI.Checked = True
        ElseIf USUnit = True Then
            OptionUS.Checked = True
        Else
            OptionSI.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' Writes five lines in a fixed order: ID, SI state, US state, name, coefficient.
    ''' ListBox1_SelectedIndexChanged reads them back in that same order, so the two handlers must
    ''' change together.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        On Error Resume Next

        If (txtFields1.Text = Nothing) Or (txtFields1.Text = "") Then
            MsgBox("Please enter a file name under ID", MsgBoxStyle.Critical, "Error")
        Else
            Dim sFileName As String
            Dim myfolder As String = Application.StartupPath & "\UserDB\U\"
            Dim Ftype As String = Nothing
            Ftype = ".u"
            ' For example, ID "A1" gives <startup>\UserDB\U\A1.u.
            sFileName = myfolder & txtFields1.Text & Ftype

            If File.Exists(sFileName) Then
                Dim Result As Integer

                Result = MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Duplicate ID")
                If Result = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            Dim Writefile As StreamWriter

            ' Under On Error Resume Next, Err keeps any earlier error. Clearing it first means the
            ' check below reacts only to a failure of CreateText.
            Err.Clear()
            ' CreateText truncates an existing file, which is why overwriting needs the
            ' confirmation above.
            Writefile = File.CreateText(sFileName)
            If Err.Number <> 0 Then
                MsgBox("The file could not be created: " & Err.Description, MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Writefile.WriteLine(txtFields1.Text)
            ' Boolean values are written as "True" or "False", and the reader compares against
            ' "True".
            Writefile.WriteLine(OptionSI.Checked)
            Writefile.WriteLine(OptionUS.Checked)
            Writefile.WriteLine(NametxtFields.Text)
            Writefile.WriteLine(OverallHTtxtFields.Text)
            Writefile.Close()

            ' Rebuilt from disk so a new file appears in the list. An overwritten one appears only
            ' once.
            ListBox1.Items.Clear()
            Dim di As New IO.DirectoryInfo(Application.StartupPath & "\UserDB\U\")
            Dim aryFi As IO.FileInfo() = Nothing
            Dim fi As IO.FileInfo
            Dim myfiles As String = Application.StartupPath & "\UserDB\U\"
            aryFi = di.GetFiles("*.u")
            For Each fi In aryFi
                ListBox1.Items.Add(fi.Name)
            Next

        End If

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        Try
            If ListBox1.SelectedIndex = -1 Then
                MsgBox("Please select a ID to delete", MsgBoxStyle.Critical, "Error")
            Else
                ' List items are full file names with the ".u" extension, so each one joins the
                ' folder path unchanged.
                Dim filename As String = ListBox1.SelectedItem
                'first confirm with the user
                Dim Result As Integer

                Result = MsgBox("Are you sure you want to delete the selected ID?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                If Result = MsgBoxResult.Yes Then 'if the answer is yes, delete the listbox item and the corresponding file
                    File.Delete(Application.StartupPath & "\UserDB\U\" & filename)
                    ' Clearing the list raises SelectedIndexChanged with index -1, which the
                    ' reader ignores.
                    ListBox1.Items.Clear()
                    Dim di As New IO.DirectoryInfo(Application.StartupPath & "\UserDB\U\")
                    Dim aryFi As IO.FileInfo() = Nothing
                    Dim fi As IO.FileInfo
                    Dim myfiles As String = Application.StartupPath & "\UserDB\U\"
                    aryFi = di.GetFiles("*.u")
                    For Each fi In aryFi
                        ListBox1.Items.Add(fi.Name)
                    Next
                Else
                    Return ' then do nothing
                End If

            End If
        Catch ex As Exception
            MsgBox("An error has occurred: " + ex.Message, MsgBoxStyle.Critical, "Critical Error")
        End Try
    End Sub

    ''' <summary>
    ''' Each loop pass reads one five-line record. If a file holds more lines, later records
    ''' overwrite the fields. An option changes only when its line reads "True", so a record with
    ''' both flags "False" leaves the current option as it is.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        On Error Resume Next
        ' Clearing the list or selecting nothing gives -1, which means there is no file to open.
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        Dim Connection As StreamReader
        Dim isoFolder As String = Application.StartupPath()
        Dim fullFileName As String = ListBox1.SelectedItem
        'file reader opens the file
        Connection = File.OpenText(isoFolder & "\UserDB\U\" & fullFileName)
        If Connection Is Nothing Then Exit Sub

        'read from name and heat transfer coefficient
        Do Until Connection.Peek = -1
            txtFields1.Text = Connection.ReadLine
            Dim optionSIChk As String = Connection.ReadLine
            If optionSIChk = "True" Then
                ' Changing Checked raises the option handlers, so the shared unit flags and the
                ' label follow the loaded record.
                OptionSI.Checked = True
                optionUS.checked = false
            End If
            Dim optionUSChk As String = Connection.ReadLine
            If optionUSChk = "True" Then
                OptionSI.Checked = False
                optionUS.checked = True
            End If
            NametxtFields.Text = Connection.ReadLine
            OverallHTtxtFields.Text = Connection.ReadLine

        Loop
        Connection.Close()
    End Sub
    ''' <summary>
    ''' Clears only the three text fields. The unit option stays as it is.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        txtFields1.Clear()
        NametxtFields.Clear()
        OverallHTtxtFields.Clear()
    End Sub

    ''' <summary>
    ''' Runs whenever the option's state changes, whether on or off, and sets SI as current.
    ''' Measurement_Units is called before the label reads OverallHeatTransferCoeeficientUnit. Any
    ''' exception is ignored.
    ''' </summary>
    Private Sub OptionSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionSI.CheckedChanged
        Try
            SIUnit = True
            USUnit = False
            Measurement_Units()
            OverallHTransferCoeffUnitLabel.Text = OverallHeatTransferCoeeficientUnit
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This handler mirrors the SI handler but makes US current.
    ''' </summary>
    Private Sub OptionUS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionUS.CheckedChanged
        Try
            SIUnit = False
            USUnit = True
            Measurement_Units()
            OverallHTransferCoeffUnitLabel.Text = OverallHeatTransferCoeeficientUnit
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This button only shows an information message and reads or writes no files.
    ''' </summary>
    Private Sub LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        On Error Resume Next

        MsgBox("This feature is not available in this Demo version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' The index is reset to -1 first, so an empty or unmatched search leaves nothing selected. The
    ''' match ignores case and adds ".u" to the search text, so "pipe" selects "Pipe.u". Selecting
    ''' the match raises SelectedIndexChanged, which loads that file into the fields.
    ''' </summary>
    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        Try
            With ListBox1
                Dim s As String
                .SelectedIndex = -1
                If TextBox7.Text <> "" Then
                    For Each s In .Items
                        If s.ToLower = TextBox7.Text.ToLower + ".u" Then
                            .SelectedItem = s
                            Exit For
                        End If
                    Next
                End If
            End With
        Catch ex As Exception
            MsgBox("An error has occurred: " + ex.Message, MsgBoxStyle.Critical, "Critical Error")

        End Try
    End Sub

End Class
