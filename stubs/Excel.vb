' Stand-in for Microsoft.Office.Interop.Excel (no COM and no Excel here). Only the members the
' program calls. Workbooks are real files read and written through NPOI; making the Application
' visible shows the open sheet in a plain read-only grid window instead of Excel's own window.
Imports System.IO
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports NPOI.HSSF.UserModel
Imports NPOI.XSSF.UserModel

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Private ReadOnly _workbooks As New Workbooks()
        Private ReadOnly _windows As New List(Of Form)

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        ''' <summary>
        ''' Setting False does nothing here, and the property cannot be read. In Excel, Visible can
        ''' be read as well as set, and False hides the window.
        ''' </summary>
        Public WriteOnly Property Visible As Boolean
            Set(value As Boolean)
                If value AndAlso _workbooks.Last IsNot Nothing Then _windows.Add(SheetWindow.ShowSheet(_workbooks.Last))
            End Set
        End Property

        Public Sub Quit()
            For Each w In _windows
                w.Close()
            Next
            _windows.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly _books As New List(Of Workbook)

        Friend ReadOnly Property Last As Workbook
            Get
                Return If(_books.Count = 0, Nothing, _books(_books.Count - 1))
            End Get
        End Property

        ''' <summary>Reads the file into memory; the file itself is never written back.</summary>
        Public Function Open(Filename As String) As Workbook
            Using fs As New FileStream(Filename, FileMode.Open, FileAccess.Read)
                Dim book As New Workbook(WorkbookFactory.Create(fs), Path.GetFileName(Filename))
                _books.Add(book)
                Return book
            End Using
        End Function

        ''' <summary>
        ''' Template is ignored, and every new book gets a single empty Sheet1 and the fixed name
        ''' Book1. Excel applies the template and numbers new books Book1, Book2 and so on.
        ''' </summary>
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim wb As New XSSFWorkbook()
            wb.CreateSheet("Sheet1")
            Dim book As New Workbook(wb, "Book1")
            _books.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Book As IWorkbook
        Friend ReadOnly Name As String
        Friend ActiveSheet As Worksheet

        Friend Sub New(wb As IWorkbook, bookName As String)
            Book = wb
            Name = bookName
            If wb.NumberOfSheets > 0 Then ActiveSheet = New Worksheet(wb.GetSheetAt(0))
        End Sub

        Public ReadOnly Property Worksheets(Index As Object) As Worksheet
            Get
                Dim s As ISheet
                If TypeOf Index Is String Then
                    Dim i = Book.GetSheetIndex(CStr(Index))
                    For k = 0 To Book.NumberOfSheets - 1
                        If String.Equals(Book.GetSheetName(k), CStr(Index), StringComparison.OrdinalIgnoreCase) Then i = k
                    Next
                    If i < 0 Then Throw New ArgumentException("No sheet named " & CStr(Index))
                    s = Book.GetSheetAt(i)
                Else
                    s = Book.GetSheetAt(CInt(Index) - 1)
                End If
                ' Reading a sheet here also makes it the ActiveSheet that Visible later shows. In
                ' Excel, taking a sheet from Worksheets does not activate it.
                ActiveSheet = New Worksheet(s)
                Return ActiveSheet
            End Get
        End Property

        Public ReadOnly Property Sheets(Index As Object) As Worksheet
            Get
                Return Worksheets(Index)
            End Get
        End Property

        ''' <summary>
        ''' The body is empty, so the workbook stays open in the Workbooks list and SaveChanges is
        ''' ignored. In Excel, Close closes the workbook, and True saves it first.
        ''' </summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing)
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Sheet As ISheet

        Friend Sub New(s As ISheet)
            Sheet = s
        End Sub

        Public ReadOnly Property Range(Cell1 As Object) As Range
            Get
                Dim ref As New CellReference(CStr(Cell1).Trim())
                If ref.Row < 0 OrElse ref.Col < 0 Then Throw New ArgumentException("Bad cell reference " & CStr(Cell1))
                Return New Range(Sheet, ref.Row, ref.Col)
            End Get
        End Property

        Public WriteOnly Property Cells(RowIndex As Object, ColumnIndex As Object) As Object
            Set(value As Object)
                Dim r As New Range(Sheet, CInt(RowIndex) - 1, CInt(ColumnIndex) - 1)
                r.Value = value
            End Set
        End Property

        ''' <summary>Writes this sheet's cells in the format the file name's extension names.</summary>
        Public Sub SaveAs(Filename As String)
            Dim ext = Path.GetExtension(Filename).ToLowerInvariant()
            If ext = ".csv" Then
                Using w As New StreamWriter(Filename)
                    For Each row In Values()
                        w.WriteLine(String.Join(",", row.ConvertAll(AddressOf CsvField)))
                    Next
                End Using
                Return
            End If
            Dim wb As IWorkbook = If(ext = ".xls" OrElse ext = ".xlt", CType(New HSSFWorkbook(), IWorkbook), New XSSFWorkbook())
            Dim target = wb.CreateSheet(Sheet.SheetName)
            For r = Sheet.FirstRowNum To Sheet.LastRowNum
                Dim src = Sheet.GetRow(r)
                If src Is Nothing Then Continue For
                For c = Math.Max(0, CInt(src.FirstCellNum)) To src.LastCellNum - 1
                    ' Only cached values are copied, so formulas become plain values and styles
                    ' are dropped. Excel's SaveAs keeps the whole workbook with its formulas and
                    ' formatting.
                    Dim v = New Range(Sheet, r, c).Value
                    If v IsNot Nothing Then
                        Dim t As New Range(target, r, c)
                        t.Value = v
                    End If
                Next
            Next
            Using fs As New FileStream(Filename, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
        End Sub

        Friend Function Values() As List(Of List(Of String))
            Dim rows As New List(Of List(Of String))
            For r = 0 To Sheet.LastRowNum
                Dim src = Sheet.GetRow(r)
                Dim line As New List(Of String)
                If src IsNot Nothing Then
                    For c = 0 To src.LastCellNum - 1
                        line.Add(CStr(If(New Range(Sheet, r, c).Value, "")))
                    Next
                End If
                rows.Add(line)
            Next
            Return rows
        End Function

        Private Shared Function CsvField(s As String) As String
            If s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then Return """" & s.Replace("""", """""") & """"
            Return s
        End Function
    End Class

    Public Class Range
        Private ReadOnly _sheet As ISheet
        Private ReadOnly _row, _col As Integer

        Friend Sub New(sheet As ISheet, row As Integer, col As Integer)
            _sheet = sheet : _row = row : _col = col
        End Sub

        ''' <summary>A number, text or truth value as the cell holds it; Nothing for an empty cell.</summary>
        Public Property Value As Object
            Get
                Dim cell = _sheet.GetRow(_row)?.GetCell(_col)
                If cell Is Nothing Then Return Nothing
                Dim t = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                Select Case t
                    Case CellType.Numeric : Return cell.NumericCellValue
                    Case CellType.String : Return If(cell.StringCellValue = "", Nothing, cell.StringCellValue)
                    Case CellType.Boolean : Return cell.BooleanCellValue
                    Case Else : Return Nothing
                End Select
            End Get
            Set(value As Object)
                Dim row = If(_sheet.GetRow(_row), _sheet.CreateRow(_row))
                Dim cell = If(row.GetCell(_col), row.CreateCell(_col))
                If value Is Nothing Then
                    cell.SetBlank()
                ElseIf TypeOf value Is Boolean Then
                    cell.SetCellValue(CBool(value))
                ElseIf TypeOf value Is String Then
                    cell.SetCellValue(CStr(value))
                ElseIf IsNumeric(value) Then
                    cell.SetCellValue(CDbl(value))
                Else
                    cell.SetCellValue(value.ToString())
                End If
            End Set
        End Property
    End Class

    ''' <summary>Read-only grid standing in for Excel's window.</summary>
    Friend Class SheetWindow
        Inherits Form

        Friend Shared Function ShowSheet(book As Workbook) As Form
            Dim ws = book.ActiveSheet
            Dim f As New SheetWindow With {.Text = book.Name & " - " & ws.Sheet.SheetName, .Width = 800, .Height = 600}
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .Name = "SheetGrid"}
            Dim rows = ws.Values()
            Dim width = 0
            For Each r In rows
                width = Math.Max(width, r.Count)
            Next
            For c = 0 To width - 1
                grid.Columns.Add("C" & c, CellReference.ConvertNumToColString(c))
            Next
            For i = 0 To rows.Count - 1
                If width > 0 Then
                    Dim n = grid.Rows.Add()
                    grid.Rows(n).HeaderCell.Value = CStr(i + 1)
                    For c = 0 To rows(i).Count - 1
                        grid.Rows(n).Cells(c).Value = rows(i)(c)
                    Next
                End If
            Next
            f.Controls.Add(grid)
            f.Show()
            Return f
        End Function
    End Class

End Namespace
