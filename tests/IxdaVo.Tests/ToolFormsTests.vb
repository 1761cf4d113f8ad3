Imports System.Reflection

''' <summary>
''' The reference tables, the units converter and the splash screen, each opened the way the
''' program opens it.
''' </summary>
Public Class ToolFormsTests
    Private Shared Function Main() As IxdaVo.SoftwareMainForm
        Return CType(Ui.MainForm, IxdaVo.SoftwareMainForm)
    End Function

    Private Shared Function Rows(grid As DataGridView) As List(Of String)
        ' Each row becomes its cells' values joined with "|", for example "13|0.095|2.413", so
        ' whole rows compare as strings.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))).ToList()
    End Function

    <Fact>
    Public Sub BwgTableOpensFromDatabasesMenu()
        Dim rowsSeen = Ui.Run(Function()
                                  Main().BWGToolStripMenuItem.PerformClick()
                                  Assert.True(Ui.Forms.BWGForm.Visible)
                                  Assert.Same(Ui.MainForm, Ui.Forms.BWGForm.MdiParent)
                                  Return Rows(Ui.Forms.BWGForm.DataGridView1)
                              End Function)
        Assert.Equal(21, rowsSeen.Count)
        Assert.Contains("13|0.095|2.413", rowsSeen)
        Assert.Contains("16|0.065|1.651", rowsSeen)
    End Sub

    <Fact>
    Public Sub DrawingsOpenFromViewMenuInsideMainWindow()
        Dim ok = Ui.Run(Function()
                            Main().DrawingsToolStripMenuItem.PerformClick()
                            Return Ui.Forms.DrawingsForm.Visible AndAlso Ui.Forms.DrawingsForm.MdiParent Is Ui.MainForm
                        End Function)
        Assert.True(ok)
    End Sub

    <Fact>
    Public Sub ThermalConductivityTableOpensFromKButton()
        Dim rowsSeen = Ui.Run(Function()
                                  Main().KButton.PerformClick()
                                  Assert.True(Ui.Forms.MaterialThermalConductivity.Visible)
                                  Assert.Same(Ui.MainForm, Ui.Forms.MaterialThermalConductivity.MdiParent)
                                  Return Rows(Ui.Forms.MaterialThermalConductivity.DataGridView1)
                              End Function)
        Assert.Contains("Carbon steel|45|26.0", rowsSeen)
        Assert.Contains("Chrome-moly steel (1.25Cr - 0.5Mo)|42|24.3", rowsSeen)
    End Sub

    <Fact>
    Public Sub MaxVelocitiesGuidanceOpensFromSettingsQuestionMark()
        Dim rowsSeen = Ui.Run(Function()
                                  ' Button1 opens SettingsForm, whose QuestionM4Label is clicked
                                  ' next.
                                  Main().Button1.PerformClick()
                                  ' A label has no PerformClick; raise its Click as a mouse click does.
                                  GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Ui.Forms.SettingsForm.QuestionM4Label, New Object() {EventArgs.Empty})
                                  Assert.True(Ui.Forms.MaxVelocitiesForm.Visible)
                                  Assert.Same(Ui.MainForm, Ui.Forms.MaxVelocitiesForm.MdiParent)
                                  Return Rows(Ui.Forms.MaxVelocitiesForm.DataGridView1)
                              End Function)
        Assert.Contains("Liquids, tube side - maximum|3|10", rowsSeen)
        Assert.Contains("Liquids, shell side - maximum|1|3.3", rowsSeen)
    End Sub

    ''' <summary>Fills the open converter as a user does and reads the result.</summary>
    Private Shared Function Convert(quantity As String, value As String, fromUnit As String, toUnit As String, Optional format As String = "Mixed", Optional decimals As String = "2", Optional fromPrefix As String = "") As String
        Dim f = Ui.Forms.UnitConverter
        ' The quantity is set first; the units chosen next belong to it.
        f.QuantityComboBox.SelectedItem = quantity
        f.FromComboBox.SelectedItem = fromUnit
        f.ToComboBox.SelectedItem = toUnit
        f.FromPrefixComboBox.SelectedItem = fromPrefix
        f.DecimalComboBox.SelectedItem = decimals
        ' The format's radio button is found by name, for example "Fixed" gives FixedRadioButton,
        ' searching nested containers too.
        CType(f.Controls.Find(format & "RadioButton", True)(0), RadioButton).Checked = True
        ' The value is entered last, once every other choice is in place, and the result is read
        ' straight after.
        f.ValueTextBox.Text = value
        Return f.ResultTextBox.Text
    End Function

    <Fact>
    Public Sub UnitConverterFromUnitsMenuConvertsFormatsAndIgnoresNonNumbers()
        Ui.TakeMessages()
        Ui.Run(Sub()
                   Main().UnitsConverterToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Forms.UnitConverter.Visible)
                   Assert.Same(Ui.MainForm, Ui.Forms.UnitConverter.MdiParent)
                   ' Mixed shows 100.0000 here even though two decimals are selected.
                   Assert.Equal("100.0000", Convert("Pressure", "1", "bara", "kPaa"))
                   Assert.Equal("1.00E+02", Convert("Pressure", "1", "bara", "kPaa", "Scientific"))
                   Assert.Equal("100.00", Convert("Pressure", "1", "bara", "kPaa", "Fixed"))
                   Assert.Equal("212.0000", Convert("Temperature", "100", "'C", "'F"))
                   ' FormatCNumber writes fixed numbers without a leading zero.
                   Assert.Equal(".45359", Convert("Mass", "1", "lb", "kg", "Fixed", "5"))
                   Assert.Equal(".17611", Convert("Heat Transfer Coefficient", "1", "W/m2.K", "Btu/ft2.h.F", "Fixed", "5"))
                   ' k with Pag is kPag: 1 kPag is 1 kPa above the atmosphere's 101.325 kPa.
                   Assert.Equal("102.325", Convert("Pressure", "1", "Pag", "kPaa", "Fixed", "3", "k"))
                   ' An empty value and a non-number both leave the result empty; the Assert.Empty
                   ' afterwards shows no message is raised either.
                   Assert.Equal("", Convert("Mass", "", "lb", "kg"))
                   Assert.Equal("", Convert("Mass", "abc", "lb", "kg"))
               End Sub)
        Assert.Empty(Ui.TakeMessages())
    End Sub

    <Fact>
    Public Sub SplashScreenShowsVersionThenBringsBackMainWindowAndStartForm()
        ' As the failed trial check leaves them before dmo shows the splash.
        Dim splash = Ui.Run(Function()
                                ' Both windows are hidden so the test can tell whether the splash
                                ' brings them back.
                                Ui.MainForm.Hide()
                                Ui.Forms.StartupForm.Hide()
                                Ui.Forms.SplashScreen.Show()
                                Return Ui.Forms.SplashScreen
                            End Function)
        Dim version = Ui.Run(Function() splash.Label3.Text)
        ' Label3 must end with "v" and the assembly's full version.
        Assert.EndsWith("v" & GetType(IxdaVo.SplashScreen).Assembly.GetName().Version.ToString(), version)
        Ui.Pump(4000)
        ' After 4000 ms the splash should have closed itself and shown the main window and start
        ' form again.
        Assert.True(Ui.Run(Function() Ui.MainForm.Visible AndAlso Ui.Forms.StartupForm.Visible AndAlso Not splash.Visible))
    End Sub
End Class
