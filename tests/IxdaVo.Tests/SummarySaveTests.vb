Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' The summary of results (SummaryForm, SummaryForm2), its export (exportxls) and saving a project
''' (SaveForm, listed and deleted in LoadForm), driven from the start form as a user does.
''' </summary>
Public Class SummarySaveTests
    Private Const Example1 = "Example 1 - Oil Exchanger - Design Mode (SI Units)"
    Private Const Example4 = "Example 4 - Water Exchanger - Rating Mode (SI Units)"

    ''' <summary>
    ''' Example 1 through step 11 with Design1Steps' Calculate buttons, or Example 4 through the
    ''' rating form's three; hands back the mode's Summary button.
    ''' </summary>
    Private Shared Function RunExample(rating As Boolean) As Button
        ' Design mode goes through DatasheetSteps' own run of Example 1 and only needs its Summary
        ' button.
        If Not rating Then Return DatasheetSteps.RunExample(Example1).SummaryButton
        DatasheetSteps.OpenExample(Example4)
        Dim r = Ui.Forms.rate
        ' Pressed in the order the rating form requires: step 3, then 6, then 7.
        For Each b In {r.Calculate2Button, r.Calculate3Button, r.Calculate4Button}
            DatasheetSteps.Press(b)
        Next
        Return r.SummaryButton
    End Function

    ''' <summary>Presses OK on Mono's folder browser, keeping the SelectedPath set beforehand.</summary>
    Private Shared Function FolderDialogOk(f As Form) As Boolean
        ' Any other dialog is left alone, False meaning this handler didn't answer it; only the
        ' folder browser has a tree view.
        If Not Ui.AllControls(f).OfType(Of TreeView)().Any() Then Return False
        ' The ampersand is stripped because a button's text may carry a mnemonic marker such as
        ' "&OK".
        Ui.AllControls(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
        Return True
    End Function

    Private Shared Function NewFolder() As String
        ' Not under the shared temp folder: the folder browser lists the chosen folder's parents, and
        ' folders that other processes remove while it reads them make it fail.
        Dim folder = Path.Combine(AppContext.BaseDirectory, "summaryexport-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>The rows summaryexp.export writes (0 to RowCount-2), every column, as text; Nothing
    ''' where the cell holds nothing.</summary>
    Private Shared Function Cells(g As DataGridView) As List(Of String())
        Dim rows As New List(Of String())
        ' Stops one short of the last row; a grid of 125 rows gives the 124 checked in the
        ' design-mode test.
        For i = 0 To g.RowCount - 2
            Dim r(g.ColumnCount - 1) As String
            For j = 0 To g.ColumnCount - 1
                ' The null-conditional gives Nothing for an empty cell rather than throwing.
                r(j) = g.Item(j, i).Value?.ToString()
            Next
            rows.Add(r)
        Next
        Return rows
    End Function

    Private Shared Sub AssertFileHolds(file As String, expected As List(Of String()))
        Assert.True(System.IO.File.Exists(file), file)
        If file.EndsWith(".csv") Then
            ' With trimming off, leading and trailing spaces in a cell must match exactly.
            Using p As New TextFieldParser(file) With {.Delimiters = {","}, .TrimWhiteSpace = False}
                ' A line ends at its last cell that holds something.
                For Each r In expected
                    ' For example {"a", Nothing, "b", Nothing} drops its trailing Nothing and
                    ' becomes "a", "", "b": an inner empty cell still takes a field.
                    Assert.Equal(r.Reverse().SkipWhile(Function(c) c Is Nothing).Reverse().Select(Function(c) If(c, "")), p.ReadFields())
                Next
                ' The file may hold no lines beyond the expected rows.
                Assert.True(p.EndOfData)
            End Using
        Else
            ' WorkbookFactory tells .xls from .xlsx by content, so one branch checks both exports.
            Dim sheet = NPOI.SS.UserModel.WorkbookFactory.Create(file).GetSheetAt(0)
            For i = 0 To expected.Count - 1
                For j = 0 To expected(i).Length - 1
                    ' A missing row or cell counts as "", matching a Nothing in the grid.
                    Assert.Equal(If(expected(i)(j), ""), If(sheet.GetRow(i)?.GetCell(j)?.ToString(), ""))
                Next
            Next
            ' A row after the last expected one would mean the export wrote extra lines.
            Assert.Null(sheet.GetRow(expected.Count))
        End If
    End Sub

    <Theory>
    <InlineData(False, "Petroleum Oil")>
    <InlineData(True, "Distilled water")>
    Public Sub SummaryListsTheResultsAndExportsThemAsXlsxXlsAndCsv(rating As Boolean, fluid As String)
        Dim folder = NewFolder()
        ' Registered before the export opens the folder browser, and removed in Finally so it
        ' can't press OK in a later test's dialog.
        Ui.DialogHandlers.Add(AddressOf FolderDialogOk)
        Ui.Pump()
        Try
            Dim grid = Ui.Run(Function()
                                  DatasheetSteps.Press(RunExample(rating))
                                  ' Rating results are summarized in SummaryForm2, design results
                                  ' in SummaryForm.
                                  Dim summary As Form = If(rating, CType(Ui.Forms.SummaryForm2, Form), Ui.Forms.SummaryForm)
                                  ' The grid is read before exporting, so each file is compared
                                  ' with what the summary showed.
                                  Dim g = Cells(Ui.AllControls(summary).OfType(Of DataGridView)().Single())
                                  Ui.AllControls(summary).OfType(Of Button)().Single(Function(b) b.Name = "ExportButton").PerformClick()
                                  Dim x = Ui.Forms.exportxls
                                  x.FolderBrowserDialog1.SelectedPath = folder
                                  x.FilenameTextBox.Text = ""
                                  ' One form exports three times, changing only the format, into
                                  ' the same folder and under the same empty file name.
                                  For Each r In {x.xlsxRadioButton, x.xlsRadioButton, x.csvRadioButton}
                                      r.Checked = True
                                      x.Command1.PerformClick()
                                  Next
                                  Assert.Equal(rating, x.RatingModeCheck.Checked)
                                  x.Close()
                                  Return g
                              End Function)
            ' Descriptions in the first column, the project's results in the second.
            Assert.True(grid.Count > 30)
            ' Checks for a row of exactly two cells whose second holds the example's fluid.
            Assert.Contains(grid, Function(r) r.Length = 2 AndAlso r(1) = fluid)
            If Not rating Then
                Assert.Equal(124, grid.Count)
                Assert.StartsWith(FormatNumber(86.165, 3), grid(65)(1))
                Assert.Equal("Tube Sheet Thickness", grid(123)(0))
            End If
            ' An empty file name exports under the form's default name.
            For Each ext In {".xlsx", ".xls", ".csv"}
                AssertFileHolds(Path.Combine(folder, "IxdaVo Exported Results" & ext), grid)
            Next
        Finally
            Ui.DialogHandlers.Remove(AddressOf FolderDialogOk)
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Theory>
    <InlineData(False, ".IxdaVod", "S_FluidNameText=Petroleum Oil")>
    <InlineData(True, ".IxdaVor", "HotFluidNameTextbox=Distilled water")>
    Public Sub ProjectSavedIsListedByOpenAndDeleted(rating As Boolean, ext As String, line As String)
        ' The program's save path is built with backslashes, as here; the copy with forward
        ' slashes is the one the test opens on disk.
        Dim dir = Ui.Run(Function() Application.StartupPath & "\Saved_Cases\")
        Dim file = (dir & "summary save test" & ext).Replace("\", "/")
        Ui.Pump()
        Dim main = Ui.Run(Function() CType(Ui.MainForm, IxdaVo.SoftwareMainForm))
        Dim saved = Ui.Run(Function()
                               RunExample(rating)
                               If rating Then main.RatingProjectToolStripMenuItem1.PerformClick() Else main.DesignProjectToolStripMenuItem.PerformClick()
                               ' Cleared so that only the message for the empty file name is
                               ' compared.
                               Ui.Messages.Clear()
                               Ui.Forms.SaveForm.FileNameTextBox.Text = ""
                               Ui.Forms.SaveForm.SaveButton.PerformClick()
                               Assert.Equal({"Please enter a file name under ID"}, Ui.Messages)
                               Ui.Forms.SaveForm.FileNameTextBox.Text = "summary save test"
                               Ui.Forms.SaveForm.SaveButton.PerformClick()
                               ' savedmethod is turned to text so all three saved values can be
                               ' compared in one array.
                               Return {IxdaVo.savedfilename, IxdaVo.savedpath, CStr(IxdaVo.savedmethod)}
                           End Function)
        Assert.Equal({"summary save test" & ext, dir, "1"}, saved)
        Dim lines = System.IO.File.ReadAllLines(file)
        ' Both examples are in SI units, so both files start with this line.
        Assert.Equal("SIOption=True", lines(0))
        Assert.Contains(line, lines)

        Dim listed = Ui.Run(Function()
                                ' Loading uses different menu items from saving:
                                ' RatingProjectToolStripMenuItem here, against
                                ' RatingProjectToolStripMenuItem1 for saving.
                                If rating Then main.RatingProjectToolStripMenuItem.PerformClick() Else main.DesignRateToolStripMenuItem.PerformClick()
                                Dim l = Ui.Forms.LoadForm
                                ' The names are copied before deleting, so the list shows the
                                ' project was there first.
                                Dim names = l.projectsListBox.Items.Cast(Of String)().ToList()
                                l.Loadfile1RadioButton.Checked = True
                                l.projectsListBox.SelectedItem = "summary save test" & ext
                                l.DeleteProjectButton.PerformClick()
                                ' True only if the project was listed before deletion and is gone
                                ' from the list after it.
                                Return names.Contains("summary save test" & ext) AndAlso Not l.projectsListBox.Items.Contains("summary save test" & ext)
                            End Function)
        Assert.True(listed)
        ' Deleting from the list also removes the file from disk.
        Assert.False(System.IO.File.Exists(file))
    End Sub
End Class
