Imports NPOI.SS.UserModel

Public Class ImportTests
    <Fact>
    Public Sub ImportFillsTheBoxesFromXlsxAndXls()
        ' The same sheet is written and imported once as .xlsx and once as .xls, so both NPOI
        ' workbook types go through one import path with identical contents.
        For Each ext In {".xlsx", ".xls"}
            Dim file = Path.Combine(Path.GetTempPath(), "import-test" & ext)
            Dim wb As IWorkbook = If(ext = ".xls", CType(New NPOI.HSSF.UserModel.HSSFWorkbook(), IWorkbook), New NPOI.XSSF.UserModel.XSSFWorkbook())
            Dim sh = wb.CreateSheet("Props")
            ' NPOI rows and cells count from zero, so (1,1) is the cell the form calls B2;
            ' likewise (2,1) is B3, (2,2) is C3 and (3,2) is C4.
            sh.CreateRow(1).CreateCell(1).SetCellValue("Petroleum Oil")
            sh.CreateRow(2).CreateCell(1).SetCellValue(215)
            sh.GetRow(2).CreateCell(2).SetCellValue(30)
            sh.CreateRow(3).CreateCell(2).SetCellValue("Kerosene")
            ' The stream is closed before the form opens the file, so the workbook is complete on
            ' disk when it is read.
            Using fs As New FileStream(file, FileMode.Create)
                wb.Write(fs)
            End Using
            ' The handler answers the browse dialog with this path, which the FileTextBox
            ' assertion below checks; Finally removes it so it can't answer a later iteration's or
            ' test's dialog.
            Dim browse = DatasheetSteps.OpenFile(file)
            Ui.DialogHandlers.Add(browse)
            Try
                Ui.Run(Sub() Ui.Forms.SoftwareMainForm.ImportFromMsExcelToolStripMenuItem.PerformClick())
                Ui.Run(Sub() DatasheetSteps.Press(Ui.Forms.importxls.importbrowseButton))
                Ui.Run(Sub()
                           Dim f = Ui.Forms.importxls
                           Assert.Equal(file, f.FileTextBox.Text)
                           f.SheetnameTextBox.Text = "Props"
                           f.A_NameCellTextBox.Text = "B2"
                           f.A_TinCellTextBox.Text = "B3"
                           f.B_TinCellTextBox.Text = "C3"
                           f.B_NameCellTextBox.Text = "C4"
                           ' H20 is never written, so this reference points at an empty cell: the
                           ' import is expected to empty B_KTextBox rather than keep the 0.5 typed
                           ' into it.
                           f.B_KCellTextBox.Text = "H20"
                           f.B_KTextBox.Text = "0.5"
                           DatasheetSteps.Press(f.importvaluesButton)
                           Assert.Equal("Petroleum Oil", f.A_NameTextBox.Text)
                           Assert.Equal("215", f.A_TinTextBox.Text)
                           Assert.Equal("30", f.B_TinTextBox.Text)
                           Assert.Equal("Kerosene", f.B_NameTextBox.Text)
                           Assert.Equal("", f.B_KTextBox.Text)
                       End Sub)
            Finally
                Ui.DialogHandlers.Remove(browse)
                IO.File.Delete(file)
            End Try
        Next
        ' Checked once after both formats, so an "Unhandled" message from either run fails the
        ' test.
        Assert.DoesNotContain(Ui.TakeMessages(), Function(m) m.StartsWith("Unhandled"))
    End Sub

    <Fact>
    Public Sub CellReferencesRoundTripThroughCellrefDat()
        ' The saved references land in the program's own folder, so Finally deletes the file to
        ' keep later runs from loading them.
        Dim dat = Path.Combine(Application.StartupPath, "cellref.dat")
        Try
            ' Earlier messages are taken first so that only "Saved!" and "Loaded!" from this test
            ' are compared.
            Ui.TakeMessages()
            Ui.Run(Sub()
                       Ui.Forms.SoftwareMainForm.ImportFromMsExcelToolStripMenuItem.PerformClick()
                       Dim f = Ui.Forms.importxls
                       ' Only the references are saved and loaded, so the path doesn't have to
                       ' exist and no workbook is read.
                       f.FileTextBox.Text = "/tmp/book.xlsx"
                       f.SheetnameTextBox.Text = "Sheet1"
                       f.B_NameCellTextBox.Text = "C2"
                       f.A_FoulingCellTextBox.Text = "B11"
                       DatasheetSteps.Press(f.importsaecellrefButton)
                       ' Every box is emptied before loading, so the values asserted afterwards
                       ' can only have come back from cellref.dat.
                       f.FileTextBox.Text = ""
                       f.SheetnameTextBox.Text = ""
                       f.B_NameCellTextBox.Text = ""
                       f.A_FoulingCellTextBox.Text = ""
                       DatasheetSteps.Press(f.impportloadcellsrefButton)
                       Assert.Equal("/tmp/book.xlsx", f.FileTextBox.Text)
                       Assert.Equal("Sheet1", f.SheetnameTextBox.Text)
                       Assert.Equal("C2", f.B_NameCellTextBox.Text)
                       Assert.Equal("B11", f.A_FoulingCellTextBox.Text)
                   End Sub)
            Assert.Equal({"Saved!", "Loaded!"}, Ui.TakeMessages())
        Finally
            File.Delete(dat)
        End Try
    End Sub
End Class
