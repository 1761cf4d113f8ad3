Imports System.Reflection

''' <summary>Databases and tools opened from the main window's buttons and menus.</summary>
Public Class DatabaseToolsTests

    ''' <summary>
    ''' The main form is looked up again on every access rather than kept, so each test reaches the
    ''' same form through one short name.
    ''' </summary>
    Private Shared ReadOnly Property Main As IxdaVo.SoftwareMainForm
        Get
            Return Ui.Forms.SoftwareMainForm
        End Get
    End Property

    ''' <summary>Windows > Close All, then New from the toolbar: a fresh start form, which sets SI units.</summary>
    Private Shared Sub NewStart()
        ' Close All runs before New, so windows left by an earlier test are closed before the
        ' start form opens; AboutWindowsMenuAndViewToggles checks that Close All empties
        ' MdiChildren.
        Main.CloseAllToolStripMenuItem.PerformClick()
        Main.NewToolStripButton.PerformClick()
    End Sub

    Private Shared Sub Pick(combo As ComboBox, text As String)
        ' Items are matched by their exact, case-sensitive ToString text. A text that is not
        ' listed gives IndexOf -1, which clears the selection instead of failing here, so a
        ' misspelt choice only shows up in a later assertion.
        combo.SelectedIndex = combo.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList().IndexOf(text)
    End Sub

    ''' <summary>Answers the next file dialog (a Mono form) with the given path.</summary>
    Private Shared Function FileDialogAnswer(path As String) As Func(Of Form, Boolean)
        ' The dialog's fields are private instance fields, so both flags are needed; public
        ' members are not searched.
        Const flags = BindingFlags.Instance Or BindingFlags.NonPublic
        Return Function(f)
                   ' Only the type name is compared, so any form type named DialogForm passes this
                   ' check. Returning False leaves other forms unanswered by this handler.
                   If f.GetType().Name <> "DialogForm" Then Return False
                   ' TryCast yields Nothing when the owner field holds something other than a
                   ' FileDialog, and then the form is left alone.
                   Dim dialog = TryCast(f.GetType().GetField("owner", flags).GetValue(f), FileDialog)
                   If dialog Is Nothing Then Return False
                   ' The path is typed into the name box and the open/save button is clicked, as a
                   ' user would, so the dialog takes the path through its own button handling
                   ' instead of having FileName set directly.
                   CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = path
                   CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' The handler is added before the action runs and removed in Finally, even when an assertion
    ''' inside throws, so the path cannot answer dialogs in later tests. Messages are taken once
    ''' before and once after, and only the second list is returned.
    ''' </summary>
    Private Shared Function RunWithFile(path As String, a As Action) As List(Of String)
        Dim handler = FileDialogAnswer(path)
        Ui.DialogHandlers.Add(handler)
        Try
            Ui.TakeMessages()
            Ui.Run(a)
            Return Ui.TakeMessages()
        Finally
            Ui.DialogHandlers.Remove(handler)
        End Try
    End Function

    ' Tube counts
    <Fact>
    Public Sub TubeCountsOpenedInSICountsWithoutPickingUnitsAgain()
        Ui.Run(Sub()
                   NewStart()
                   ' NewStart leaves SI units set, so the first count is made in millimetres
                   ' without opening the units form.
                   Main.TCounts.PerformClick()
                   With Ui.Forms.tubecounts
                       Pick(.TEMARearHeadTypeComboBox, "S")
                       Pick(.TubeOrientationComboBox, "Square Pitch")
                       Pick(.ODPitchComboBox, "OD = 19.05 mm and Pt= 25.4 mm")
                       Pick(.TubePassesComboBox, "2")
                       Pick(.ShellIDComboBox, "254")
                       .CountButton.PerformClick()
                       ' S rear head, square pitch, 19.05 mm tubes on 25.4 mm pitch, 2 passes and
                       ' a 254 mm shell must count 48 tubes.
                       Assert.Equal("48", .NumberoftubesLabel.Text)
                       .USRadioButton.PerformClick()
                       Assert.Equal("in", .diameterunitLabel.Text)
                       Pick(.TEMARearHeadTypeComboBox, "L")
                       Pick(.TubeOrientationComboBox, "Triangular Pitch")
                       Pick(.ODPitchComboBox, "OD =3/4 inch and Pt= 15/16 inch")
                       Pick(.TubePassesComboBox, "1")
                       Pick(.ShellIDComboBox, "8")
                       .CountButton.PerformClick()
                       ' In US units, an L rear head with triangular pitch, 3/4 inch tubes, 1 pass
                       ' and an 8 inch shell must count 64.
                       Assert.Equal("64", .NumberoftubesLabel.Text)
                       Pick(.ODPitchComboBox, "OD =1.25 inch and Pt= 25/16 inch")
                       .CountButton.PerformClick()
                       ' Changing only the tube size to 1.25 inch under the L head must give the
                       ' text Demo rather than a number.
                       Assert.Equal("Demo", .NumberoftubesLabel.Text)
                       ' Table C-7: rear heads S and U have their own rows
                       Pick(.TEMARearHeadTypeComboBox, "S")
                       Pick(.TubeOrientationComboBox, "Square Pitch")
                       Pick(.ODPitchComboBox, "OD =1.25 inch and Pt= 25/16 inch")
                       Pick(.TubePassesComboBox, "2")
                       Pick(.ShellIDComboBox, "8")
                       .CountButton.PerformClick()
                       ' With the same 1.25 inch tubes and an 8 inch shell, 2 passes and square
                       ' pitch, the S head must give 12 and the U head must give 4, so changing
                       ' only the rear head changes the count.
                       Assert.Equal("12", .NumberoftubesLabel.Text)
                       Pick(.TEMARearHeadTypeComboBox, "U")
                       Pick(.TubeOrientationComboBox, "Square Pitch")
                       Pick(.ODPitchComboBox, "OD =1.25 inch and Pt= 25/16 inch")
                       Pick(.TubePassesComboBox, "2")
                       Pick(.ShellIDComboBox, "8")
                       .CountButton.PerformClick()
                       Assert.Equal("4", .NumberoftubesLabel.Text)
                   End With
               End Sub)
    End Sub

    ' Standard tube sizes
    <Fact>
    Public Sub PipeSizesListInchesAndMillimetresRowByRow()
        Ui.Run(Sub()
                   NewStart()
                   Main.StdPipeSizes.PerformClick()
                   With Ui.Forms.pipesize
                       .Option1.PerformClick()
                       ' Option1 lists 29 sizes in inches, and the third is 0.375.
                       Assert.Equal(29, .List1.Items.Count)
                       Assert.Equal("0.375", .List1.Items(2).ToString())
                       ' Selecting row 7 in List1 must move List3 and List4 to the same row, which
                       ' holds 16 and Demo.
                       .List1.SelectedIndex = 7
                       Assert.Equal("16", .List3.SelectedItem.ToString())
                       Assert.Equal("Demo", .List4.SelectedItem.ToString())
                       .Option2.PerformClick()
                       Assert.Equal(29, .List3.Items.Count)
                       ' Option2 shows the same row in millimetres: 0.375 in × 25.4 = 9.525 mm.
                       Assert.Equal("9.525", .List1.Items(2).ToString())
                   End With
               End Sub)
    End Sub

    ' Heat transfer coefficient and overall U tables
    <Fact>
    Public Sub HeatTransferTablesShowSIAndUSValues()
        Ui.Run(Sub()
                   NewStart()
                   ' US units are picked on the units form before the table opens, so the header
                   ' is in Btu/hr.ft2'F. Since 1 Btu/hr.ft2.F is about 5.678 W/m2K, 881 in US
                   ' units matches the 5000 shown in SI.
                   Main.unitsbutton.PerformClick()
                   Ui.Forms.unit.USRadiobutton.PerformClick()
                   Main.HeatTransferCoefficientToolStripMenuItem.PerformClick()
                   Assert.Equal("From (Btu/hr.ft2'F)", Ui.Forms.hForm.DataGridView1.Columns(2).HeaderText)
                   Assert.Equal("881", Ui.Forms.hForm.DataGridView1.Rows(1).Cells(2).Value)
                   Ui.Forms.unit.SIRadiobutton.PerformClick()
                   Main.hButton.PerformClick()
                   Assert.Equal("5000", Ui.Forms.hForm.DataGridView1.Rows(1).Cells(2).Value)
                   Main.UoButton.PerformClick()
                   Dim water = Ui.Forms.U_values.DataGridView1.Rows(2)
                   ' The water row holds SI and US values side by side. 800/5.678 = 140.89,
                   ' 1500/5.678 = 264.17, and the mean (800+1500)/2 = 1150 gives 1150/5.678 =
                   ' 202.53.
                   Assert.Equal({"Water", "Water", "800 - 1500", "1150", "140.89 - 264.17", "202.53"},
                                water.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray())
               End Sub)
    End Sub

    ' User databases: add, list, search, read back, delete; an empty ID is refused
    <Theory>
    <InlineData("Command11", "tubes", "txtFields1", "BWGTextBox", ".tube")>
    <InlineData("Command10", "User_Fluids", "IDtxtFields", "NametxtFields", ".fluid")>
    <InlineData("Command12", "Uo", "txtFields1", "OverallHTtxtFields", ".u")>
    Public Sub UserDatabaseRecordsAreAddedFoundReadAndDeleted(button As String, form As String, idBox As String, valueBox As String, ext As String)
        ' The folder comes from the extension: .u uses U, .tube uses Tubes, and anything else uses
        ' Fluids.
        Dim folder = Path.Combine(Ui.Run(Function() Application.StartupPath), "UserDB", If(ext = ".u", "U", If(ext = ".tube", "Tubes", "Fluids")))
        Dim file = Path.Combine(folder, "Rec1" & ext)
        Ui.TakeMessages()
        Ui.Run(Sub()
                   NewStart()
                   ' Each button is a non-public instance property reached by its name from the
                   ' theory data. GetValue returns Object, so PerformClick is late-bound here.
                   GetType(IxdaVo.SoftwareMainForm).GetProperty(button, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Main).PerformClick()
                   Dim f = Application.OpenForms(form)
                   ' Returns the first control in the form whose Name matches. First throws when
                   ' none matches, which fails the test.
                   Dim c = Function(name As String) As Object
                               Return Ui.AllControls(f).First(Function(x) x.Name = name)
                           End Function
                   c("Button10").PerformClick()
                   c("AddButton").PerformClick()
                   ' Add with no ID must give this one prompt and nothing else.
                   Assert.Equal({"Please enter a file name under ID"}, Ui.TakeMessages())
                   c(idBox).Text = "Rec1"
                   c(valueBox).Text = "42.5"
                   c("AddButton").PerformClick()
                   Dim list = CType(c("ListBox1"), ListBox)
                   Assert.Contains("Rec1" & ext, list.Items.Cast(Of String)())
                   ' The record is saved as the ID plus the extension and listed under that file
                   ' name.
                   Assert.True(IO.File.Exists(file))
                   c("Button10").PerformClick()
                   ' Searching for lower-case rec1 must select Rec1 and fill the ID and value
                   ' boxes back from the file.
                   c("TextBox7").Text = "rec1"
                   c("SearchButton").PerformClick()
                   Assert.Equal("Rec1" & ext, list.SelectedItem)
                   Assert.Equal("Rec1", c(idBox).Text)
                   Assert.Equal("42.5", c(valueBox).Text)
                   c("cmdDelete").PerformClick()
                   Assert.DoesNotContain("Rec1" & ext, list.Items.Cast(Of String)())
                   ' An ID that is no file name is reported, and a listed file that is gone is not read
                   c(idBox).Text = "No/Such"
                   c("AddButton").PerformClick()
                   ' The slash makes the ID unusable as a file name, and the message must say it
                   ' could not be saved.
                   Assert.Contains(Ui.TakeMessages(), Function(m) m.Contains("could not be"))
                   list.Items.Add("Gone" & ext)
                   list.SelectedItem = "Gone" & ext
                   ' The boxes still hold No/Such, showing that selecting the missing file did not
                   ' overwrite them.
                   Assert.Equal("No/Such", c(idBox).Text)
               End Sub)
        ' Checked after the run ends: the delete must have removed the file from disk as well as
        ' the entry from the list.
        Assert.False(IO.File.Exists(file))
    End Sub

    ' Units view
    <Fact>
    Public Sub UnitsViewFillsTheBoxesAndLeavesOneStartOptionChecked()
        Ui.Run(Sub()
                   NewStart()
                   Main.unitsbutton.PerformClick()
                   With Ui.Forms.unit
                       .USRadiobutton.PerformClick()
                       Assert.Equal("psi", .PressureUnitCombo.Text)
                       ' Choosing US on the units form must also check US and uncheck SI on the
                       ' start form.
                       Assert.Equal({False, True}, {Ui.Forms.StartupForm.SIOption.Checked, Ui.Forms.StartupForm.USOption.Checked})
                       .SIRadiobutton.PerformClick()
                       Assert.Equal("Pa", .PressureUnitCombo.Text)
                       Assert.Equal("mm", .ShellDiamUnitText.Text)
                       Assert.Equal({True, False}, {Ui.Forms.StartupForm.SIOption.Checked, Ui.Forms.StartupForm.USOption.Checked})
                   End With
                   ' After switching back, the global flags must be SI on and US off, exactly one
                   ' of the two.
                   Assert.Equal({True, False}, {IxdaVo.GlobalModule.SIUnit, IxdaVo.GlobalModule.USUnit})
               End Sub)
    End Sub

    ' Settings
    <Fact>
    Public Sub SettingsRestoreDefaultsAndSaveIsTheDemoNotice()
        Ui.TakeMessages()
        Ui.Run(Sub()
                   NewStart()
                   Main.Button1.PerformClick()
                   With Ui.Forms.SettingsForm
                       .SettingDesignPressureTextbox.Text = "99"
                       .DefaultUnitComboBox.Text = "English (U.S.) Units"
                       .RestoreButton.PerformClick()
                       ' The typed 99 and US choice are replaced by the defaults 10 and SI Units.
                       Assert.Equal("10", .SettingDesignPressureTextbox.Text)
                       Assert.Equal("SI Units", .DefaultUnitComboBox.Text)
                       .Button1.PerformClick()
                   End With
               End Sub)
        ' The two messages must come in this order: the restore question first, then the demo
        ' notice from Button1.
        Assert.Equal({"Are you sure you want to restore default setting?", "This feature is disabled in this Demo version"}, Ui.TakeMessages())
    End Sub

    ' Database location
    <Fact>
    Public Sub DatabaseLocationStartsTheSavedProgramOrAsksForIt()
        Dim txt = Path.Combine(Ui.Run(Function() Application.StartupPath), "dblocation.txt")
        ' /bin/true is the standard Unix command that exits at once, so it can be saved and
        ' started without side effects.
        Dim messages = RunWithFile("/bin/true", Sub()
                                                    NewStart()
                                                    Main.PhyProDatabaseLocationSettingsToolStripMenuItem.PerformClick()
                                                    Ui.Forms.dblocation.Browse.PerformClick()
                                                    Assert.Equal("/bin/true", Ui.Forms.dblocation.locationtext.Text)
                                                    Ui.Forms.dblocation.Save.PerformClick()
                                                    Ui.Forms.dblocation.closedb.PerformClick()
                                                    Main.PhysicalPropertyEstimationToolStripMenuItem.PerformClick()
                                                    ' With a location saved, the estimation menu item
                                                    ' must not show the location form again.
                                                    Assert.False(Ui.Forms.dblocation.Visible)
                                                End Sub)
        Assert.Equal({"Saved!"}, messages)
        ' The saved path is the first line of dblocation.txt.
        Assert.Equal("/bin/true", File.ReadAllLines(txt)(0))
        ' A location that another program holds is not reported saved
        Using lock As New FileStream(txt, FileMode.Open, FileAccess.Read, FileShare.Read)
            Ui.Run(Sub()
                       NewStart()
                       Main.PhyProDatabaseLocationSettingsToolStripMenuItem.PerformClick()
                       Ui.Forms.dblocation.Save.PerformClick()
                   End Sub)
        End Using
        Assert.Equal({"The location could not be saved."}, Ui.TakeMessages())
        File.Delete(txt)
        ' With the location file deleted, starting the program must report an error and show the
        ' location form.
        Ui.Run(Sub() Main.PhysProps.PerformClick())
        Assert.StartsWith("An error has occurred: ", Ui.TakeMessages().Single())
        Assert.True(Ui.Run(Function() Ui.Forms.dblocation.Visible))
    End Sub

    ' Import a physical property XML file
    <Fact>
    Public Sub XmlImportFillsTheListsAndSelectsAComponentsValues()
        Dim xml = Path.Combine(Path.GetTempPath(), "ixdavo-props.xml")
        ' The Units element gives the unit labels, and the two Property elements give the
        ' components in document order.
        File.WriteAllText(xml, "<Export><Properties>" &
            "<Units><Liquid_Density>kg/m3</Liquid_Density><Molecular_Weight>kg/kmol</Molecular_Weight></Units>" &
            "<Property><Component>Water</Component><Molecular_Weight>18.02</Molecular_Weight><Liquid_Density>998</Liquid_Density><Heat_Capacity>4.18</Heat_Capacity></Property>" &
            "<Property><Component>Ethanol</Component><Molecular_Weight>46.07</Molecular_Weight><Liquid_Density>789</Liquid_Density><Heat_Capacity>2.44</Heat_Capacity></Property>" &
            "</Properties></Export>")
        Dim messages = RunWithFile(xml, Sub()
                                            NewStart()
                                            Main.ImportFromToolStripMenuItem.PerformClick()
                                            With Ui.Forms.xml_import
                                                .Button1.PerformClick()
                                                ' The path answered to the file dialog must land in
                                                ' BrowseTxt.
                                                Assert.Equal(xml, .BrowseTxt.Text)
                                                Assert.Equal({"Water", "Ethanol"}, .Listb.Items.Cast(Of String)())
                                                Assert.True(.OptionSI.Checked)
                                                Assert.Equal("kg/kmol", .MolWtUnitLabel.Text)
                                                ' Selecting the second component, Ethanol, must
                                                ' select its values in the three property lists.
                                                .Listb.SelectedIndex = 1
                                                Assert.Equal("46.07", .MolWt.SelectedItem)
                                                Assert.Equal("789", .DenL.SelectedItem)
                                                Assert.Equal("2.44", .Cp.SelectedItem)
                                                .Button2.PerformClick()
                                            End With
                                        End Sub)
        ' The temp file is deleted before the message check, so a failing assertion there still
        ' leaves no file behind.
        File.Delete(xml)
        ' The final button must give only the demo notice.
        Assert.Equal({"This feature is not available in this Demo version"}, messages)
    End Sub

    ' About, Windows menu, toolbar and error log toggles
    <Fact>
    Public Sub AboutWindowsMenuAndViewToggles()
        Ui.Run(Sub()
                   NewStart()
                   Main.Command5.PerformClick()
                   Assert.Same(Main, Ui.Forms.FrmAbout.MdiParent)
                   Main.StdPipeSizes.PerformClick()
                   Main.TileVerticalToolStripMenuItem.PerformClick()
                   ' Tile Vertical places the two children side by side: same Top, different Left.
                   ' Cascade then offsets their tops.
                   Assert.True(Ui.Forms.pipesize.Top = Ui.Forms.FrmAbout.Top AndAlso Ui.Forms.pipesize.Left <> Ui.Forms.FrmAbout.Left)
                   Main.CascadeToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Forms.pipesize.Top <> Ui.Forms.FrmAbout.Top)
                   Main.CloseAllToolStripMenuItem.PerformClick()
                   Assert.Empty(Main.MdiChildren)
                   Main.ToolBarToolStripMenuItem.PerformClick()
                   ' Each toggle is clicked twice, so the bars end visible for later tests. The
                   ' status bar item hides and shows SplitContainer1.
                   Assert.False(Main.ToolStrip.Visible)
                   Main.ToolBarToolStripMenuItem.PerformClick()
                   Assert.True(Main.ToolStrip.Visible)
                   Main.StatusBarToolStripMenuItem.PerformClick()
                   Assert.False(Main.SplitContainer1.Visible)
                   Main.StatusBarToolStripMenuItem.PerformClick()
                   Assert.True(Main.SplitContainer1.Visible)
               End Sub)
    End Sub
End Class
