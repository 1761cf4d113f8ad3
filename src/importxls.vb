' A form, shown as an MDI child of SoftwareMainForm, that fills the property boxes for two fluids
' from cells of an Excel worksheet. The user picks a workbook and a sheet and types a cell
' reference for each property of fluid A and fluid B. Those references can be saved to cellref.dat
' next to the program and loaded back in the same fixed order. Import starts a separate Excel
' instance, copies each referenced cell into its value box, and then closes and releases Excel.
' The unit labels next to the boxes are refreshed from shared unit globals on load and whenever
' the SI or US radio button changes, each time after a call to Measurement_Units.
Imports System.IO
Imports Microsoft.Office.Interop

Public Class importxls
    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub importxls_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = SoftwareMainForm

        ' Checking a radio button raises its CheckedChanged handler, which refreshes the unit
        ' labels as well. If both flags are False, only the flags are set to SI, and neither
        ' button is checked here.
        If SIUnit = True Then
            SIRadioButton.Checked = True
        End If
        If USUnit = True Then
            USRadioButton.Checked = True
        End If
        If SIUnit = False And USUnit = False Then
            SIUnit = True
            USUnit = False
        End If

        ' Measurement_Units is called before any unit global is read, so the labels below show
        ' whatever values it leaves in them.
        Call Measurement_Units()
        ' When unit 1 is selected, both temperature labels show it, and when unit 2 is selected,
        ' both show unit 2. When neither flag is set, Tin shows unit 1 while Tout shows unit 2.
        If TemperatureUnit1Selected Then
            Tinunit.Text = TemperatureUnit1
            Toutunit.Text = TemperatureUnit1
        ElseIf TemperatureUnit2Selected Then
            Tinunit.Text = TemperatureUnit2
            Toutunit.Text = TemperatureUnit2
        Else
            Tinunit.Text = TemperatureUnit1
            Toutunit.Text = TemperatureUnit2
        End If

        enthunit.Text = SpecificEnthalpyUnit
        kunit.Text = ThermalConductivityUnit
        cpunit.Text = SpecificHeatCapacityUnit
        viscunits.Text = ViscocityUnit
        viscosityunit.Text = ViscocityUnit
        denunit.Text = DensityUnit
        foulingunit.Text = FoulingFactorUnit

        ' Sets the fluid labels to the appropriate fluid denominator
        If DesignOption.Checked Then
            FluidALabel.Text = "SHELL SIDE"
            FluidBLabel.Text = "TUBE SIDE"
        End If
        If RateOption.Checked Then
            FluidALabel.Text = "HOT SIDE"
            FluidBLabel.Text = "COLD SIDE"
        End If

    End Sub

    ''' <summary>
    ''' This only switches to the TP2 tab; nothing on the first tab is checked first.
    ''' </summary>
    Private Sub Importtab1nextButton_Click(sender As System.Object, e As System.EventArgs) Handles Importtab1nextButton.Click
        On Error Resume Next
        TabControl1.SelectedTab = TP2
    End Sub

    Private Sub importbrowseButton_Click(sender As System.Object, e As System.EventArgs) Handles importbrowseButton.Click
        On Error Resume Next
        ' Each filter entry pairs a caption with a pattern. The xlsx entry comes first, so it is
        ' the default choice in the dialog.
        OpenExcelFile.Filter = "MsExcel xlsx File (*.XLSX)|*.XLSX|MsExcel xls (*.XLS)|*.XLS|All Files (*.*)|*.*"
        ' This is cleared so the dialog opens without the previous name. On Cancel, FileTextBox
        ' keeps its old path.
        OpenExcelFile.FileName = ""
        If OpenExcelFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            FileTextBox.Text = OpenExcelFile.FileName
            If OpenExcelFile.FileName = "" Then Exit Sub
        Else : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Writes cellref.dat as 22 lines: the workbook path, the sheet name, the ten fluid B cell
    ''' references, then the ten fluid A references. The load handler reads them back in exactly
    ''' this order, so a new box must be written and read at the same position.
    ''' </summary>
    Private Sub importsaecellrefButton_Click(sender As System.Object, e As System.EventArgs) Handles importsaecellrefButton.Click
        On Error Resume Next
        ' The file lives in the program's start-up folder and is overwritten on each save. If it
        ' cannot be opened, the error is shown before anything is written.
        Dim MyStreamWriter = New StreamWriter(Application.StartupPath & "\cellref.dat")
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, "Critical Error") : Exit Sub
        MyStreamWriter.WriteLine(FileTextBox.Text)
        MyStreamWriter.WriteLine(SheetnameTextBox.Text)
        MyStreamWriter.WriteLine(B_NameCellTextBox.Text)
        MyStreamWriter.WriteLine(B_TinCellTextBox.Text)
        MyStreamWriter.WriteLine(B_ToutCellTextBox.Text)
        MyStreamWriter.WriteLine(B_EnthCellTextBox.Text)
        MyStreamWriter.WriteLine(B_KCellTextBox.Text)
        MyStreamWriter.WriteLine(B_CPCellTextBox.Text)
        MyStreamWriter.WriteLine(B_ViscCellTextBox.Text)
        MyStreamWriter.WriteLine(B_ViscWCellTextBox.Text)
        MyStreamWriter.WriteLine(B_DenCellTextBox.Text)
        MyStreamWriter.WriteLine(B_FoulingCellTextBox.Text)
        MyStreamWriter.WriteLine(A_NameCellTextBox.Text)
        MyStreamWriter.WriteLine(A_TinCellTextBox.Text)
        MyStreamWriter.WriteLine(A_ToutCellTextBox.Text)
        MyStreamWriter.WriteLine(A_EnthCellTextBox.Text)
        MyStreamWriter.WriteLine(A_KCellTextBox.Text)
        MyStreamWriter.WriteLine(A_CPCellTextBox.Text)
        MyStreamWriter.WriteLine(A_ViscCellTextBox.Text)
        MyStreamWriter.WriteLine(A_ViscWCellTextBox.Text)
        MyStreamWriter.WriteLine(A_DenCellTextBox.Text)
        MyStreamWriter.WriteLine(A_FoulingCellTextBox.Text)
        MyStreamWriter.Close()
        ' Err still holds an error raised by any WriteLine or Close above, because Resume Next
        ' skips a failing statement without clearing it. This one check therefore reports a
        ' failure anywhere in the writes in place of the Saved message.
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, "Critical Error") : Exit Sub
        MsgBox("Saved!", MsgBoxStyle.Information, "Saved")
    End Sub

    ''' <summary>
    ''' Reads the 22 lines in the order the save handler writes them. A missing file raises an
    ''' exception before any box changes. A shorter file leaves the remaining boxes empty, because
    ''' ReadLine returns Nothing past the end.
    ''' </summary>
    Private Sub impportloadcellsrefButton_Click(sender As System.Object, e As System.EventArgs) Handles impportloadcellsrefButton.Click
        Try
            Dim MyStreamReader As StreamReader = New StreamReader(Application.StartupPath & "\cellref.dat")

            FileTextBox.Text = MyStreamReader.ReadLine()
            SheetnameTextBox.Text = MyStreamReader.ReadLine()
            B_NameCellTextBox.Text = MyStreamReader.ReadLine()
            B_TinCellTextBox.Text = MyStreamReader.ReadLine()
            B_ToutCellTextBox.Text = MyStreamReader.ReadLine()
            B_EnthCellTextBox.Text = MyStreamReader.ReadLine()
            B_KCellTextBox.Text = MyStreamReader.ReadLine()
            B_CPCellTextBox.Text = MyStreamReader.ReadLine()
            B_ViscCellTextBox.Text = MyStreamReader.ReadLine()
            B_ViscWCellTextBox.Text = MyStreamReader.ReadLine()
            B_DenCellTextBox.Text = MyStreamReader.ReadLine()
            B_FoulingCellTextBox.Text = MyStreamReader.ReadLine()
            A_NameCellTextBox.Text = MyStreamReader.ReadLine()
            A_TinCellTextBox.Text = MyStreamReader.ReadLine()
            A_ToutCellTextBox.Text = MyStreamReader.ReadLine()
            A_EnthCellTextBox.Text = MyStreamReader.ReadLine()
            A_KCellTextBox.Text = MyStreamReader.ReadLine()
            A_CPCellTextBox.Text = MyStreamReader.ReadLine()
            A_ViscCellTextBox.Text = MyStreamReader.ReadLine()
            A_ViscWCellTextBox.Text = MyStreamReader.ReadLine()
            A_DenCellTextBox.Text = MyStreamReader.ReadLine()
            A_FoulingCellTextBox.Text = MyStreamReader.ReadLine()
            MyStreamReader.Close()
            MsgBox("Loaded!", MsgBoxStyle.Information, "Loaded")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Critical Error")
        End Try
    End Sub

    ''' <summary>
    ''' This is bound to DesignOption. It acts only when the option becomes checked, since
    ''' unchecking also raises CheckedChanged.
    ''' </summary>
    Private Sub Option2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles DesignOption.CheckedChanged
        On Error Resume Next
        ' Sets the fluid labels to the appropriate fluid denominator
        If DesignOption.Checked Then
            FluidALabel.Text = "SHELL SIDE"
            FluidBLabel.Text = "TUBE SIDE"
        End If
    End Sub

    ''' <summary>
    ''' This is bound to RateOption and, like the DesignOption handler, ignores the unchecking
    ''' event.
    ''' </summary>
    Private Sub Option1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RateOption.CheckedChanged
        On Error Resume Next
        ' Sets the fluid labels to the appropriate fluid denominator
        If RateOption.Checked Then
            FluidALabel.Text = "HOT SIDE"
            FluidBLabel.Text = "COLD SIDE"
        End If
    End Sub

    ''' <summary>
    ''' This only shows a message; nothing else runs for Command8.
    ''' </summary>
    Private Sub Command8_Click(sender As System.Object, e As System.EventArgs) Handles Command8.Click
        On Error Resume Next
        MsgBox("This feature is not enabled in this demo version", MsgBoxStyle.Information, "Demo limitation")
    End Sub

    ''' <summary>
    ''' This runs both when SI becomes checked and when it becomes unchecked, so switching units
    ''' fires both this handler and the US handler. Each repeats the label refresh from the Load
    ''' handler, and neither sets SIUnit or USUnit itself.
    ''' </summary>
    Private Sub SIRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SIRadioButton.CheckedChanged
        On Error Resume Next
        Call Measurement_Units()
        ' Summary: Gets the measurement units (temperture, enthalpy, density).
        If TemperatureUnit1Selected Then
            Tinunit.Text = TemperatureUnit1
            Toutunit.Text = TemperatureUnit1
        Else
            If TemperatureUnit2Selected Then
                Tinunit.Text = TemperatureUnit2
                Toutunit.Text = TemperatureUnit2
            Else
                Tinunit.Text = TemperatureUnit1
                Toutunit.Text = TemperatureUnit2
            End If
        End If

        enthunit.Text = SpecificEnthalpyUnit
        kunit.Text = ThermalConductivityUnit
        cpunit.Text = SpecificHeatCapacityUnit
        viscunits.Text = ViscocityUnit
        viscosityunit.Text = ViscocityUnit
        denunit.Text = DensityUnit
        foulingunit.Text = FoulingFactorUnit
    End Sub

    ''' <summary>
    ''' This must stay identical to the SI handler. Otherwise the labels would depend on which of
    ''' the two handlers happened to run last.
    ''' </summary>
    Private Sub USRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles USRadioButton.CheckedChanged
        On Error Resume Next
        Call Measurement_Units()
        ' Summary: Gets the measurement units (temperture, enthalpy, density).
        If TemperatureUnit1Selected Then
            Tinunit.Text = TemperatureUnit1
            Toutunit.Text = TemperatureUnit1
        Else
            If TemperatureUnit2Selected Then
                Tinunit.Text = TemperatureUnit2
                Toutunit.Text = TemperatureUnit2
            Else
                Tinunit.Text = TemperatureUnit1
                Toutunit.Text = TemperatureUnit2
            End If
        End If

        enthunit.Text = SpecificEnthalpyUnit
        kunit.Text = ThermalConductivityUnit
        cpunit.Text = SpecificHeatCapacityUnit
        viscunits.Text = ViscocityUnit
        viscosityunit.Text = ViscocityUnit
        denunit.Text = DensityUnit
        foulingunit.Text = FoulingFactorUnit
    End Sub

    Private Sub importcloseButton_Click(sender As System.Object, e As System.EventArgs) Handles importcloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub
    ''' <summary>
    ''' Copies each referenced cell of the named sheet into the fluid value box that matches its
    ''' reference box.
    ''' </summary>
    Private Sub importvaluesButton_Click(sender As System.Object, e As System.EventArgs) Handles importvaluesButton.Click
        If FileTextBox.Text = "" Then MsgBox("Please Specify an excel file", MsgBoxStyle.Critical) : Exit Sub
        ' This is placed after the empty-file check so that check can still return early. A failed
        ' Open or an unknown sheet name is reported and ends the import; an unreadable reference
        ' only skips the failing statement. Boxes whose read fails keep their previous text, and an
        ' empty cell clears its box.
        On Error Resume Next

        ' A new Excel instance is started through COM interop on every import. It is quit and
        ' released on each exit path below so that the Excel process does not stay running.
        Dim app1 As New Excel.Application()
        Dim xlworkbook As Excel.Workbook
        xlworkbook = app1.Workbooks.Open(FileTextBox.Text)

        ' The sheet is looked up by the name typed in SheetnameTextBox. A failed Open leaves
        ' xlworkbook empty, so this line fails too, and this check is the first to see either
        ' error.
        Dim xlsheet As Excel.Worksheet = xlworkbook.Worksheets(SheetnameTextBox.Text)
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, "Critical Error") : app1.Quit() : releaseObject(app1) : Exit Sub

        ' Shows the Excel window while the cells are read; it goes away at the Quit below.
        app1.Visible = True

        ' Each Range comes from the cell-reference box on the right-hand side, not from the
        ' variable's name. For example, xlB_NameTextBox holds the A name cell, and xlB_TinTextBox
        ' holds the B name cell. Each value is later copied into the value box that matches that
        ' reference box.
        Dim xlB_NameTextBox As Excel.Range = xlsheet.Range(A_NameCellTextBox.Text)
        Dim xlB_TinTextBox As Excel.Range = xlsheet.Range(B_NameCellTextBox.Text)

        Dim xlA_TinTextBox As Excel.Range = xlsheet.Range(A_TinCellTextBox.Text)
        Dim xlB_ToutTextBox As Excel.Range = xlsheet.Range(B_TinCellTextBox.Text)

        Dim xlA_ToutTextBox As Excel.Range = xlsheet.Range(A_ToutCellTextBox.Text)
        Dim xlB_EnthTextBox As Excel.Range = xlsheet.Range(B_ToutCellTextBox.Text)

        Dim xlA_EnthTextBox As Excel.Range = xlsheet.Range(A_EnthCellTextBox.Text)
        Dim xlB_VaporQualityTextBox As Excel.Range = xlsheet.Range(B_EnthCellTextBox.Text)

        Dim xlA_KTextBox As Excel.Range = xlsheet.Range(A_KCellTextBox.Text)
        Dim xlB_KTextBox As Excel.Range = xlsheet.Range(B_KCellTextBox.Text)

        Dim xlA_CPTextBox As Excel.Range = xlsheet.Range(A_CPCellTextBox.Text)
        Dim xlB_CPTextBox As Excel.Range = xlsheet.Range(B_CPCellTextBox.Text)

        Dim xlA_ViscTextBox As Excel.Range = xlsheet.Range(A_ViscCellTextBox.Text)
        Dim xlB_ViscTextBox As Excel.Range = xlsheet.Range(B_ViscCellTextBox.Text)

        Dim xlA_ViscWTextBox As Excel.Range = xlsheet.Range(A_ViscWCellTextBox.Text)
        Dim xlB_ViscWTextBox As Excel.Range = xlsheet.Range(B_ViscWCellTextBox.Text)

        Dim xlA_DenTextBox As Excel.Range = xlsheet.Range(A_DenCellTextBox.Text)
        Dim xlB_DenTextBox As Excel.Range = xlsheet.Range(B_DenCellTextBox.Text)

        Dim xlA_FoulingTextBox As Excel.Range = xlsheet.Range(A_FoulingCellTextBox.Text)
        Dim xlB_FoulingTextBox As Excel.Range = xlsheet.Range(B_FoulingCellTextBox.Text)

        ' Assigning Value to Text converts a number to its string under the current culture, so a
        ' cell holding 25.5 shows "25.5" in an English locale. A multi-cell reference such as
        ' A1:A2 yields an array that cannot convert, so that box keeps its text.
        A_NameTextBox.Text = xlB_NameTextBox.Value
        B_NameTextBox.Text = xlB_TinTextBox.Value

        A_TinTextBox.Text = xlA_TinTextBox.Value
        B_TinTextBox.Text = xlB_ToutTextBox.Value

        A_ToutTextBox.Text = xlA_ToutTextBox.Value
        B_ToutTextBox.Text = xlB_EnthTextBox.Value

        A_EnthTextBox.Text = xlA_EnthTextBox.Value
        B_EnthTextBox.Text = xlB_VaporQualityTextBox.Value

        A_KTextBox.Text = xlA_KTextBox.Value
        B_KTextBox.Text = xlB_KTextBox.Value

        A_CPTextBox.Text = xlA_CPTextBox.Value
        B_CPTextBox.Text = xlB_CPTextBox.Value

        A_ViscTextBox.Text = xlA_ViscTextBox.Value
        B_ViscTextBox.Text = xlB_ViscTextBox.Value

        A_ViscWTextBox.Text = xlA_ViscWTextBox.Value
        B_ViscWTextBox.Text = xlB_ViscWTextBox.Value

        A_DenTextBox.Text = xlA_DenTextBox.Value
        B_DenTextBox.Text = xlB_DenTextBox.Value

        A_FoulingTextBox.Text = xlA_FoulingTextBox.Value
        B_FoulingTextBox.Text = xlB_FoulingTextBox.Value

        ' The workbook is closed before Excel quits. Then the application, workbook and sheet
        ' references are each released.
        xlworkbook.Close()
        app1.Quit()

        releaseObject(app1)
        releaseObject(xlworkbook)
        releaseObject(xlsheet)

    End Sub

    ''' <summary>
    ''' Releases one COM reference held by this program and then forces a garbage collection. Errors
    ''' from the release are swallowed. Because GC.Collect is in Finally, it runs on every call:
    ''' three times per successful import and once when the sheet check fails.
    ''' </summary>
    Private Sub releaseObject(obj As [Object])
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
End Class
