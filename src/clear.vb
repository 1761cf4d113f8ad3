''' <summary>
''' Resets a form's controls and checks an activation code before storing it in the user's settings.
''' clearall blanks text boxes, combo boxes and labels and unchecks check boxes, while cleartext
''' blanks only text boxes and combo boxes. Each walks only the form's direct children and then
''' repaints the form.
''' </summary>
Module clear
    Function clearall(ByVal Form As Form)
        ' A failing assignment on one control is skipped, so the loop still visits the rest.
        On Error Resume Next
        Dim i As Integer = 0
        For i = 0 To Form.Controls.Count - 1
            If TypeOf Form.Controls.Item(i) Is TextBox Then Form.Controls.Item(i).Text = ""
            If TypeOf Form.Controls.Item(i) Is ComboBox Then Form.Controls.Item(i).Text = ""
            If TypeOf Form.Controls.Item(i) Is Label Then Form.Controls.Item(i).Text = ""
            If TypeOf Form.Controls.Item(i) Is CheckBox Then DirectCast(Form.Controls.Item(i), CheckBox).Checked = False
        Next i
        Form.Refresh()
    End Function
    Function cleartext(ByVal Form As Form)
        On Error Resume Next
        Dim i As Integer = 0
        For i = 0 To Form.Controls.Count - 1
            If TypeOf Form.Controls.Item(i) Is TextBox Then Form.Controls.Item(i).Text = ""
            If TypeOf Form.Controls.Item(i) Is ComboBox Then Form.Controls.Item(i).Text = ""
        Next i
        Form.Refresh()
    End Function
    Public Function acv(ByVal ac As String) As String
        Try
            Dim da As Date
            Dim dmt As Boolean = False
            ' A code is accepted only if UnitsModule.Dec's output converts through CDate and that
            ' text then parses back as a date; a failed CDate throws and is reported by the Catch.
            Dim s As String = CStr(CDate(UnitsModule.Dec(ac)))
            If DateTime.TryParse(s, da) Then
                dmt = True
                ' The raw code, not the date, is stored under section Param, key FRD, with the
                ' executable's full path as the application name.
                SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", ac)
            Else
                dmt = False
                MsgBox("Invalid code", MsgBoxStyle.Critical, "Error")
            End If
            Return acv
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Function

End Module
