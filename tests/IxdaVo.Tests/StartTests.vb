Imports System.Threading

Public Class StartTests
    <Fact>
    Public Sub ProgramStartsWithStartupFormInsideMainWindow()
        ' All four conditions are evaluated together and returned as one flag.
        Dim ok = Ui.Run(Function() TypeOf Ui.MainForm Is IxdaVo.SoftwareMainForm AndAlso
                            Ui.Forms.StartupForm.Visible AndAlso
                            Ui.Forms.StartupForm.MdiParent Is Ui.MainForm AndAlso
                            Ui.MainForm.Text.EndsWith("3.3.0.0"))
        Assert.True(ok)
    End Sub

    ''' <summary>
    ''' The program is started a second time, on a thread of its own (My.Forms are per thread),
    ''' with a stored first-run record it can't read, so the 90 days count as over. That program's
    ''' main window is then disposed, which ends its thread: closing it would end the shared one too.
    ''' </summary>
    <Fact>
    Public Sub ExpiredTrialHidesMainWindowAndStartFormAndShowsOnlyDemoForm()
        Ui.Run(Sub() Return)
        Dim app = Process.GetCurrentProcess.MainModule.FileName
        ' The stored value is kept, "1/1/2000" if there is none, so Finally can write it back
        ' after the unreadable value is stored.
        Dim firstRun = GetSetting(app, "Param", "FRD", "1/1/2000")
        SaveSetting(app, "Param", "FRD", "no date")
        Dim seen As String = Nothing
        Dim done As New ManualResetEvent(False)
        Try
            Dim t As New Thread(Sub()
                                    Dim program As New IxdaVo.My.MyApplication()
                                    AddHandler program.Startup, Sub()
                                                                    ' Created during Startup on the second program's
                                                                    ' thread, the timer ticks on that thread, where that
                                                                    ' program's forms live; the 1500 ms interval gives
                                                                    ' the trial check time to show dmo.
                                                                    Dim timer As New System.Windows.Forms.Timer With {.Interval = 1500}
                                                                    AddHandler timer.Tick, Sub()
                                                                                               timer.Stop()
                                                                                               Dim f = IxdaVo.My.MyProject.Forms
                                                                                               ' Records which of the three forms show, for example
                                                                                               ' "False False True" when only dmo does.
                                                                                               seen = f.SoftwareMainForm.Visible & " " & f.StartupForm.Visible & " " & f.dmo.Visible
                                                                                               f.dmo.Close()
                                                                                               f.SoftwareMainForm.Dispose()
                                                                                               ' done is set only after dmo is closed and the main
                                                                                               ' window disposed, so the wait below ends with that
                                                                                               ' program's thread finishing.
                                                                                               done.Set()
                                                                                           End Sub
                                                                    timer.Start()
                                                                End Sub
                                    program.Run(New String() {})
                                End Sub) With {.IsBackground = True}
            ' Windows Forms needs a single-threaded apartment, which must be set before the thread
            ' starts.
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            ' The timeout keeps the test from hanging: if the tick never fires, seen stays Nothing
            ' and the final assertion fails.
            done.WaitOne(30000)
            t.Join(10000)
        Finally
            SaveSetting(app, "Param", "FRD", firstRun)
        End Try
        Assert.Equal("False False True", seen)
    End Sub

    <Fact>
    Public Sub PickingExample2SetsUsUnitsBeforeGo()
        Dim flags = Ui.Run(Function()
                               Dim s = Ui.Forms.StartupForm
                               If Not s.Visible Then s.Show()
                               ' Example 1 is selected first so that choosing Example 2 is always
                               ' a change of selection and its handler runs.
                               s.ExamplesComboBox.SelectedItem = DesignFlow.Example1
                               s.ExamplesComboBox.SelectedItem = DesignFlow.Example2
                               ' The check box and the two module-level unit flags are joined, so
                               ' one comparison checks all three.
                               Return s.USOption.Checked & " " & IxdaVo.USUnit & " " & IxdaVo.SIUnit
                           End Function)
        Assert.Equal("True True False", flags)
    End Sub
End Class
