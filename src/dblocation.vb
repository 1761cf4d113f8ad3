Imports System.IO
Public Class dblocation

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Under On Error Resume Next, a missing file leaves file as Nothing, so the loop is skipped
    ''' and the failing Close is ignored, and the box keeps its designer text.
    ''' </summary>
    Private Sub dblocation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        Dim file As System.IO.StreamReader
        Dim SourceFile As String = "dblocation.txt"
        file = System.IO.File.OpenText(Application.StartupPath & "\" & SourceFile)
        ' Each line read replaces the box's text, so only the file's last line survives; an empty
        ' file changes nothing.
        Do While file IsNot Nothing AndAlso file.Peek <> -1
            locationtext.Text = file.ReadLine()
        Loop
        file.Close()

    End Sub

    Private Sub Browse_Click(sender As Object, e As EventArgs) Handles Browse.Click
        On Error Resume Next
        With OpenFileDialog1
            .Filter = "GarreTor Physical Properties (*.exe)|*.exe|"
            .InitialDirectory = Application.StartupPath
            ' Cancelling leaves the text as it was; nothing reaches the file until Save.
            If .ShowDialog() = DialogResult.OK Then Me.locationtext.Text = .FileName
        End With

    End Sub

    Private Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click
        On Error Resume Next
        Dim file As New System.IO.StreamWriter(Application.StartupPath & "\dblocation.txt")
        file.WriteLine(locationtext.Text)
        file.Close()
        ' Execution carried on past any failure in the open, write or close above, so Err.Number
        ' reports an error from any of those three steps.
        If Err.Number <> 0 Then
            MsgBox("The location could not be saved.", MsgBoxStyle.Exclamation)
        Else
            MsgBox("Saved!", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub closedb_Click(sender As Object, e As EventArgs) Handles closedb.Click
        On Error Resume Next
        Me.Close()

    End Sub


    ''' <summary>
    ''' CheckedChanged also fires on unchecking, and Checked is not tested, so this path is written
    ''' whenever the button toggles; write errors are silently dropped.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Try
            locationtext.Text = "C:\Program Files\garretor\DBDEMO\Property database Demo.exe"
            Dim file As New System.IO.StreamWriter(Application.StartupPath & "\dblocation.txt")
            file.WriteLine(locationtext.Text)
            file.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same as the first option but with the x86 folder; the writer replaces the file's contents
    ''' rather than appending.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Try
            locationtext.Text = "C:\Program Files (x86)\garretor\DBDEMO\Property database Demo.exe"
            Dim file As New System.IO.StreamWriter(Application.StartupPath & "\dblocation.txt")
            file.WriteLine(locationtext.Text)
            file.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
