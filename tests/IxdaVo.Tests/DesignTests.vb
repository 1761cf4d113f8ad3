Imports System.Reflection
Imports IxdaVo

''' <summary>
''' Design mode from the start form: an example, GO, Start, then the steps' buttons as a user
''' presses them.
''' </summary>
Friend Module DesignFlow
    Public Const Example1 As String = "Example 1 - Oil Exchanger - Design Mode (SI Units)"
    Public Const Example2 As String = "Example 2 - Oil Exchanger - Design Mode (English/US Units)"
    Public Const Example3 As String = "Example 3 - Water Exchanger - Design Mode (SI Units)"

    ''' <summary>Picks the example on the start form (Multiple Cases as given), GO, then Start.</summary>
    Public Sub OpenDesign(example As String, Optional cases As Boolean = False)
        Ui.Run(Sub()
                   Dim s = Ui.Forms.StartupForm
                   If Not s.Visible Then s.Show()
                   s.CasesCheckBox.Checked = cases
                   s.ExamplesComboBox.SelectedIndex = -1
                   s.ExamplesComboBox.SelectedItem = example
                   s.Button1.PerformClick()
               End Sub)
        Ui.Pump()
        Ui.Run(Sub() Ui.Forms.NewProjectForm.StartButton.PerformClick())
        Ui.Pump()
        Ui.TakeMessages()
    End Sub

    ''' <summary>The eleven Calculate buttons, in step order.</summary>
    Public Function CalcButtons(d As Design1Steps) As Button()
        Return {d.CalcButton3, d.CalculateButton2, d.Calc3Command, d.Calc4Command, d.Calc5Command, d.Calc6Command,
                d.Calc7Command, d.Calc8Command, d.Calc9Command, d.Calc10Command, d.Calc11Command}
    End Function

    ''' <summary>Shows the tabs the control sits on, as a user clicks them.</summary>
    Public Sub ShowTab(c As Control)
        While c.Parent IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
    End Sub

    ''' <summary>Shows the button's tab and presses it.</summary>
    Public Sub Press(d As Design1Steps, b As Button)
        ShowTab(b)
        b.PerformClick()
    End Sub

    ''' <summary>Presses Calculate on steps 1 to n in order.</summary>
    Public Sub Calculate(n As Integer)
        Ui.Run(Sub()
                   Dim d = Ui.Forms.Design1Steps
                   For Each b In CalcButtons(d).Take(n)
                       Press(d, b)
                   Next
               End Sub)
    End Sub

    ''' <summary>A click on a control without PerformClick (picture boxes).</summary>
    Public Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub
End Module

Public Class DesignTests

    ' Per step: the result shown and its unit label.
    Private Shared Function StepResults(d As Design1Steps) As Control()()
        Return {New Control() {d.QLabel, d.QUnitLabel}, New Control() {d.LMTDLabel, d.LMTUntiLabel},
                New Control() {d.HeatTransferAreaLabel, d.HeatTransferAreaUnitLabel}, New Control() {d.UdInitialLabel, d.UdInitialUnitLabel},
                New Control() {d.T_NuTextBox, d.HeatTransferCoeff_hi_UnitLabel}, New Control() {d.BaffleDiameterLabel, d.BaffleDiameterUnitLabel},
                New Control() {d.S_SideVelocityLabel, d.S_SideVelocityUnitLabel}, New Control() {d.S_CalculateHoLabel, d.S_CalculateHoUnitLabel},
                New Control() {d.UoCalcLabel, d.UoCalcUnitLabel}, New Control() {d.T_TotalPRessureDropLabel, d.T_TotalPRessureDropUnitLabel},
                New Control() {d.ShellThicknessLabel, d.ShellThicknessUnitLabel}}
    End Function

    <Theory>
    <InlineData(DesignFlow.Example1, "kW|'C|m2|W/m2'K|W/m2'K|mm|m/s|W/m2'K|W/m2'K|Pa|mm")>
    <InlineData(DesignFlow.Example2, "Btu/h|'F|ft2|Btu/h ft2'F|Btu/h ft2'F|in|ft/s|Btu/h ft2'F|Btu/h ft2'F|psi|in")>
    <InlineData(DesignFlow.Example3, "kW|'C|m2|W/m2'K|W/m2'K|mm|m/s|W/m2'K|W/m2'K|Pa|mm")>
    Public Sub EveryStepCalculatesWithTheExampleUnits(example As String, units As String)
        DesignFlow.OpenDesign(example)
        Dim seen = Ui.Run(Function()
                              Dim d = Ui.Forms.Design1Steps
                              Dim l As New List(Of String)
                              Dim rows = StepResults(d)
                              Dim buttons = DesignFlow.CalcButtons(d)
                              For i = 0 To 10
                                  Dim before = rows(i)(0).Text
                                  DesignFlow.Press(d, buttons(i))
                                  l.Add(If(rows(i)(0).Text <> before AndAlso rows(i)(0).Text <> "", "", "step " & (i + 1) & " not filled ") & rows(i)(1).Text)
                              Next
                              Return String.Join("|", l)
                          End Function)
        Assert.Equal(units, seen)
        Assert.Empty(Ui.TakeMessages())
    End Sub

    <Fact>
    Public Sub CalculateOutOfOrderGivesTheFormsMessage()
        DesignFlow.OpenDesign(DesignFlow.Example1)
        Dim hi = Ui.Run(Function()
                            Dim d = Ui.Forms.Design1Steps
                            DesignFlow.Press(d, d.Calc5Command)
                            Return d.HeatTransferCoeff_hi_Label.Text
                        End Function)
        Assert.Equal({"Please click on 'Calculate' button on Step 6 before moving on to Step 7"}, Ui.TakeMessages())
        Assert.Equal("-", hi)
    End Sub

    <Fact>
    Public Sub NextAndBackMoveBetweenTheTabs()
        DesignFlow.OpenDesign(DesignFlow.Example1)
        Dim wrong = Ui.Run(Function()
                               Dim d = Ui.Forms.Design1Steps
                               Dim pages = d.TabControl1.TabPages.Cast(Of TabPage)().ToList()
                               Dim l As New List(Of String)
                               For k = 0 To pages.Count - 1
                                   For Each b In Ui.AllControls(pages(k)).OfType(Of Button)().Where(Function(x) x.Name Like "[NB]#*Button")
                                       d.TabControl1.SelectedTab = pages(k)
                                       b.PerformClick()
                                       If d.TabControl1.SelectedIndex <> k + If(b.Name.StartsWith("N"), 1, -1) Then l.Add(b.Name)
                                   Next
                               Next
                               Return l
                           End Function)
        Assert.Empty(wrong)
    End Sub

    <Fact>
    Public Sub LiveHandlersComputeAveragesPrDsAndTypicalU()
        DesignFlow.OpenDesign(DesignFlow.Example1)
        DesignFlow.Calculate(4)
        Dim seen = Ui.Run(Function()
                              Dim d = Ui.Forms.Design1Steps
                              DesignFlow.ShowTab(d.EstimateDsCheck)
                              d.EstimateDsCheck.Checked = True
                              DesignFlow.Press(d, d.Data5LoadButton)
                              d.DataGridView1.CurrentCell = d.DataGridView1.Rows(2).Cells(0)
                              Return {d.S_AverageTempLabel.Text, d.T_AverageTempLabel.Text, d.S_PrText.Text, d.T_PrText.Text,
                                      Math.Round(CDbl(d.DsText.Text), 1).ToString(), d.UassText.Text}
                          End Function)
        ' Averages (215+75)/2 and (30+68)/2; Pr = Cp visc / k; Ds from 400 tubes, square, 2 passes,
        ' fixed tube plate; Water/Water typical U.
        Assert.Equal({"145.000", "49.000", "7.485", "48.955", "599.8", "1150"}, seen)
    End Sub
End Class
