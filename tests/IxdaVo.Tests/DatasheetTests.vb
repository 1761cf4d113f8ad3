Public Class DatasheetTests
    ''' <summary>Report1 cells and the datasheet parameters summaryexp and datasheet fill from the same values.</summary>
    Private Shared ReadOnly SameValues As String(,) = {
        {"B2", "mycompany"}, {"C9", "sfluidname"}, {"F9", "tfluidname"}, {"C11", "smassflow"}, {"F11", "tmassflow"},
        {"C15", "stempin"}, {"D15", "stempout"}, {"F15", "ttempin"}, {"H15", "ttempout"}, {"H23", "tpressurecalc"},
        {"C33", "duty"}, {"C34", "scoefficient"}, {"F34", "tcoefficient"}, {"D37", "udesign"}, {"H37", "uclean"},
        {"C47", "sid"}, {"C48", "tid"}, {"H48", "tod"}, {"C49", "area"}, {"H49", "notubes"}, {"H50", "tubelength"},
        {"C53", "bafflespacing"}, {"H53", "cut"}, {"C21", "smolwt"}, {"C61", "comments"}}

    <Fact>
    Public Sub DesignExample1DatasheetAndExcelDatasheetShowTheResults()
        Dim p As Dictionary(Of String, String) = Nothing
        Dim d As IxdaVo.Design1Steps = Nothing
        Export(Sub()
                   d = DatasheetSteps.RunExample("Example 1 - Oil Exchanger - Design Mode (SI Units)")
                   DatasheetSteps.Press(d.exportdatasheetbtn)
               End Sub, "Designrep.xlt - Report1", p)
        Ui.Run(Sub()
                   Assert.Equal("Petroleum Oil", p("sfluidname"))
                   Assert.Equal("91000 kg/h", p("tmassflow"))
                   Assert.Equal("215 " & d.S_TempUnitCombo.Text, p("stempin"))
                   Assert.Equal(FormatNumber(2166.053, 3) & " kW", p("duty"))
                   Assert.Equal(FormatNumber(809.342, 3) & " " & d.HeatTransferCoeff_hi_UnitLabel.Text, p("tcoefficient"))
                   Assert.Equal(FormatNumber(277.357, 3) & " " & d.CleanUoCalcUnitLabel.Text, p("udesign"))
                   Assert.Equal(d.T_TotalPRessureDropLabel.Text & " " & d.T_TotalPRessureDropUnitLabel.Text, p("tpressurecalc"))
                   Assert.Equal("600 mm", p("sid"))
                   Assert.Equal("120 " & IxdaVo.units.BaffleSpacingUnit, p("bafflespacing"))
               End Sub)
    End Sub

    <Fact>
    Public Sub RatingExample4DatasheetAndExcelDatasheetShowTheResults()
        Dim p As Dictionary(Of String, String) = Nothing
        Export(Sub()
                   DatasheetSteps.OpenExample("Example 4 - Water Exchanger - Rating Mode (SI Units)")
                   Dim r = Ui.Forms.rate
                   For Each b In {r.Calculate2Button, r.Calculate3Button, r.Calculate4Button, r.Button12}
                       DatasheetSteps.Press(b)
                   Next
               End Sub, "Designrep.xltx - Report1", p)
        Assert.Equal("Distilled water", p("sfluidname"))
        Assert.Equal("140000 kg/h", p("tmassflow"))
        Assert.Equal("35 'C", p("stempin"))
        Assert.Equal(FormatNumber(928.5, 3) & " kW", p("duty"))
        Assert.Equal(FormatNumber(4810.799, 3) & " W/m2'K", p("tcoefficient"))
        Assert.Equal(FormatNumber(1577.689, 3) & " W/m2'K", p("udesign"))
        Assert.Equal("22.920 mm", p("tid"))
        Assert.Equal("25%", p("cut"))
    End Sub

    ''' <summary>
    ''' Runs the project to its Export to Datasheet form, shows the Datasheet and hands back its
    ''' parameters, then makes the MsExcel Datasheet as .xlsx and as .xls (whose window is titled
    ''' xlsTitle) and checks that Report1 holds the same values; the templates stay unchanged.
    ''' </summary>
    Private Sub Export(toExportForm As Action, xlsTitle As String, ByRef p As Dictionary(Of String, String))
        Dim staged = Ui.Run(Function() {"Designrep.xltx", "Designrep.xlt"}.Select(Function(n) Path.Combine(Application.StartupPath, n)).ToList())
        Dim before = staged.Select(Function(f) File.ReadAllBytes(f)).ToList()
        p = Ui.Run(Function()
                       toExportForm()
                       Dim x = Ui.Forms.exportdatasheet
                       x.S_MolWtTextBox.Text = "170"
                       x.commentstxt.Text = "Test remark"
                       DatasheetSteps.Press(x.exportdatasheetbtn)
                       Dim shown = Ui.AllControls(Ui.Forms.datasheet1).OfType(Of ListView)().Single().Items.Cast(Of ListViewItem)().ToDictionary(Function(i) i.Text, Function(i) i.SubItems(1).Text)
                       Assert.Equal(88, shown.Count)
                       Assert.Equal("Company name", shown("mycompany"))
                       Assert.Equal("Test remark", shown("comments"))
                       For Each xls In {False, True}
                           x.xlsRadioButton.Checked = xls
                           x.xlsxRadioButton.Checked = Not xls
                           DatasheetSteps.Press(x.Commandexportxls)
                           Dim g = DatasheetSteps.SheetGrid(If(xls, xlsTitle, "Designrep.xltx - Report1"))
                           For i = 0 To SameValues.GetLength(0) - 1
                               Assert.Equal(shown(SameValues(i, 1)), DatasheetSteps.Cell(g, SameValues(i, 0)))
                           Next
                           Assert.Equal("Shell side coefficient (ho)", DatasheetSteps.Cell(g, "A34"))
                           Assert.Equal("Baffle spacing", DatasheetSteps.Cell(g, "A53"))
                           g.FindForm().Close()
                       Next
                       Return shown
                   End Function)
        Assert.Equal(before, staged.Select(Function(f) File.ReadAllBytes(f)).ToList())
    End Sub
End Class

''' <summary>Steps shared by the datasheet and import tests.</summary>
Friend Module DatasheetSteps
    ''' <summary>Selects the tab pages holding the button, as a user would, then clicks it.</summary>
    Public Sub Press(b As Button)
        DesignFlow.ShowTab(b)
        b.PerformClick()
    End Sub

    ''' <summary>Start form (shown again if closed): the example picked afresh, single case, GO, then Start.</summary>
    Public Sub OpenExample(example As String)
        Dim s = Ui.Forms.StartupForm
        If Not s.Visible Then s.Show()
        s.CasesCheckBox.Checked = False
        s.ExamplesComboBox.SelectedIndex = -1
        s.ExamplesComboBox.Text = example
        Press(s.Button1)
        Press(Ui.Forms.NewProjectForm.StartButton)
    End Sub

    ''' <summary>Start form: example, GO, Start, then Calculate on steps 1 to 11.</summary>
    Public Function RunExample(example As String) As IxdaVo.Design1Steps
        OpenExample(example)
        Dim d = Ui.Forms.Design1Steps
        For Each b In DesignFlow.CalcButtons(d)
            Press(b)
        Next
        Return d
    End Function

    ''' <summary>A dialog handler that types the file name into Mono's open-file dialog and presses Open.</summary>
    Public Function OpenFile(name As String) As Func(Of Form, Boolean)
        Return Function(f)
                   Dim open = Ui.AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open")
                   If open Is Nothing Then Return False
                   Ui.AllControls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = name
                   open.PerformClick()
                   Return True
               End Function
    End Function

    ''' <summary>The grid of the stand-in Excel window with this title.</summary>
    Public Function SheetGrid(title As String) As DataGridView
        Dim w = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Text = title AndAlso f.Visible)
        Return Ui.AllControls(w).OfType(Of DataGridView)().Single()
    End Function

    ''' <summary>Text shown in a cell given by its address, e.g. "C34".</summary>
    Public Function Cell(g As DataGridView, address As String) As String
        Dim row = CInt(address.Substring(1)) - 1
        Return If(CStr(g.Rows(row).Cells(Asc(address(0)) - Asc("A"c)).Value), "")
    End Function
End Module
