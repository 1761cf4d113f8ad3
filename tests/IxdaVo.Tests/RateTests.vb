''' <summary>
''' Rating mode from the program's start: start form, a rating example, GO, Start on the New
''' Project form, then the rating form's own buttons.
''' </summary>
Public Class RateTests
    ''' <summary>
    ''' Assigned to the combo box's Text, so each must match the example's entry exactly.
    ''' </summary>
    Private Const Example4 As String = "Example 4 - Water Exchanger - Rating Mode (SI Units)"
    Private Const Example5 As String = "Example 5 - Liquid Exchanger - Rating Mode (English/US Units)"

    ''' <summary>Picks the example on the start form, presses GO and then Start; returns the rating form.</summary>
    Private Shared Function OpenRating(example As String) As IxdaVo.rate
        Ui.Run(Sub()
                   Dim s = Ui.Forms.StartupForm
                   ' The selection is cleared first, so assigning the text is a change even when
                   ' an earlier test left this same example selected.
                   s.ExamplesComboBox.SelectedIndex = -1
                   s.ExamplesComboBox.Text = example
                   s.Button1.PerformClick()
               End Sub)
        Ui.Pump()
        Ui.Run(Sub() Ui.Forms.NewProjectForm.StartButton.PerformClick())
        Ui.Pump()
        Return Ui.Run(Function() Ui.Forms.rate)
    End Function

    ''' <summary>Shows the page and presses its Calculate button, as a user does.</summary>
    Private Shared Sub Calculate(r As IxdaVo.rate, page As TabPage, button As Button)
        Ui.Run(Sub()
                   ' The page is shown before the click, as a user would have it, so any handler
                   ' that depends on the shown page runs as it does in use.
                   r.TabControl1.SelectedTab = page
                   button.PerformClick()
               End Sub)
        Ui.Pump(100)
    End Sub

    ''' <summary>
    ''' The order TP3, TP6, TP7 is required: CalculateOutOfOrderGivesTheFormsMessage shows the form
    ''' refusing step 6 before step 3 and step 7 before step 6.
    ''' </summary>
    Private Shared Sub RunSteps(r As IxdaVo.rate)
        Calculate(r, r.TP3, r.Calculate2Button)
        Calculate(r, r.TP6, r.Calculate3Button)
        Calculate(r, r.TP7, r.Calculate4Button)
    End Sub

    <Fact>
    Public Sub Example4SiRatingFillsEveryStepWithSiUnits()
        ' Messages left by earlier tests are taken here so the Assert.Empty at the end sees only
        ' this run.
        Ui.TakeMessages()
        Dim r = OpenRating(Example4)
        Ui.Run(Sub()
                   Assert.True(r.Visible)
                   Assert.Same(Ui.MainForm, r.MdiParent)
                   Assert.Equal("80000", r.flow_hot.Text)
                   Assert.Equal("kg/h", r.Hflow_unit_shell.Text)
                   Assert.Equal("'C", r.HTemp_unit_shell.Text)
                   ' the Pr estimate and the ignore-wall-viscosity boxes set by the example
                   Assert.Equal(FormatNumber(5.424, 3), r.HPrandtlNumbTextbox.Text)
                   Assert.False(r.HViscWallTextBox.Enabled)
                   ' A control on a tab page that isn't shown reads Visible as False, so TP3 is
                   ' selected before the two picture boxes are checked.
                   r.TabControl1.SelectedTab = r.TP3
                   Assert.True(r.SqPictureBox.Visible)
                   Assert.False(r.TriangularPictureBox.Visible)
               End Sub)
        RunSteps(r)
        Ui.Run(Sub()
                   Assert.Equal(FormatNumber(22.92, 3), r.T_DITextbox.Text)
                   ' Format "Scientific" gives the mantissa-and-exponent form, so the value and
                   ' its unit label are compared as one string.
                   Assert.Equal(Format(0.039, "Scientific") & " m3/s", r.T_VolumetricFlowLabel.Text & " " & r.T_VolumetricFlowUnitLabel.Text)
                   Assert.Equal(FormatNumber(1.167, 3) & " m/s", r.T_VelocityLabel.Text & " " & r.T_VelocityUnitLabel.Text)
                   Assert.Equal(Format(28100, "Scientific"), r.T_ReynoldNoLabel.Text)
                   Assert.Equal(FormatNumber(6.546, 3), r.T_PrandtlNoLabel.Text)
                   Assert.Equal(FormatNumber(181.803, 3), r.T_NuTextBox.Text)
                   Assert.Equal(FormatNumber(4810.799, 3) & " W/m2'K", r.HeatTransferCoeff_hi_Label.Text & " " & r.HeatTransferCoeff_hi_UnitLabel.Text)
                   Assert.Equal(FormatNumber(175.883, 3), r.S_NuTextBox.Text)
                   Assert.Equal(FormatNumber(4305.736, 3) & " W/m2'K", r.S_CalculateHoLabel.Text & " " & r.S_CalculateHoUnitLabel.Text)
                   Assert.Equal(FormatNumber(6.924, 3) & " 'C", r.LMTDLabel.Text & " " & r.LMTDUnitLabel.Text)
                   Assert.Equal(FormatNumber(928.5, 3) & " kW", r.R_DutyLabel.Text & " " & r.R_DutyUnitLabel.Text)
                   Assert.Equal(FormatNumber(25.713, 3) & " 'C", r.ColdsideOutletTemLabel.Text & " " & r.ColdsideOutletTemUnitLabel.Text)
                   Assert.Equal(FormatNumber(25.001, 3) & " 'C", r.HotOutsideOutletTempLabel.Text & " " & r.HotOutsideOutletTempUnitLabel.Text)
                   Assert.Equal(FormatNumber(1577.689, 3) & " W/m2'K", r.R_OverallHTCDEsignLabel.Text & " " & r.R_OverallHTCDEsignUnitLabel.Text)
                   Assert.Equal(FormatNumber(0.552, 3), r.EffectivenessLabel.Text)
                   ' The pressure drops are expected as plain whole numbers with no group
                   ' separator or decimals, unlike the FormatNumber values above.
                   Assert.Equal("6790 Pa", r.T_PressureDropLabel.Text & " " & r.T_PressureUnitLabel.Text)
                   Assert.Equal("51400 Pa", r.S_PressureDropLabel.Text & " " & r.S_PressureUnitLabel.Text)
               End Sub)
        ' A correct run through all three steps raises no message box.
        Assert.Empty(Ui.TakeMessages())
    End Sub

    <Fact>
    Public Sub Example5UsRatingFillsEveryStepWithUsUnits()
        Ui.TakeMessages()
        Dim r = OpenRating(Example5)
        Ui.Run(Sub()
                   Assert.Equal("176370", r.flow_hot.Text)
                   Assert.Equal("lb/h", r.Hflow_unit_shell.Text)
                   Assert.Equal("'F", r.CTemp_unit_shell.Text)
                   Assert.Equal(FormatNumber(6.571, 3), r.CPrandtlNumbTextbox.Text)
                   ' Six decimals are needed here: with three, 0.000568 would show as 0.001.
                   Assert.Equal(FormatNumber(0.000568, 6), r.CFoulingFactorTextbox.Text)
               End Sub)
        RunSteps(r)
        Ui.Run(Sub()
                   Assert.Equal(FormatNumber(0.902, 3) & " in", r.T_DITextbox.Text & " " & r.T_DIUnitLabel.Text)
                   Assert.Equal(FormatNumber(1.38, 3) & " ft3/s", r.T_VolumetricFlowLabel.Text & " " & r.T_VolumetricFlowUnitLabel.Text)
                   Assert.Equal(FormatNumber(3.832, 3) & " ft/s", r.T_VelocityLabel.Text & " " & r.T_VelocityUnitLabel.Text)
                   Assert.Equal(FormatNumber(6.571, 3), r.T_PrandtlNoLabel.Text)
                   Assert.Equal(FormatNumber(142.12, 3), r.T_NuTextBox.Text)
                   Assert.Equal(FormatNumber(661.756, 3) & " Btu/h ft2'F", r.HeatTransferCoeff_hi_Label.Text & " " & r.HeatTransferCoeff_hi_UnitLabel.Text)
                   Assert.Equal(FormatNumber(160.47, 3), r.S_NuTextBox.Text)
                   Assert.Equal(FormatNumber(682.851, 3) & " Btu/h ft2'F", r.S_CalculateHoLabel.Text & " " & r.S_CalculateHoUnitLabel.Text)
                   Assert.Equal(FormatNumber(12.493, 3) & " 'F", r.LMTDLabel.Text & " " & r.LMTDUnitLabel.Text)
                   ' FormatNumber adds group separators and three decimals, so in en-US this reads
                   ' 3,168,174.000.
                   Assert.Equal(FormatNumber(3168174, 3) & " Btu/h", r.R_DutyLabel.Text & " " & r.R_DutyUnitLabel.Text)
                   Assert.Equal(FormatNumber(77.073, 3) & " 'F", r.HotOutsideOutletTempLabel.Text & " " & r.HotOutsideOutletTempUnitLabel.Text)
                   Assert.Equal(FormatNumber(335.441, 3) & " Btu/h ft2'F", r.R_OverallHTCDCleanLabel.Text & " " & r.R_OverallHTCDCleanUnitLabel.Text)
                   Assert.Equal(FormatNumber(0.534, 3), r.EffectivenessLabel.Text)
                   Assert.Equal(FormatNumber(1.04, 3) & " psi", r.T_PressureDropLabel.Text & " " & r.T_PressureUnitLabel.Text)
               End Sub)
        Assert.Empty(Ui.TakeMessages())
    End Sub

    <Fact>
    Public Sub CalculateOutOfOrderGivesTheFormsMessage()
        Dim r = OpenRating(Example4)
        ' Taken after opening, so only the messages of the two refused presses are compared.
        Ui.TakeMessages()
        Calculate(r, r.TP6, r.Calculate3Button)
        Calculate(r, r.TP7, r.Calculate4Button)
        ' Both presses are refused; step 7's message names step 6 because step 6 was refused too.
        Assert.Equal({"Please click on 'Calculate' button on Step 3 before moving on to Step 6",
                      "Please click on 'Calculate' button on Step 6 before moving on to Step 7"}, Ui.TakeMessages())
        Ui.Run(Sub()
                   ' Refused steps leave their outputs as they were: the tube Nu box stays empty
                   ' and the LMTD label keeps its "-".
                   Assert.Equal("", r.T_NuTextBox.Text)
                   Assert.Equal("-", r.LMTDLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackAndNextWalkEveryPage()
        Dim r = OpenRating(Example4)
        Ui.Run(Sub()
                   ' There is no TP9; the array is also the order TabControl1.TabPages must have.
                   Dim pages = {r.TP1, r.TP2, r.TP3, r.TP4, r.TP5, r.TP6, r.TP7, r.TP8, r.TP10}
                   Assert.Equal(pages, r.TabControl1.TabPages.Cast(Of TabPage)().ToArray())
                   r.TabControl1.SelectedTab = r.TP1
                   For i = 1 To pages.Length - 1
                       ' Controls holds only the page's direct children, and Single fails if a
                       ' page has no Next button or more than one.
                       r.TabControl1.SelectedTab.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Next").PerformClick()
                       Assert.Same(pages(i), r.TabControl1.SelectedTab)
                   Next
                   ' The forward walk ended on the last page, so the backward walk starts one
                   ' index earlier and ends on TP1 at index 0.
                   For i = pages.Length - 2 To 0 Step -1
                       r.TabControl1.SelectedTab.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Back").PerformClick()
                       Assert.Same(pages(i), r.TabControl1.SelectedTab)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub UserCorrelationGridsShowTheRowEntered()
        Dim csv = Path.Combine(Application.StartupPath, "nudata.csv")
        ' Nothing marks that no nudata.csv existed, so Finally deletes the test's file instead of
        ' restoring an old one.
        Dim saved = If(File.Exists(csv), File.ReadAllText(csv), Nothing)
        ' Each row is a name, C, the Re, Pr and viscosity-ratio exponents, and a text; as asserted
        ' below, UserA's exponent of 0 leaves the [u/uw] term out of its description while UserB's
        ' 0.14 keeps it.
        File.WriteAllLines(csv, {"UserA,0.023,0.8,0.4,0,first", "UserB,0.5,0.5,0.3,0.14,second"})
        Try
            Dim r = OpenRating(Example4)
            ' Desc is cast to Control so both anonymous objects have the same member types and can
            ' share one array; the tube-side Re and Pr are the step-3 values Example 4 shows.
            Dim sides = Ui.Run(Function() {New With {.Page = r.TP6, .Tabs = r.TubeNuTabControl, .Grid = r.TCorr2DataGridView, .Desc = CType(r.T_CorrelationDescLabel, Control), .Nu = r.T_NuTextBox, .Re = 28100.0, .Pr = 6.546},
                                            New With {.Page = r.TP7, .Tabs = r.ShellNuTabControl, .Grid = r.SCorr2DataGridView, .Desc = CType(r.S_correlationdesctextLabel, Control), .Nu = r.S_NuTextBox, .Re = 29400.0, .Pr = 5.424}})
            ' Before step 3 gives Re and Pr, a row entered shows no Nu
            Ui.Run(Sub()
                       For Each g In sides
                           r.TabControl1.SelectedTab = g.Page
                           g.Tabs.SelectedIndex = 1
                           g.Grid.CurrentCell = g.Grid.Rows(0).Cells(0)
                           Assert.Equal("", g.Nu.Text)
                       Next
                   End Sub)
            Calculate(r, r.TP3, r.Calculate2Button)
            Ui.Run(Sub()
                       For Each g In sides
                           r.TabControl1.SelectedTab = g.Page
                           g.Tabs.SelectedIndex = 1
                           ' Two rows means the grid holds the two CSV lines and nothing more.
                           Assert.Equal(2, g.Grid.RowCount)
                           ' Row 1 is selected before row 0 so that each selection is a real
                           ' change of the current cell and the description and Nu are worked out
                           ' again.
                           g.Grid.CurrentCell = g.Grid.Rows(1).Cells(0)
                           Assert.Equal("UserB" & vbCrLf & "Nu = 0.5 * [Re^0.5] * [Pr^0.3] * [u/uw]^0.14", g.Desc.Text)
                           ' The expected Nu uses the same formula; for UserB on the tube side,
                           ' 0.5 × 28100^0.5 × 6.546^0.3 is about 0.5 × 167.63 × 1.757, roughly
                           ' 147.3.
                           Assert.Equal(FormatNumber(0.5 * g.Re ^ 0.5 * g.Pr ^ 0.3, 3), g.Nu.Text)
                           g.Grid.CurrentCell = g.Grid.Rows(0).Cells(0)
                           Assert.Equal("UserA" & vbCrLf & "Nu = 0.023 * [Re^0.8] * [Pr^0.4]", g.Desc.Text)
                           Assert.Equal(FormatNumber(0.023 * g.Re ^ 0.8 * g.Pr ^ 0.4, 3), g.Nu.Text)
                       Next
                   End Sub)
        Finally
            ' Puts back whatever nudata.csv held before, or removes the file the test created.
            If saved Is Nothing Then File.Delete(csv) Else File.WriteAllText(csv, saved)
        End Try
    End Sub
End Class
