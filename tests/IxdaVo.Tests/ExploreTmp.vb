Public Class ExploreTmp
    <Fact>
    Public Sub Explore()
        Dim log As New List(Of String)
        Dim count = 0
        Ui.Run(Sub() AddHandler Application.ThreadException, Sub(s, e)
                                                                 count += 1
                                                                 If count < 3 Then File.AppendAllText("/tmp/design/threadex.txt", e.Exception.ToString() & vbLf)
                                                             End Sub)
        Dim forms = Function() String.Join(",", Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name & ":" & f.Visible))
        Try
            DesignFlow.OpenDesign(DesignFlow.Example3, cases:=True)
            Ui.Run(Sub() log.Add("opened " & forms() & " casesOn " & IxdaVo.CasesOn & " ex " & count))
            DesignFlow.Calculate(11)
            Ui.Run(Sub() log.Add("calc " & forms() & " casesOn " & IxdaVo.CasesOn & " Xp " & Ui.Forms.Design1Steps.Xp.Value & " ex " & count & " en " & Ui.Forms.AddCaseButtonForm.AddCaseButton.Enabled))
            File.WriteAllLines("/tmp/design/log.txt", log)
            Ui.Pump(500)
            Process.Start("import", "-window root /tmp/design/cases.png").WaitForExit()
            DesignFlow.OpenDesign(DesignFlow.Example1)
            Ui.Run(Sub() log.Add("next " & forms() & " ex " & count))
        Catch ex As Exception
            log.Add(ex.ToString())
        End Try
        log.AddRange(Ui.TakeMessages())
        File.WriteAllLines("/tmp/design/log.txt", log)
    End Sub
End Class
