Imports System.Reflection
Imports IxdaVo

''' <summary>
''' Design mode from the start form: an example, GO, Start, then the steps' buttons as a user
''' presses them.
''' </summary>
Friend Module DesignFlow
    ''' <summary>
    ''' Each name must equal an item of the start form's example list word for word, since
    ''' OpenDesign picks it by SelectedItem; the same strings feed the Theory's InlineData.
    ''' </summary>
    Public Const Example1 As String = "Example 1 - Oil Exchanger - Design Mode (SI Units)"
    Public Const Example2 As String = "Example 2 - Oil Exchanger - Design Mode (English/US Units)"
    Public Const Example3 As String = "Example 3 - Water Exchanger - Design Mode (SI Units)"

    ''' <summary>Picks the example on the start form (Multiple Cases as given), GO, then Start.</summary>
    Public Sub OpenDesign(example As String, Optional cases As Boolean = False)
        Ui.Run(Sub()
                   Dim s = Ui.Forms.StartupForm
                   If Not s.Visible Then s.Show()
                   s.CasesCheckBox.Checked = cases
                   ' Clearing the selection first makes the next assignment a real change, so the
                   ' form reacts even when an earlier test left this same example selected.
                   s.ExamplesComboBox.SelectedIndex = -1
                   s.ExamplesComboBox.SelectedItem = example
                   ' Button1 is GO on the start form; it leads to the new-project form whose Start
                   ' button is pressed next.
                   s.Button1.PerformClick()
               End Sub)
        Ui.Pump()
        Ui.Run(Sub() Ui.Forms.NewProjectForm.StartButton.PerformClick())
        Ui.Pump()
        ' The messages raised while opening are taken and dropped, so a test that later compares
        ' TakeMessages sees only those from its own steps.
        Ui.TakeMessages()
    End Sub

    ''' <summary>The eleven Calculate buttons, in step order.</summary>
    Public Function CalcButtons(d As Design1Steps) As Button()
        ' Position, not name, gives the step: CalcButton3 is step 1 and CalculateButton2 is step
        ' 2. StepResults lists its controls in this same order and Calculate takes a prefix of it,
        ' so reordering here shifts both.
        Return {d.CalcButton3, d.CalculateButton2, d.Calc3Command, d.Calc4Command, d.Calc5Command, d.Calc6Command,
                d.Calc7Command, d.Calc8Command, d.Calc9Command, d.Calc10Command, d.Calc11Command}
    End Function

    ''' <summary>Shows the tabs the control sits on, as a user clicks them.</summary>
    Public Sub ShowTab(c As Control)
        ' Walks from the control up to the form, selecting each enclosing TabPage in its
        ' TabControl, so nested tabs are all brought to the front, innermost first; a control on
        ' no tab page changes nothing.
        While c.Parent IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
    End Sub

    ''' <summary>Presses Calculate on steps 1 to n in order.</summary>
    Public Sub Calculate(n As Integer)
        Ui.Run(Sub()
                   Dim d = Ui.Forms.Design1Steps
                   ' Take(n) gives steps 1 to n; an n of 0 presses nothing and an n above 11
                   ' presses all eleven.
                   For Each b In CalcButtons(d).Take(n)
                       DatasheetSteps.Press(b)
                   Next
               End Sub)
    End Sub

    ''' <summary>Runs the test with nudata.csv (beside the program) holding these lines, then puts
    ''' the file back.</summary>
    Public Sub WithNudata(lines As String(), test As Action)
        Dim path = Ui.Run(Function() Application.StartupPath & "/nudata.csv")
        ' The current text is read before the Try, so a missing file fails the test before
        ' anything is overwritten.
        Dim kept = File.ReadAllText(path)
        Try
            ' WriteAllLines ends every line with a newline; an empty array leaves the file empty,
            ' which tests use to start with no correlations.
            File.WriteAllLines(path, lines)
            test()
        Finally
            ' Restoring in Finally puts the exact earlier text back even when the test throws or
            ' an assertion fails, so later tests see the earlier correlations.
            File.WriteAllText(path, kept)
        End Try
    End Sub

    ''' <summary>Enters a row of a grid as a click on it does.</summary>
    Public Sub EnterRow(grid As DataGridView, name As String)
        ' Setting CurrentCell raises the grid's enter events just as a click does. The name must
        ' equal the first cell's text exactly, so "Kern" never matches "Kern 2"; First throws when
        ' no row has the name.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = name).Cells(0)
    End Sub

    ''' <summary>Answers a message box by pressing its button and keeps its text: under Mono a
    ''' result set from outside comes back as Cancel from Yes/No and OK/Cancel boxes.</summary>
    Public Function PressMessageButton(f As Form) As Boolean
        ' Returning False tells the caller this form was not handled; only forms whose type name
        ' contains MessageBox are answered.
        If Not f.GetType().Name.Contains("MessageBox") Then Return False
        Dim buttons = Ui.AllControls(f).OfType(Of Button)().ToList()
        ' Prefers the button whose text, with its & mnemonic marker removed, equals
        ' Ui.MessageAnswer ignoring case, e.g. "&Yes" for Yes; a box without such a button, such
        ' as a plain notice, gets OK.
        Dim b = If(buttons.FirstOrDefault(Function(x) String.Equals(x.Text.Replace("&", ""), Ui.MessageAnswer.ToString(), StringComparison.OrdinalIgnoreCase)),
                   buttons.FirstOrDefault(Function(x) x.Text.Replace("&", "") = "OK"))
        ' A box with neither button is left unanswered and reported as not handled.
        If b Is Nothing Then Return False
        ' The message text is read by reflection from the first non-public instance String field
        ' whose name contains "text"; First throws if the box type has none.
        Dim text = f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).First(Function(fi) fi.FieldType Is GetType(String) AndAlso fi.Name.ToLower().Contains("text"))
        ' The text is recorded while the box is still open, before the click answers it.
        Ui.Messages.Add(CStr(text.GetValue(f)))
        b.PerformClick()
        Return True
    End Function

    ''' <summary>A click on a control without PerformClick (picture boxes).</summary>
    Public Sub Click(c As Control)
        ' OnClick is protected on Control, so it is called by reflection; this raises the Click
        ' event on controls such as PictureBox that have no PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub
End Module

Public Class DesignTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so the message-box handler is added before every
    ''' test here and removed by Dispose after it.
    ''' </summary>
    Public Sub New()
        Ui.Run(Sub() Ui.DialogHandlers.Add(AddressOf DesignFlow.PressMessageButton))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Both AddressOf expressions point to the same Shared method, so the delegates compare
        ' equal and Remove finds the one the constructor added.
        Ui.Run(Sub() Ui.DialogHandlers.Remove(AddressOf DesignFlow.PressMessageButton))
    End Sub

    ' Per step: the result shown and its unit label.
    Private Shared Function StepResults(d As Design1Steps) As Control()()
        ' Index i holds step i+1's result and unit, matching CalcButtons; steps 5 and 8 show their
        ' result in the Nu text boxes, so those are read instead of labels.
        Return {New Control() {d.QLabel, d.QUnitLabel}, New Control() {d.LMTDLabel, d.LMTUntiLabel},
                New Control() {d.HeatTransferAreaLabel, d.HeatTransferAreaUnitLabel}, New Control() {d.UdInitialLabel, d.UdInitialUnitLabel},
                New Control() {d.T_NuTextBox, d.HeatTransferCoeff_hi_UnitLabel}, New Control() {d.BaffleDiameterLabel, d.BaffleDiameterUnitLabel},
                New Control() {d.S_SideVelocityLabel, d.S_SideVelocityUnitLabel}, New Control() {d.S_NuTextBox, d.S_CalculateHoUnitLabel},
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
                                  DatasheetSteps.Press(buttons(i))
                                  ' A step counts as filled when its result changed from before
                                  ' the press and is not empty; otherwise "step N not filled " is
                                  ' put before its unit, so a failing step names itself in the
                                  ' compared string, e.g. "step 3 not filled m2".
                                  l.Add(If(rows(i)(0).Text <> before AndAlso rows(i)(0).Text <> "", "", "step " & (i + 1) & " not filled ") & rows(i)(1).Text)
                              Next
                              Return String.Join("|", l)
                          End Function)
        ' Expected units come pipe-joined in step order, e.g. Example 2 gives Btu/h and 'F for
        ' steps 1 and 2 where the SI examples give kW and 'C.
        Assert.Equal(units, seen)
        ' No message box may have appeared while all eleven steps ran in order.
        Assert.Empty(Ui.TakeMessages())
    End Sub

    <Fact>
    Public Sub CalculateOutOfOrderGivesTheFormsMessage()
        DesignFlow.OpenDesign(DesignFlow.Example1)
        Dim hi = Ui.Run(Function()
                            Dim d = Ui.Forms.Design1Steps
                            DatasheetSteps.Press(d.Calc3Command)
                            DatasheetSteps.Press(d.Calc5Command)
                            Return d.HeatTransferCoeff_hi_Label.Text
                        End Function)
        ' Exactly these two texts, in this order, are expected from the two out-of-order presses.
        Assert.Equal({"Please click on 'Calculate' button on Step 4 before moving on to Step 5",
                      "Please click on 'Calculate' button on Step 6 before moving on to Step 7"}, Ui.TakeMessages())
        ' The step-5 tube coefficient keeps its "-" placeholder, showing step 5 did not calculate.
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
                                   ' The Like pattern keeps names that start with N or B, then one
                                   ' digit, and end in Button; N buttons must move one tab right
                                   ' and B buttons one tab left, as checked below.
                                   For Each b In Ui.AllControls(pages(k)).OfType(Of Button)().Where(Function(x) x.Name Like "[NB]#*Button")
                                       ' Each press starts from its own page, since an earlier
                                       ' press has moved the selection.
                                       d.TabControl1.SelectedTab = pages(k)
                                       b.PerformClick()
                                       ' Names of buttons that land anywhere else are collected,
                                       ' so a failure lists every wrong button at once.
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
        ' Steps 1 to 4 are calculated first so the temperatures and properties the live handlers
        ' use are in place.
        DesignFlow.Calculate(4)
        Dim seen = Ui.Run(Function()
                              Dim d = Ui.Forms.Design1Steps
                              DesignFlow.ShowTab(d.EstimateDsCheck)
                              ' Checking the box before pressing the load button and entering the
                              ' third row of the data grid drives the handlers that fill Ds and
                              ' the typical U.
                              d.EstimateDsCheck.Checked = True
                              DatasheetSteps.Press(d.Data5LoadButton)
                              d.DataGridView1.CurrentCell = d.DataGridView1.Rows(2).Cells(0)
                              ' Ds is rounded to one decimal, so only its first decimal is
                              ' compared; ToString uses the current culture.
                              Return {d.S_AverageTempLabel.Text, d.T_AverageTempLabel.Text, d.S_PrText.Text, d.T_PrText.Text,
                                      Math.Round(CDbl(d.DsText.Text), 1).ToString(), d.UassText.Text}
                          End Function)
        ' Averages (215+75)/2 and (30+68)/2; Pr = Cp visc / k; Ds from 400 tubes, square, 2 passes,
        ' fixed tube plate; Water/Water typical U.
        Assert.Equal({"145.000", "49.000", "7.485", "48.955", "599.8", "1150"}, seen)
    End Sub

    Private Shared Function Nu(c As Double, n As Double, m As Double, re As Double, pr As Double) As String
        ' Formats c·Re^n·Pr^m with three decimals as FormatNumber does under the current culture;
        ' e.g. c 1, n 0.8, m 0.4 with Re 3540 and Pr 48.955 gives about 690.6 × 4.742 ≈ 3274.5.
        Return FormatNumber(c * re ^ n * pr ^ m, 3)
    End Function

    <Fact>
    Public Sub UserCorrelationFromTheMenuIsListedAndComputedOnSteps7And10()
        DesignFlow.OpenDesign(DesignFlow.Example1)
        ' Seven steps run first so both sides' Re and Pr exist; the expected values use tube Re
        ' 3540 and Pr 48.955 and shell Re 19000 and Pr 7.485.
        DesignFlow.Calculate(7)
        ' The empty file means the correlation added from the menu is the only row named Test Nu.
        DesignFlow.WithNudata({},
            Sub()
                Dim seen = Ui.Run(Function()
                                      CType(Ui.MainForm, SoftwareMainForm).NusseltNumberCorrelationsToolStripMenuItem.PerformClick()
                                      Dim a = Ui.Forms.AddCorrelationForm
                                      a.NameTextBox.Text = "Test Nu"
                                      a.CTextBox.Text = "0.5"
                                      a.nTextBox.Text = "0.6"
                                      a.mTextBox.Text = "0.33"
                                      ' Format 2 adds the [u/uw]^k wall viscosity term, here with
                                      ' k 0.14, as the expected description shows.
                                      a.Format2RadioButton.Checked = True
                                      a.kTextBox.Text = "0.14"
                                      a.AddButton.PerformClick()
                                      Dim d = Ui.Forms.Design1Steps
                                      DesignFlow.ShowTab(d.refreshTubeUserNuPictureBox)
                                      ' Clicking the refresh picture box reloads the tube list so
                                      ' the correlation just added appears in it.
                                      DesignFlow.Click(d.refreshTubeUserNuPictureBox)
                                      ' Clearing CurrentCell first makes entering the row a change
                                      ' even if it was already current, so its handlers run.
                                      d.TCorr2DataGridView.CurrentCell = Nothing
                                      DesignFlow.EnterRow(d.TCorr2DataGridView, "Test Nu")
                                      ' Shell side: its own wall viscosity box counts, not the tube side's.
                                      DesignFlow.ShowTab(d.S_IgnoreViscWCheckBox)
                                      d.S_IgnoreViscWCheckBox.Checked = False
                                      d.S_ViscWTextBox.Text = "0.0008"
                                      DesignFlow.ShowTab(d.refreshShellUserNuPictureBox)
                                      DesignFlow.Click(d.refreshShellUserNuPictureBox)
                                      d.SCorr2DataGridView.CurrentCell = Nothing
                                      DesignFlow.EnterRow(d.SCorr2DataGridView, "Test Nu")
                                      Return {d.T_CorrelationDescLabel.Text, d.T_NuTextBox.Text, d.S_NuTextBox.Text}
                                  End Function)
                ' The tube Nu is expected without a viscosity factor, while the shell Nu carries
                ' 0.5^0.14 once its own ignore box is cleared and its wall viscosity given.
                Assert.Equal({"Test Nu" & vbCrLf & "Nu = 0.5 * [Re^0.6] * [Pr^0.33] * [u/uw]^0.14",
                              Nu(0.5, 0.6, 0.33, 3540, 48.955),
                              FormatNumber(0.5 * 19000 ^ 0.6 * 7.485 ^ 0.33 * 0.5 ^ 0.14, 3)}, seen)
            End Sub)
    End Sub

    <Fact>
    Public Sub CorrelationRowsShowTheRowEntered()
        ' After each name come C, n and m, as the expected description "Nu = 1 * [Re^0.8] *
        ' [Pr^0.4]" shows for Row A.
        DesignFlow.WithNudata({"Row A,1,0.8,0.4,0,x", "Row B,2,0.8,0.4,0,x"},
            Sub()
                ' The design form's Load lists the file; no refresh.
                DesignFlow.OpenDesign(DesignFlow.Example1)
                ' Before the steps give Re and Pr, a row entered shows no Nu
                Dim early = Ui.Run(Function()
                                       Dim d = Ui.Forms.Design1Steps
                                       DesignFlow.ShowTab(d.TCorr2DataGridView)
                                       DesignFlow.EnterRow(d.TCorr2DataGridView, "Row B")
                                       DesignFlow.ShowTab(d.SCorr2DataGridView)
                                       DesignFlow.EnterRow(d.SCorr2DataGridView, "Row B")
                                       Return {d.T_NuTextBox.Text, d.S_NuTextBox.Text}
                                   End Function)
                ' Before step 4 the Nu boxes stay empty even though a row is entered.
                Assert.Equal({"", ""}, early)
                DesignFlow.Calculate(4)
                Dim seen = Ui.Run(Function()
                                      Dim d = Ui.Forms.Design1Steps
                                      DesignFlow.ShowTab(d.TCorr2DataGridView)
                                      DesignFlow.EnterRow(d.TCorr2DataGridView, "Row B")
                                      ' Entering Row B and then Row A checks that the shown text
                                      ' and Nu follow the last row entered.
                                      DesignFlow.EnterRow(d.TCorr2DataGridView, "Row A")
                                      Dim a = Ui.Forms.AddCorrelationForm
                                      a.Show()
                                      ' The add-correlation form's own grid must update its
                                      ' description label the same way.
                                      DesignFlow.EnterRow(a.DataGridView1, "Row B")
                                      DesignFlow.EnterRow(a.DataGridView1, "Row A")
                                      Return {d.T_CorrelationDescLabel.Text, d.T_NuTextBox.Text, a.CorrelationLabel.Text}
                                  End Function)
                Assert.Equal({"Row A" & vbCrLf & "Nu = 1 * [Re^0.8] * [Pr^0.4]", Nu(1, 0.8, 0.4, 3540, 48.955),
                              "Row A" & vbCrLf & "Nu = 1 * [Re^0.8] * [Pr^0.4]"}, seen)
            End Sub)
    End Sub

    <Fact>
    Public Sub CorrelationIsFoundByItsWholeName()
        DesignFlow.OpenDesign(DesignFlow.Example1)
        DesignFlow.Calculate(7)
        DesignFlow.WithNudata({"Kern,0.36,0.55,0.33,0,x", "Kern 2,0.2,0.6,0.4,0,x"},
            Sub()
                Dim seen = Ui.Run(Function()
                                      Dim d = Ui.Forms.Design1Steps
                                      DesignFlow.ShowTab(d.refreshShellUserNuPictureBox)
                                      DesignFlow.Click(d.refreshShellUserNuPictureBox)
                                      d.SCorr2DataGridView.CurrentCell = Nothing
                                      ' Kern 2 shares the start of the name; only Kern's
                                      ' coefficients 0.36, 0.55 and 0.33 with shell Re 19000 and
                                      ' Pr 7.485 may give the result.
                                      DesignFlow.EnterRow(d.SCorr2DataGridView, "Kern")
                                      Return d.S_NuTextBox.Text
                                  End Function)
                Assert.Equal(Nu(0.36, 0.55, 0.33, 19000, 7.485), seen)
            End Sub)
    End Sub

    <Fact>
    Public Sub CorrelationFileWithDotsIsReadAlikeUnderACommaCulture()
        Dim kept = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' In de-DE the comma is the decimal separator, while the file writes 0.5 with a dot,
            ' so the values must still be read as the dot intends.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            DesignFlow.WithNudata({"Row A,0.5,0.8,0.4,0,x"},
                Sub()
                    DesignFlow.OpenDesign(DesignFlow.Example1)
                    DesignFlow.Calculate(4)
                    Dim seen = Ui.Run(Function()
                                          Dim d = Ui.Forms.Design1Steps
                                          DesignFlow.ShowTab(d.TCorr2DataGridView)
                                          DesignFlow.EnterRow(d.TCorr2DataGridView, "Row A")
                                          ' The expected value is formatted here under the same
                                          ' culture as the form's text, so both strings use the
                                          ' same separators.
                                          Return {FormatNumber(0.5 * 3540 ^ 0.8 * 48.955 ^ 0.4, 3), d.T_NuTextBox.Text}
                                      End Function)
                    Assert.Equal(seen(0), seen(1))
                End Sub)
        Finally
            ' The thread's culture is put back even on failure so later tests run in their usual
            ' culture.
            Threading.Thread.CurrentThread.CurrentCulture = kept
        End Try
    End Sub

    <Fact>
    Public Sub CorrelationFileThatCannotBeReadIsKeptAndAFailedSaveIsReported()
        DesignFlow.WithNudata({"Kept,1,0.8,0.4,0,x"},
            Sub()
                Dim path = Ui.Run(Function() Application.StartupPath & "/nudata.csv")
                ' Closing all windows first makes each call open the correlations form afresh, so
                ' it loads the file again.
                Dim open = Sub() Ui.Run(Sub()
                                            Dim main = CType(Ui.MainForm, SoftwareMainForm)
                                            main.CloseAllToolStripMenuItem.PerformClick()
                                            main.NusseltNumberCorrelationsToolStripMenuItem.PerformClick()
                                        End Sub)
                Ui.TakeMessages()
                ' Opened while another program holds the file: nothing is added over it
                Using lock As New FileStream(path, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
                    open()
                End Using
                Ui.Run(Sub()
                           Dim a = Ui.Forms.AddCorrelationForm
                           a.NameTextBox.Text = "New"
                           a.CTextBox.Text = "1"
                           a.nTextBox.Text = "1"
                           a.mTextBox.Text = "1"
                           ' Adding after a failed read must not write over the file, which is
                           ' checked next by finding the Kept line still there.
                           a.AddButton.PerformClick()
                       End Sub)
                Assert.Contains("Kept,1,0.8,0.4,0,x", File.ReadAllLines(path))
                ' A message saying the file could not be read is expected among the ones raised.
                Assert.Contains(Ui.TakeMessages(), Function(m) m.Contains("could not be read"))
                ' Saved while another program holds the file: not reported saved
                open()
                ' This lock allows reading but not writing, so the form can load and the save must
                ' fail; the Using ends before the assertions and before WithNudata restores the
                ' file, which the lock would block.
                Using lock As New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.Read)
                    Ui.Run(Sub() Ui.Forms.AddCorrelationForm.SaveButton.PerformClick())
                End Using
                ' Exactly one message, the failure text, is expected, with no success notice.
                Assert.Equal({"The correlations could not be saved."}, Ui.TakeMessages())
            End Sub)
    End Sub

    <Fact>
    Public Sub MultipleCasesAddClearDeleteCopyAndRefresh()
        ' Example 3 with Multiple Cases on is expected to show the add-case form once all eleven
        ' steps are calculated.
        DesignFlow.OpenDesign(DesignFlow.Example3, cases:=True)
        DesignFlow.Calculate(11)
        Ui.Run(Sub()
                   Dim d = Ui.Forms.Design1Steps
                   ' The phase is changed after calculation, and the first case's phase row is
                   ' expected to read Gas.
                   d.T_PhaseCombo.Text = "Gas"
                   Dim a = Ui.Forms.AddCaseButtonForm
                   Assert.True(a.Visible AndAlso a.AddCaseButton.Enabled AndAlso a.CaseNameTextBox.Enabled)
                   a.CaseNameTextBox.Text = "First"
                   a.AddCaseButton.PerformClick()
                   a.CaseNameTextBox.Text = "Second"
                   a.AddCaseButton.PerformClick()
               End Sub)
        Dim grid = Ui.Run(Function()
                              Dim g = Ui.Forms.CasesForm.DataGridView1
                              ' Rows 17, 108 and 78 are fixed positions in the cases grid holding
                              ' phase, material and Uo, as the expected values show; column 0
                              ' holds the descriptions.
                              Return {g.Columns(1).HeaderText, g.Columns(2).HeaderText, CStr(g.Rows(17).Cells(1).Value),
                                      CStr(g.Rows(108).Cells(1).Value), CStr(g.Rows(78).Cells(2).Value)}
                          End Function)
        ' Uo is expected to be the design form's shown value followed by W/m2'K.
        Assert.Equal({"Case 1 - First", "Case 2 - Second", "Gas", "Carbon Steel", Ui.Run(Function() Ui.Forms.Design1Steps.UoCalcLabel.Text) & " W/m2'K"}, grid)
        Ui.TakeMessages()
        Dim after = Ui.Run(Function()
                               Dim c = Ui.Forms.CasesForm
                               Ui.Forms.Design1Steps.T_FluidNameText.Text = "Changed"
                               Ui.Forms.AddCaseButtonForm.CaseNameTextBox.Text = "First"
                               ' With the case name First, Refresh is expected to reload that
                               ' case, so the fluid name row takes the new text.
                               c.RefreshButton.PerformClick()
                               Dim refreshed = CStr(c.DataGridView1.Rows(16).Cells(1).Value)
                               c.CopyButton.PerformClick()
                               ' Splitting on both CR and LF and dropping empties takes the first
                               ' line, the tab-joined headers, whatever the line ending.
                               Dim copied = Clipboard.GetText().Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)(0)
                               ' Picking Case1 in this combo deletes that case after a
                               ' confirmation box, which the handler answers; only Case 2 is
                               ' expected left.
                               c.ComboBox2.SelectedItem = "Case1"
                               Dim left = String.Join(",", c.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Select(Function(x) x.HeaderText))
                               c.ClearButton.PerformClick()
                               ' After Clear only the Description column is expected, a count of
                               ' 1.
                               Dim cleared = c.DataGridView1.ColumnCount.ToString()
                               Ui.Forms.AddCaseButtonForm.CaseNameTextBox.Text = "Third"
                               Ui.Forms.AddCaseButtonForm.AddCaseButton.PerformClick()
                               ' A case added after Clear is numbered Case 1 again, and the grid
                               ' is expected to have 124 rows.
                               Return {refreshed, copied, left, cleared, c.DataGridView1.RowCount.ToString(), c.DataGridView1.Columns(c.DataGridView1.ColumnCount - 1).HeaderText}
                           End Function)
        Assert.Equal({"Changed", "Description" & vbTab & "Case 1 - First" & vbTab & "Case 2 - Second", "Description,Case 2 - Second", "1", "124", "Case 1 - Third"}, after)
        Dim asked = Ui.TakeMessages()
        Assert.Contains("Copied to Clipboard! you can paste the data in any document.", asked)
        ' The delete confirmation must have been shown exactly once.
        Assert.Single(asked, Function(m) m.StartsWith("Are you sure you want to delete"))
    End Sub
End Class
