' Main MDI window of the heat-exchanger design program, whose menu items, toolbar buttons and
' command buttons open tool forms, external programs, a help PDF or web pages. Tool forms are
' reached through their default instances, and handlers either close a visible instance and show a
' fresh one, or just show and raise the existing one. Two pieces of shared state pass through
' here: the SIUnit/USUnit flags, which are read from Settings.dat at load and used to fill the
' heat-transfer grid, and MyFileTypeIsDesign, which is set just before the load or save form
' appears. Closing this window ends the whole application through Application.Exit.
Imports System.IO
Imports System.Xml.XPath
Imports Microsoft.Win32
Public Class SoftwareMainForm
    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' Shared by three New commands. With two or more MDI children open it asks for confirmation,
    ''' and a Yes clears the log and closes every other open form. In every case it then shows the
    ''' startup form, rebuilt if it was already visible. The empty Catch discards any exception, so
    ''' a failure part way leaves whatever was already closed closed.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, _
                            ByVal e As EventArgs) Handles NewWindowToolStripMenuItem.Click, _
                                                          NewToolStripButton.Click, _
                                                          NewToolStripMenuItem.Click

        Try
            ' Create and show a new form.


            Dim ChildForms As Integer
            ChildForms = Me.MdiChildren.Length

            ' The threshold is two children: with 0 or 1 MDI child no prompt appears and nothing
            ' is closed, while with 3 the prompt appears. A No answer skips the closing but still
            ' reaches the startup-form step below.
            If ChildForms >= 2 Then
                Dim x As DialogResult
                x = MsgBox("Are you sure you want to start a new project?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "New Project")
                If x = MsgBoxResult.Yes Then
                    LogListBox.Items.Clear()

                    ' Walks OpenForms from the top index down because each Close can remove a form
                    ' from the collection and shift later indexes, and counting down keeps the
                    ' indexes still to visit valid. Index 0 is never visited, and the name test
                    ' also spares this main window wherever it sits; with 4 open forms, indexes 3,
                    ' 2 and 1 are checked.
                    For i As Integer = (Application.OpenForms.Count - 1) To 1 Step -1
                        Dim frm As Form = Application.OpenForms(i)
                        If Not Application.OpenForms(i).Name = "SoftwareMainForm" Then
                            frm.Close()
                        End If

                    Next i
                Else

                End If
            End If

            ' Closing a visible default instance disposes it, so the next reference to StartupForm
            ' builds a new form, and setting Visible shows that fresh copy with its state reset. A
            ' hidden form skips the Close and is shown as it was.
            If StartupForm.Visible = True Then
                StartupForm.Close()
                StartupForm.Visible = True
                StartupForm.BringToFront()
            Else
                StartupForm.Visible = True
                StartupForm.BringToFront()
            End If

        Catch ex As System.Exception


        End Try
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        On Error Resume Next
        'closes the forms
        Dim answer = MsgBox("Are you sure you want to quit? ", MsgBoxStyle.Information + _
                            MsgBoxStyle.YesNo, "Exit")
        ' A Yes answer runs End, which stops the process at once without raising the Closing
        ' handler at the bottom of this class, so its Application.Exit is not reached on this
        ' path. A No answer, or anything else, just returns.
        If answer = MsgBoxResult.Yes Then
            End
        End If
        If answer = MsgBoxResult.No Then

        Else

        End If

    End Sub

    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' The toolbar's visibility copies the menu item's Checked value as it stands at the moment
        ' of the click.
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StatusBarToolStripMenuItem.Click
        ' This entry hides or shows SplitContainer1, so every control inside that container goes
        ' with it.
        SplitContainer1.Visible = StatusBarToolStripMenuItem.Checked
    End Sub
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CascadeToolStripMenuItem.Click
        'Arranges the child form after cascade
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileVerticalToolStripMenuItem.Click
        ' Arranges the child forms after vertical tile
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        'Arranges the child forms after horizontal tile
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    ''' <summary>
    ''' MdiChildren returns an array built at the time of the call, so closing children inside the
    ''' loop does not disturb the enumeration.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Same sequence as ShowNewForm: the prompt at two or more children, the backward close loop
    ''' sparing this window, then the startup form rebuilt or shown. The two copies need to change
    ''' together for the button and the New commands to behave alike.
    ''' </summary>
    Private Sub NewProjectButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewProjectButton.Click
        Try


            Dim ChildForms As Integer
            ChildForms = Me.MdiChildren.Length

            If ChildForms >= 2 Then
                Dim x As DialogResult
                x = MsgBox("Are you sure you want to start a new project?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "New Project")
                If x = MsgBoxResult.Yes Then
                    LogListBox.Items.Clear()

                    For i As Integer = (Application.OpenForms.Count - 1) To 1 Step -1
                        Dim frm As Form = Application.OpenForms(i)
                        If Not Application.OpenForms(i).Name = "SoftwareMainForm" Then
                            frm.Close()
                        End If

                    Next i
                Else

                End If
            End If

            If StartupForm.Visible = True Then
                StartupForm.Close()
                StartupForm.Visible = True
                StartupForm.BringToFront()
            Else
                StartupForm.Visible = True
                StartupForm.BringToFront()
            End If

        Catch ex As System.Exception


        End Try
    End Sub

    Private Sub Command19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command19.Click
        'the button opens the pumping power calculator
        On Error Resume Next
        ' Starts the calculator executable from the program folder. If the file is missing, On
        ' Error Resume Next drops the error and nothing visible happens.
        System.Diagnostics.Process.Start(Application.StartupPath & "\PumpingPowerCalc.exe")

    End Sub

    Private Sub Command14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhysProps.Click
        'shows properties data base
        Try
            Dim dbFile As String

            ' dblocation.txt in the program folder holds the database path on its first line, and
            ' any later lines are ignored.
            Dim objReader As New System.IO.StreamReader(System.Windows.Forms.Application.StartupPath & "\dblocation.txt")

            ' ReadLine returns Nothing for an empty file, which makes the Process.Start call below
            ' throw and sends control to the Catch.
            dbFile = objReader.ReadLine
            objReader.Close()
            System.Diagnostics.Process.Start(dbFile)
        Catch ex As System.Exception
            ' Any failure (a missing dblocation.txt, an empty path, or a path that cannot be
            ' started) shows the error text and then raises the dblocation form, the same form
            ' reached from the database-location settings menu.
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly _
                   , "Database Location Error")
            dblocation.Visible = True
            dblocation.BringToFront()
        End Try


    End Sub


    ''' <summary>
    ''' Only shows an information message; no form or calculation is opened.
    ''' </summary>
    Private Sub Foulingbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Foulingbtn.Click
        On Error Resume Next

        MsgBox("This feature isn't available with this demo version", MsgBoxStyle.Information, "Demo version limitation")

    End Sub

    ''' <summary>
    ''' Only sets Visible. Unlike the menu entry for U_values, it neither rebuilds nor raises the
    ''' form, so an already open copy keeps its state and may stay behind other windows.
    ''' </summary>
    Private Sub Command15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UoButton.Click
        'This button open u-values form
        On Error Resume Next
        U_values.Visible = True

    End Sub


    Private Sub Command9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCounts.Click
        'this button open tube_count form
        On Error Resume Next
        ' Same close-and-rebuild pattern as the startup form: a visible instance is disposed and a
        ' new one shown, so its entries are reset.
        If tubecounts.Visible = True Then
            tubecounts.Close()
            tubecounts.Visible = True
            tubecounts.BringToFront()
        Else
            tubecounts.Visible = True
            tubecounts.BringToFront()
        End If


    End Sub

    Private Sub Command16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StdPipeSizes.Click
        'this button open tube pipe sizes form
        On Error Resume Next

        ' Setting Visible and calling Show both display the form. Unlike the menu entry, an open
        ' instance is kept rather than rebuilt.
        pipesize.Visible = True
        pipesize.Show()



    End Sub

    ''' <summary>
    ''' Only sets Visible on the default tubes instance, with no rebuild or raise; the menu entry
    ''' for the same form does both.
    ''' </summary>
    Private Sub Command11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command11.Click
        On Error Resume Next

        'this button open user tubes form
        tubes.Visible = True

    End Sub

    ''' <summary>
    ''' Shows the default User_Fluids instance as it stands; the Components menu entry rebuilds a
    ''' visible copy instead.
    ''' </summary>
    Private Sub Command10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command10.Click
        'this button opens user fluids form
        On Error Resume Next

        User_Fluids.Visible = True


    End Sub


    ''' <summary>
    ''' Shows the default Uo instance without rebuilding or raising it.
    ''' </summary>
    Private Sub Command12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command12.Click
        'this button open user overall heat transfer coefficients
        On Error Resume Next
        Uo.Visible = True

    End Sub
    Private Sub Command5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command5.Click
        On Error Resume Next
        ' Show keeps an open About form as it is, whereas the About menu entry rebuilds a visible
        ' one.
        FrmAbout.Show()
    End Sub

    ''' <summary>
    ''' Opens the help PDF from the program folder. The same call is repeated in two other handlers,
    ''' so a renamed help file has to change in all three.
    ''' </summary>
    Private Sub Command4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command4.Click
        On Error Resume Next
        'Help files
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\IxdaVohelp.pdf")

    End Sub

    ''' <summary>
    ''' Same behaviour as the Exit menu handler, including the End path that bypasses the Closing
    ''' handler.
    ''' </summary>
    Private Sub Command6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command6.Click
        'exit
        On Error Resume Next
        Dim answer = MsgBox("Are you sure you want to quit? ", MsgBoxStyle.Information + _
                            MsgBoxStyle.YesNo, "Exit")
        If answer = MsgBoxResult.Yes Then
            End
        End If
        If answer = MsgBoxResult.No Then

        Else

        End If
    End Sub


    ''' <summary>
    ''' Shows and raises the default unit form without rebuilding it; the View Units menu entry does
    ''' the same.
    ''' </summary>
    Private Sub Command18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unitsbutton.Click
        On Error Resume Next
        unit.Visible = True
        unit.BringToFront()

    End Sub


    ''' <summary>
    ''' Sets the shared MyFileTypeIsDesign flag before LoadForm becomes visible, so the chosen
    ''' project type is already in place when that form appears. The rating entry below differs only
    ''' in storing False.
    ''' </summary>
    Private Sub DesignRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignRateToolStripMenuItem.Click
        On Error Resume Next
        MyFileTypeIsDesign = True

        LoadForm.Visible = True
        LoadForm.BringToFront()

    End Sub

    Private Sub RatingProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatingProjectToolStripMenuItem.Click
        On Error Resume Next
        MyFileTypeIsDesign = False

        LoadForm.Visible = True
        LoadForm.BringToFront()

    End Sub

    ''' <summary>
    ''' Same ordering as the load entries: the flag is stored first, then SaveForm is shown and
    ''' raised. The rating save entry below stores False instead.
    ''' </summary>
    Private Sub DesignProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignProjectToolStripMenuItem.Click
        'this option saves the calculating as a design project
        On Error Resume Next

        MyFileTypeIsDesign = True


        SaveForm.Visible = True
        SaveForm.BringToFront()

    End Sub

    Private Sub RatingProjectToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatingProjectToolStripMenuItem1.Click
        'this option saves the calculating as a rating project
        On Error Resume Next

        MyFileTypeIsDesign = False

        SaveForm.Visible = True
        SaveForm.BringToFront()

    End Sub

    Private Sub ViewUnitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewUnitsToolStripMenuItem.Click
        On Error Resume Next

        unit.Visible = True
        unit.BringToFront()

    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        On Error Resume Next
        'Help files
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\IxdaVohelp.pdf")

    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        On Error Resume Next
        'Help files
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\IxdaVohelp.pdf")

    End Sub

    ''' <summary>
    ''' Same lookup as the PhysProps button: the first line of dblocation.txt is passed to
    ''' Process.Start, and the dblocation form is raised on any failure.
    ''' </summary>
    Private Sub PhysicalPropertyEstimationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhysicalPropertyEstimationToolStripMenuItem.Click
        Try
            Dim dbFile As String

            Dim objReader As New System.IO.StreamReader(System.Windows.Forms.Application.StartupPath & "\dblocation.txt")

            dbFile = objReader.ReadLine
            objReader.Close()
            System.Diagnostics.Process.Start(dbFile)
        Catch ex As System.Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly _
                   , "Database Location Error")
            dblocation.Visible = True
            dblocation.BringToFront()
        End Try
    End Sub

    Private Sub FoulingFactorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoulingFactorsToolStripMenuItem.Click
        On Error Resume Next
        ' Starts the fouling-factors executable from the program folder, with any launch error
        ' suppressed.
        System.Diagnostics.Process.Start(Application.StartupPath & "\FoulingFactors.exe")

    End Sub

    Private Sub OverallHTCoefficientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverallHTCoefficientToolStripMenuItem.Click
        On Error Resume Next
        ' Menu entries use the close-and-rebuild pattern, so opening a tool from the menu discards
        ' the state of a copy that is already visible.
        If U_values.Visible = True Then
            U_values.Close()
            U_values.Visible = True
            U_values.BringToFront()
        Else
            U_values.Visible = True
            U_values.BringToFront()
        End If

    End Sub

    Private Sub StandardTubeSizesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandardTubeSizesToolStripMenuItem.Click
        On Error Resume Next
        If pipesize.Visible = True Then
            pipesize.Close()
            pipesize.Visible = True
            pipesize.BringToFront()
        Else
            pipesize.Visible = True
            pipesize.BringToFront()
        End If
    End Sub

    Private Sub TubeCountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubeCountsToolStripMenuItem.Click
        On Error Resume Next
        'this button open tube_count form
        If tubecounts.Visible = True Then
            tubecounts.Close()
            tubecounts.Visible = True
            tubecounts.BringToFront()
        Else
            tubecounts.Visible = True
            tubecounts.BringToFront()
        End If
    End Sub

    Private Sub ComponentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComponentsToolStripMenuItem.Click
        On Error Resume Next

        'this button opens user fluids form

        If User_Fluids.Visible = True Then
            User_Fluids.Close()
            User_Fluids.Visible = True
            User_Fluids.BringToFront()
        Else
            User_Fluids.Visible = True
            User_Fluids.BringToFront()
        End If

    End Sub

    Private Sub TubeSizesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubeSizesToolStripMenuItem.Click
        On Error Resume Next

        'this button open user tubes form
        If tubes.Visible = True Then
            tubes.Close()
            tubes.Visible = True
            tubes.BringToFront()
        Else
            tubes.Visible = True
            tubes.BringToFront()
        End If


    End Sub

    Private Sub OverallHTCoefficientToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverallHTCoefficientToolStripMenuItem1.Click
        On Error Resume Next
        'this button open user overall heat transfer coefficients
        If Uo.Visible = True Then
            Uo.Close()
            Uo.Visible = True
            Uo.BringToFront()
        Else
            Uo.Visible = True
            Uo.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the database-location form when it is open, the same form the property-database
    ''' handlers raise after a lookup failure.
    ''' </summary>
    Private Sub PhyProDatabaseLocationSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhyProDatabaseLocationSettingsToolStripMenuItem.Click
        On Error Resume Next

        If dblocation.Visible = True Then
            dblocation.Close()
            dblocation.Visible = True
            dblocation.BringToFront()
        Else
            dblocation.Visible = True
            dblocation.BringToFront()
        End If

    End Sub

    Private Sub ImportFromToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFromToolStripMenuItem.Click
        On Error Resume Next
        ' The XML import menu rebuilds a visible form, while the ImpxmlBtn button keeps it.
        If xml_import.Visible = True Then
            xml_import.Close()
            xml_import.Visible = True
            xml_import.BringToFront()
        Else
            xml_import.Visible = True
            xml_import.BringToFront()
        End If
    End Sub

    Private Sub ImportFromMsExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFromMsExcelToolStripMenuItem.Click
        On Error Resume Next
        ' The Excel import menu and the ImpxlsBtn button both rebuild a visible form.
        If importxls.Visible = True Then
            importxls.Close()
            importxls.Visible = True
            importxls.BringToFront()
        Else
            importxls.Visible = True
            importxls.BringToFront()
        End If
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        On Error Resume Next
        If FrmAbout.Visible = True Then
            FrmAbout.Close()
            FrmAbout.Visible = True
            FrmAbout.BringToFront()
        Else
            FrmAbout.Visible = True
            FrmAbout.BringToFront()
        End If
    End Sub
    ''' <summary>
    ''' There is no error handler here or in the next handler, so a launch failure reaches the
    ''' caller as an exception, unlike the later web-address handlers that use On Error Resume Next.
    ''' </summary>
    Private Sub VisitGarreTorcomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitGarreTorcomToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.garretor.com")
    End Sub

    Private Sub VisitGarreTornetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitGarreTornetToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.garretor.net")
    End Sub

    ''' <summary>
    ''' Runs once, when the main window first loads. It checks dDateGood(90), shows the startup
    ''' form, restores the unit system from Settings.dat and writes the version into the title, and
    ''' On Error Resume Next lets each later step run even if an earlier one fails.
    ''' </summary>
    Private Sub SoftwareMainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' When dDateGood(90) returns False the main window, and the startup form inside it, is
        ' hidden once it has been shown (a Hide here would be undone by the Show that raised
        ' Load); the startup form below is still shown and the settings are still read.
        If dDateGood(90) = False Then
            BeginInvoke(New MethodInvoker(AddressOf Hide))
        End If

        StartupForm.Visible = True
        StartupForm.BringToFront()

        ' Without Settings.dat both unit flags keep their current values, and the heat-transfer
        ' handlers later fall back to SI if both are still False.
        If System.IO.File.Exists(Application.StartupPath & "\Settings.dat") Then
            Dim i As String
            Dim objReader As System.IO.StreamReader = System.IO.File.OpenText(Application.StartupPath & "\Settings.dat")

            ' Every line is read and the last matching line wins. For example, "SI Units" followed
            ' by "English (U.S.) Units" leaves USUnit True and SIUnit False. Lines that match
            ' neither text exactly are ignored.
            While objReader.Peek <> -1

                i = objReader.ReadLine()


                If i = "SI Units" Then
                    SIUnit = True
                    USUnit = False

                End If

                If i = "English (U.S.) Units" Then
                    SIUnit = False
                    USUnit = True

                End If
            End While

            objReader.Close()
        End If


        Me.Text = "Shell & Tube Heat Exchanger Design (S&THex) - DEMO VERSION - Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision

    End Sub

    Private Sub ImpxmlBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpxmlBtn.Click
        'this button shows the xml_import form

        On Error Resume Next
        ' Unlike the XML import menu entry, a visible xml_import is only raised, not closed and
        ' rebuilt, so its current contents stay.
        If xml_import.Visible = True Then
            xml_import.BringToFront()

        Else
            xml_import.Visible = True
            xml_import.BringToFront()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows SettingsForm when hidden and raises it either way, keeping an open instance.
        ' Without an error handler here, any exception while showing it propagates.
        If SettingsForm.Visible = False Then
            SettingsForm.Visible = True
            SettingsForm.BringToFront()
        Else
            SettingsForm.BringToFront()

        End If

    End Sub

    Private Sub KButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton.Click
        On Error Resume Next

        ' Shows the conductivity form if hidden, otherwise only raises it, so its current state is
        ' kept.
        If MaterialThermalConductivity.Visible = False Then
            MaterialThermalConductivity.Visible = True
            MaterialThermalConductivity.BringToFront()

        Else
            MaterialThermalConductivity.BringToFront()
        End If
    End Sub
    Private Sub hButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hButton.Click
        On Error Resume Next

        ' The form is shown before its grid is filled, and HtTransferData then loads
        ' hForm.DataGridView1 for the active unit system.
        hForm.Visible = True
        hForm.BringToFront()
        ' The two checks are independent, so if both flags were True the grid would be filled for
        ' SI and then refilled for US, leaving the US data.
        If SIUnit = True Then
            HtTransferData(hForm.DataGridView1, "SI")

        End If
        If USUnit = True Then
            HtTransferData(hForm.DataGridView1, "US")

        End If
        ' With neither flag set, SI becomes the default and both flags are updated, so later code
        ' sees SI as the chosen system.
        If SIUnit = False And USUnit = False Then
            SIUnit = True
            USUnit = False
            HtTransferData(hForm.DataGridView1, "SI")

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try

            ' Close-and-rebuild pattern inside a Try whose empty Catch discards any exception.
            If BWGForm.Visible = True Then
                BWGForm.Close()
                BWGForm.Visible = True
                BWGForm.BringToFront()
            Else

                BWGForm.Visible = True
                BWGForm.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as hButton_Click: show, fill for the active units, and default to SI when neither
    ''' flag is set. Both handlers need to change together to keep the unit rules the same.
    ''' </summary>
    Private Sub HeatTransferCoefficientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HeatTransferCoefficientToolStripMenuItem.Click
        On Error Resume Next
        hForm.Visible = True
        hForm.BringToFront()

        If SIUnit = True Then
            HtTransferData(hForm.DataGridView1, "SI")

        End If
        If USUnit = True Then
            HtTransferData(hForm.DataGridView1, "US")

        End If
        If SIUnit = False And USUnit = False Then
            SIUnit = True
            USUnit = False
            HtTransferData(hForm.DataGridView1, "SI")

        End If

    End Sub

    Private Sub MaterialThermalConductivityToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaterialThermalConductivityToolStripMenuItem.Click
        On Error Resume Next
        If MaterialThermalConductivity.Visible = False Then
            MaterialThermalConductivity.Visible = True
            MaterialThermalConductivity.BringToFront()

        Else
            MaterialThermalConductivity.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Same as the BWG button, rebuilding a visible BWGForm and discarding exceptions.
    ''' </summary>
    Private Sub BWGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BWGToolStripMenuItem.Click
        Try

            If BWGForm.Visible = True Then
                BWGForm.Close()
                BWGForm.Visible = True
                BWGForm.BringToFront()
            Else

                BWGForm.Visible = True
                BWGForm.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ImpxlsBtn_Click(sender As Object, e As EventArgs) Handles ImpxlsBtn.Click
        ' No error handler here, so an exception while rebuilding importxls propagates, whereas
        ' the matching menu entry suppresses it.
        If importxls.Visible = True Then
            importxls.Close()
            importxls.Visible = True
            importxls.BringToFront()
        Else
            importxls.Visible = True
            importxls.BringToFront()
        End If
    End Sub

    Private Sub VisitGarreTororgToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VisitGarreTororgToolStripMenuItem.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.garretor.org")

    End Sub

    Private Sub UnitsConverterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitsConverterToolStripMenuItem.Click
        ' The menu entry and UnitsConButton both rebuild a visible UnitConverter, and neither
        ' suppresses errors.
        If UnitConverter.Visible = True Then
            UnitConverter.Close()
            UnitConverter.Visible = True
            UnitConverter.BringToFront()
        Else
            UnitConverter.Visible = True
            UnitConverter.BringToFront()
        End If


    End Sub

    Private Sub UnitsConButton_Click(sender As Object, e As EventArgs) Handles UnitsConButton.Click
        If UnitConverter.Visible = True Then
            UnitConverter.Close()
            UnitConverter.Visible = True
            UnitConverter.BringToFront()
        Else
            UnitConverter.Visible = True
            UnitConverter.BringToFront()
        End If
    End Sub

    Private Sub UserCorrelationsButton_Click(sender As Object, e As EventArgs) Handles UserCorrelationsButton.Click
        On Error Resume Next

        ' Both branches do the same thing, so AddCorrelationForm is shown and raised and never
        ' rebuilt, keeping any open copy's state.
        If AddCorrelationForm.Visible = True Then
            AddCorrelationForm.Visible = True
            AddCorrelationForm.BringToFront()

        Else
            AddCorrelationForm.Visible = True
            AddCorrelationForm.BringToFront()
        End If

    End Sub

    Private Sub NusseltNumberCorrelationsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NusseltNumberCorrelationsToolStripMenuItem.Click
        On Error Resume Next

        ' Same as the correlations button: the form is shown and raised whether or not it was
        ' visible.
        If AddCorrelationForm.Visible = True Then
            AddCorrelationForm.Visible = True
            AddCorrelationForm.BringToFront()

        Else
            AddCorrelationForm.Visible = True
            AddCorrelationForm.BringToFront()
        End If

    End Sub

    Private Sub DrawingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DrawingsToolStripMenuItem.Click
        On Error Resume Next
        ' Shows and raises the default DrawingsForm without rebuilding it.
        DrawingsForm.Visible = True
        DrawingsForm.BringToFront()
    End Sub

    Private Sub SoftwareMainForm_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        On Error Resume Next
        ' Application.Exit closes every open form and ends the message loop, so closing the main
        ' window also ends forms that were only hidden. Under Mono, Application.Exit raises this
        ' event again, so it is called only on the first run.
        Static exiting As Boolean
        ' Static keeps the flag across calls on this form, so a second Closing returns before it
        ' reaches Application.Exit again.
        If exiting Then Exit Sub
        exiting = True
        Application.Exit()

    End Sub

    ''' <summary>
    ''' This handler and the two after it open a web address with any launch error suppressed.
    ''' </summary>
    Private Sub GarreTorComToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GarreTorComToolStripMenuItem.Click
        On Error Resume Next

        System.Diagnostics.Process.Start("http://www.garretor.com/buy-now/")
    End Sub

    Private Sub GarreTorNetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GarreTorNetToolStripMenuItem.Click
        On Error Resume Next

        System.Diagnostics.Process.Start("http://www.garretor.net/buy-now/")
    End Sub

    Private Sub HeatExchangersSoftwarecomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HeatExchangersSoftwarecomToolStripMenuItem.Click
        On Error Resume Next

        System.Diagnostics.Process.Start("https://www.hx-store.example/buy-now/")
    End Sub
End Class
