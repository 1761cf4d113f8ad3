''' <summary>
''' Provides three independent routines for a heat-exchanger program: dumping a DataGridView into a
''' new Excel workbook saved to a user-chosen folder, filling an Excel report template with values
''' read from the program's forms, and checking a date-limited run period stored in the registry.
''' The export routines drive Excel through COM interop, and all three rely on On Error Resume Next,
''' so a failing statement is skipped rather than stopping the routine. export starts its own Excel
''' instance, closes it, and releases its COM objects through releaseObject. ExportToExcelDataSheet
''' instead leaves its Excel instance visible for the user. dDateGood is self-contained apart from
''' the Enc and Dec helpers it calls and the form it shows on failure.
''' </summary>
Module summaryexp
    ''' <summary>
    ''' Asks for a target folder, then copies every visible cell value of DGView into a new workbook
    ''' and saves it as myfilename plus myfileext in that folder. The outcome is reported only
    ''' through a message box. The function declares no return value and never assigns one, so
    ''' callers get Nothing.
    ''' </summary>
    Public Function export(ByVal myfileext As String, ByVal myFolderBrowser As FolderBrowserDialog, ByVal myfilename As String, ByVal DGView As DataGridView)
        ' Errors are suppressed for the whole routine, so each statement runs even if an earlier
        ' one failed, and one of the message boxes is always reached.
        On Error Resume Next
        ' myfileext is appended as given, so it must include its leading dot, e.g. "summary" and
        ' ".xlsx" give "summary.xlsx".
        Dim fullname As String = myfilename & myfileext

        ' Any result other than OK, such as closing the dialog, takes the cancel branch, and no
        ' Excel instance is created.
        If myFolderBrowser.ShowDialog = Windows.Forms.DialogResult.OK Then
            On Error Resume Next

            Dim oAPP As Microsoft.Office.Interop.Excel.Application
            ' Each call starts a separate Excel process, which is quit and released once the save
            ' has been attempted.
            oAPP = New Microsoft.Office.Interop.Excel.Application

            Dim oBooks As Microsoft.Office.Interop.Excel.Workbook
            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet
            ' Missing.Value marks the optional template argument of Workbooks.Add as omitted, so
            ' Excel creates its default blank workbook.
            Dim oMissing As Object = System.Reflection.Missing.Value

            Dim i As Integer
            Dim j As Integer
            ' For example, SelectedPath "D:\Reports" and fullname "summary.xlsx" give
            ' "D:\Reports\summary.xlsx".
            Dim sSaveasFileName As String = myFolderBrowser.SelectedPath & "\" & fullname

            oBooks = oAPP.Workbooks.Add(oMissing)
            ' Writes into the sheet named "sheet1" of the new workbook; the other default sheets
            ' are left untouched.
            oSheet = oBooks.Sheets("sheet1")
            ' Stops at RowCount - 2, so the grid's last row is skipped; this is the placeholder
            ' row when the grid allows adding rows. For example, with RowCount 5, grid rows 0 to 3
            ' go to Excel rows 1 to 4.
            For i = 0 To DGView.RowCount - 2

                For j = 0 To DGView.ColumnCount - 1
                    ' Excel cells are 1-based while the grid is 0-based, hence the +1 offsets. A
                    ' cell whose Value is Nothing makes ToString raise an error, which Resume Next
                    ' skips, so that Excel cell stays empty.
                    oSheet.Cells(i + 1, j + 1) = DGView.Item(j, i).Value.ToString
                Next

            Next

            ' Clearing Err here discards any errors from filling the cells, so the check below
            ' reflects only the SaveAs call.
            Err.Clear()
            oSheet.SaveAs(sSaveasFileName)
            Dim saveFailed As Boolean = (Err.Number <> 0)

            ' The workbook is closed and Excel quit before the message box, so the user is not
            ' left with an Excel process running in the background.
            oBooks.Close()

            oAPP.Quit()
            ' Releases the COM wrappers for the application, workbook and sheet in turn; each call
            ' also forces a garbage collection.
            releaseObject(oAPP)
            releaseObject(oBooks)
            releaseObject(oSheet)
            ' The message names the folder only, not the file name.
            If saveFailed Then
                MsgBox("File could not be saved to " & vbNewLine & myFolderBrowser.SelectedPath, MsgBoxStyle.Critical)
            Else
                MsgBox("File Saved to " & vbNewLine & myFolderBrowser.SelectedPath, MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Operation cancelled!", MsgBoxStyle.Critical)
        End If
    End Function
    ''' <summary>
    ''' Drops the runtime's reference to a COM object so that the Excel process behind it can end.
    ''' Errors from the release, for example when obj is not a COM object, are swallowed.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Runs after every release attempt, whether or not it succeeded, so each call to
            ' export triggers three full collections.
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the design report template from the program's startup folder and writes project header
    ''' data, then either design results or rating results, into fixed cells of its "Report1" sheet.
    ''' RatingMode selects which form supplies the values. The filled workbook is left open in a
    ''' visible Excel window and is not saved here, so saving is up to the user.
    ''' </summary>
    Public Function ExportToExcelDataSheet()
        ' If the template or sheet cannot be opened, WSheet stays Nothing and every later cell
        ' assignment fails silently, so nothing is written.
        On Error Resume Next

        Dim ExcelApp1 As Microsoft.Office.Interop.Excel.Application
        ExcelApp1 = New Microsoft.Office.Interop.Excel.Application
        Dim WBook As Microsoft.Office.Interop.Excel.Workbook
        Dim WSheet As Microsoft.Office.Interop.Excel.Worksheet
        ' The radio button chooses between the .xltx and .xlt templates only in design mode;
        ' rating mode always opens the .xltx template.
        If exportdatasheet.xlsxRadioButton.Checked = True Then
            If RatingMode = False Then
                WBook = ExcelApp1.Workbooks.Open(Application.StartupPath & "\" & "Designrep.xltx")
                WSheet = WBook.Worksheets("Report1")
            Else
                WBook = ExcelApp1.Workbooks.Open(Application.StartupPath & "\" & "Designrep.xltx")
                WSheet = WBook.Worksheets("Report1")
            End If
        Else
            If RatingMode = False Then

                WBook = ExcelApp1.Workbooks.Open(Application.StartupPath & "\" & "Designrep.xlt")
                WSheet = WBook.Worksheets("Report1")
            Else
                WBook = ExcelApp1.Workbooks.Open(Application.StartupPath & "\" & "Designrep.xltx")
                WSheet = WBook.Worksheets("Report1")

            End If

        End If

        ' The header block uses B2 to B5 and G2 to G5 for the project details from NewProjectForm.
        Dim ProjectNameCell As Microsoft.Office.Interop.Excel.Range = WSheet.Range("G2")
        Dim CompnayCell As Microsoft.Office.Interop.Excel.Range = WSheet.Range("B2")
        Dim engineercell, ItemTagCell, netdaycell, DescriptionCell, RevisionCell As Microsoft.Office.Interop.Excel.Range
        engineercell = WSheet.Range("B4")
        netdaycell = WSheet.Range("G5")
        ItemTagCell = WSheet.Range("G4")
        DescriptionCell = WSheet.Range("B3")
        RevisionCell = WSheet.Range("B5")

        Dim ExchangerTypecell, S_FluidNameCell, T_FluidNameCell, S_T1Cell, S_T2Cell, T_T1Cell, T_T2Cell, S_FlowRateCell, T_FLowRateCell, S_VolFlowCell, T_VolflowCEll As Microsoft.Office.Interop.Excel.Range
        Dim SVelocityCell, TVEloctyCell, SDensityCeLL, TDensityCell, SVisCell, TVisCell As Microsoft.Office.Interop.Excel.Range
        Dim SCpCell, TCpCell, SCondCell, TCondCell, SSpecEntCell, TSpecEntCell As Microsoft.Office.Interop.Excel.Range
        Dim SMolWtCell, TMolWtCell, SPressureCell, TPressureCell, CalculateHotCell, HeatTransCoeffCell As Microsoft.Office.Interop.Excel.Range
        Dim TrueLMTDCell, UoCalcCell, CleanUoCalcCell, ShellpassCell, TubePassCEll As Microsoft.Office.Interop.Excel.Range
        Dim ShellODCell, ShellIDCell, TubeODCell, TubeIDCell, TubeNumberCell, TubeOuterDiamCell, BafflesCell, BaffleSpacingCell As Microsoft.Office.Interop.Excel.Range
        Dim ShelltypeCell, BaffleCutCell, TubeArrangementCell, HeadThickCell, ShellThickCell, TubeThickCell, HeatArea As Microsoft.Office.Interop.Excel.Range
        Dim CommentCell, MaterialConstCell, ChannelThickCell, RemarksCell As Microsoft.Office.Interop.Excel.Range
        Dim TotalPressureDropCell, FoulingFactorCell, QCell, ArrangementCell, LCell, PtCell As Microsoft.Office.Interop.Excel.Range
        Dim materialCell, S_MaterialCell, T_MaterialCell, T_CorrosionCell As Microsoft.Office.Interop.Excel.Range
        Dim S_NozzleThickInCell, S_NozzleThickOutCell, T_NozzleThickInCell, T_NozzleThickOutCell As Microsoft.Office.Interop.Excel.Range
        Dim S_NozzleDiamInCell, S_NozzleDiamOutCell, T_NozzleDiamInCell, T_NozzleDiamOutCell As Microsoft.Office.Interop.Excel.Range
        Dim S_WorkPressureCell, T_WorkPressureCell, T_WorkTempCell, ODsCell As Microsoft.Office.Interop.Excel.Range
        Dim S_DesignPressureCell, T_DesignPressureCell, T_DesignTempCell, HeatTransferAreaCell As Microsoft.Office.Interop.Excel.Range

        ' The cell map is fixed by the template layout. Shell-side values mostly sit in columns C
        ' and D and tube-side values in F and H. The variable names do not always match the value
        ' written into each cell later, so go by the source control when changing a cell.
        S_FluidNameCell = WSheet.Range("C9")
        T_FluidNameCell = WSheet.Range("F9")
        S_T1Cell = WSheet.Range("C15")
        S_T2Cell = WSheet.Range("D15")
        T_T1Cell = WSheet.Range("F15")
        T_T2Cell = WSheet.Range("H15")

        S_FlowRateCell = WSheet.Range("C11")
        T_FLowRateCell = WSheet.Range("F11")

        S_VolFlowCell = WSheet.Range("C12")
        T_VolflowCEll = WSheet.Range("F12")

        SVelocityCell = WSheet.Range("C13")
        TVEloctyCell = WSheet.Range("F13")

        SCpCell = WSheet.Range("C18")
        TCpCell = WSheet.Range("F18")

        SCondCell = WSheet.Range("C19")
        TCondCell = WSheet.Range("F19")

        SSpecEntCell = WSheet.Range("C20")
        TSpecEntCell = WSheet.Range("F20")

        SMolWtCell = WSheet.Range("C21")
        TMolWtCell = WSheet.Range("F21")

        SPressureCell = WSheet.Range("C23")
        TPressureCell = WSheet.Range("F23")

        TotalPressureDropCell = WSheet.Range("D23")
        FoulingFactorCell = WSheet.Range("H23")

        CalculateHotCell = WSheet.Range("C24")
        HeatTransCoeffCell = WSheet.Range("F24")

        QCell = WSheet.Range("C33")

        MaterialConstCell = WSheet.Range("C34")
        TrueLMTDCell = WSheet.Range("F34")

        UoCalcCell = WSheet.Range("D35")

        CleanUoCalcCell = WSheet.Range("H35")

        ShellpassCell = WSheet.Range("D36")

        TubePassCEll = WSheet.Range("D37")
        ShellODCell = WSheet.Range("H37")

        ShellIDCell = WSheet.Range("C46")
        TubeODCell = WSheet.Range("H46")

        TubeIDCell = WSheet.Range("C47")

        TubeNumberCell = WSheet.Range("C48")
        TubeOuterDiamCell = WSheet.Range("H48")
        BafflesCell = WSheet.Range("H49")

        BaffleSpacingCell = WSheet.Range("C50")
        ShelltypeCell = WSheet.Range("H50")

        BaffleCutCell = WSheet.Range("C51")
        TubeArrangementCell = WSheet.Range("H51")

        ShellThickCell = WSheet.Range("C52")
        TubeThickCell = WSheet.Range("C53")
        HeadThickCell = WSheet.Range("H52")

        HeatArea = WSheet.Range("H53")
        CommentCell = WSheet.Range("C54")

        materialCell = WSheet.Range("H54")
        ChannelThickCell = WSheet.Range("C55")
        RemarksCell = WSheet.Range("C61")

        S_MaterialCell = WSheet.Range("C30")
        T_MaterialCell = WSheet.Range("F30")

        PtCell = WSheet.Range("C31")
        T_CorrosionCell = WSheet.Range("F31")

        S_NozzleThickInCell = WSheet.Range("C59")
        S_NozzleThickOutCell = WSheet.Range("D59")
        T_NozzleThickInCell = WSheet.Range("F59")
        T_NozzleThickOutCell = WSheet.Range("H59")

        S_NozzleDiamInCell = WSheet.Range("C58")
        S_NozzleDiamOutCell = WSheet.Range("D58")
        T_NozzleDiamInCell = WSheet.Range("F58")
        T_NozzleDiamOutCell = WSheet.Range("H58")

        ArrangementCell = WSheet.Range("C29")
        S_WorkPressureCell = WSheet.Range("C27")
        T_WorkTempCell = WSheet.Range("F29")
        T_WorkPressureCell = WSheet.Range("F27")
        ODsCell = WSheet.Range("H47")
        S_DesignPressureCell = WSheet.Range("C26")
        LCell = WSheet.Range("C28")
        T_DesignPressureCell = WSheet.Range("F26")
        T_DesignTempCell = WSheet.Range("F28")

        ExchangerTypecell = WSheet.Range("G3")

        SDensityCeLL = WSheet.Range("C16")
        TDensityCell = WSheet.Range("F16")

        SVisCell = WSheet.Range("C17")
        TVisCell = WSheet.Range("F17")

        HeatTransferAreaCell = WSheet.Range("C49")

        ' The header fields are copied as raw text in both modes, so an empty textbox leaves its
        ' cell empty.
        ProjectNameCell.Value = NewProjectForm.ProjectNameTextbox.Text
        CompnayCell.Value = NewProjectForm.CompanyText.Text
        engineercell.Value = NewProjectForm.EngineerTextbox.Text
        netdaycell.Value = NewProjectForm.DateTextbox.Text
        DescriptionCell.Value = NewProjectForm.DescriptionTextbox.Text
        RevisionCell.Value = NewProjectForm.RevisionTextbox.Text
        ItemTagCell.Value = NewProjectForm.ItemTagTextbox.Text
        'design1
        If RatingMode = False Then
            ' Design mode: each value is the control's text, mostly followed by a space and the
            ' text of its unit label or combo.
            ExchangerTypecell.Value = Design1Steps.ExchangerTypeCombo.Text
            S_FluidNameCell.Value = Design1Steps.S_FluidNameText.Text
            T_FluidNameCell.Value = Design1Steps.T_FluidNameText.Text

            ' Both shell temperatures use the shell temperature unit combo, and both tube
            ' temperatures use the tube one.
            S_T1Cell.Value = Design1Steps.S_T1Text.Text & " " & Design1Steps.S_TempUnitCombo.Text

            S_T2Cell.Value = Design1Steps.S_T2Text.Text & " " & Design1Steps.S_TempUnitCombo.Text


            T_T1Cell.Value = Design1Steps.T_T1Text.Text & " " & Design1Steps.T_TempUnitCombo.Text


            T_T2Cell.Value = Design1Steps.T_T2Text.Text & " " & Design1Steps.T_TempUnitCombo.Text

            ' Mass units are copied as entered. Volumetric units are converted to a mass flow by
            ' multiplying by the density textbox, e.g. 10 m3/h with density 850 writes "8500
            ' kg/h". Any other unit text leaves the cell unchanged. If either text is not numeric,
            ' CDbl raises an error and the cell is left as it was.
            If Design1Steps.S_FlowRateUnitCombo.Text = "kg/h" Then
                S_FlowRateCell.Value = Design1Steps.S_FlowRateText.Text & " " & "kg/h"
            ElseIf Design1Steps.S_FlowRateUnitCombo.Text = "lb/h" Then
                S_FlowRateCell.Value = Design1Steps.S_FlowRateText.Text & " " & "lb/h"
            ElseIf Design1Steps.S_FlowRateUnitCombo.Text = "m3/h" Then
                S_FlowRateCell.Value = CDbl(Design1Steps.S_FlowRateText.Text) * CDbl(Design1Steps.S_DensityText.Text) & " " & "kg/h"
            ElseIf Design1Steps.S_FlowRateUnitCombo.Text = "ft3/h" Then
                S_FlowRateCell.Value = CDbl(Design1Steps.S_FlowRateText.Text) * CDbl(Design1Steps.S_DensityText.Text) & " " & "lb/h"
            End If

            If Design1Steps.T_FlowRateUnitCombo.Text = "kg/h" Then
                T_FLowRateCell.Value = Design1Steps.T_FlowRateText.Text & " " & "kg/h"
            ElseIf Design1Steps.T_FlowRateUnitCombo.Text = "lb/h" Then
                T_FLowRateCell.Value = Design1Steps.T_FlowRateText.Text & " " & "lb/h"
            ElseIf Design1Steps.T_FlowRateUnitCombo.Text = "m3/h" Then
                T_FLowRateCell.Value = CDbl(Design1Steps.T_FlowRateText.Text) * CDbl(Design1Steps.T_DensityText.Text) & " " & "kg/h"
            ElseIf Design1Steps.T_FlowRateUnitCombo.Text = "ft3/h" Then
                T_FLowRateCell.Value = CDbl(Design1Steps.T_FlowRateText.Text) * CDbl(Design1Steps.T_DensityText.Text) & " " & "lb/h"
            End If

            ' Velocities and volumetric flows come from result labels, so they reflect whatever
            ' the design form last calculated.
            S_VolFlowCell.Value = Design1Steps.S_SideVolFlowLabel.Text & " " & Design1Steps.S_SideVolFlowUnitLabel.Text

            T_VolflowCEll.Value = Design1Steps.TubeSideVolFlowLabel.Text & " " & Design1Steps.TubeSideVolFlowUnitLabel.Text
            SVelocityCell.Value = Design1Steps.S_SideVelocityLabel.Text & " " & Design1Steps.S_SideVelocityUnitLabel.Text
            TVEloctyCell.Value = Design1Steps.TubeSideVelocityLabel.Text & " " & Design1Steps.TubeSideVelocityUnitLabel.Text

            SDensityCeLL.Value = Design1Steps.S_DensityText.Text & " " & Design1Steps.S_DensityUnitLabel.Text

            TDensityCell.Value = Design1Steps.T_DensityText.Text & " " & Design1Steps.T_DensityUnitLabel.Text
            SVisCell.Value = Design1Steps.S_ViscText.Text & " " & Design1Steps.S_ViscUnitLabel.Text

            TVisCell.Value = Design1Steps.T_ViscText.Text & " " & Design1Steps.T_ViscUnitLabel.Text
            SCpCell.Value = Design1Steps.S_CpText.Text & " " & Design1Steps.S_CpUnitLabel.Text

            TCpCell.Value = Design1Steps.T_CpText.Text & " " & Design1Steps.T_CpUnitLabel.Text


            SCondCell.Value = Design1Steps.S_KText.Text & " " & Design1Steps.S_KUnitLabel.Text

            TCondCell.Value = Design1Steps.T_KText.Text & " " & Design1Steps.T_KUnitLabel.Text

            SSpecEntCell.Value = Design1Steps.S_HText.Text & " " & Design1Steps.SpcEnthUnitLabel.Text

            TSpecEntCell.Value = Design1Steps.T_HText.Text & " " & Design1Steps.T_SpecEnthaUnitLabel.Text

            ' Molecular weights are read from the export form in both modes and have no unit
            ' appended.
            SMolWtCell.Value = exportdatasheet.S_MolWtTextBox.Text

            TMolWtCell.Value = exportdatasheet.T_MolWtTextBox.Text


            SPressureCell.Value = Design1Steps.S_PMaxText.Text & " " & Design1Steps.S_PressureUnitCombo.Text

            TPressureCell.Value = Design1Steps.T_PMaxText.Text & " " & Design1Steps.T_PressureUnitCombo.Text

            ' D23 and H23 take the shell-side and tube-side total pressure drop results, while C24
            ' and F24 below take the two fouling factors.
            TotalPressureDropCell.Value = Design1Steps.S_TotalPressureDropLabel.Text & " " & Design1Steps.S_TotalPressureDropLabelUnitLabel.Text
            FoulingFactorCell.Value = Design1Steps.T_TotalPRessureDropLabel.Text & " " & Design1Steps.T_TotalPRessureDropUnitLabel.Text

            CalculateHotCell.Value = Design1Steps.S_FoulingText.Text & " " & Design1Steps.S_FoulingFacUnitLabel.Text

            HeatTransCoeffCell.Value = Design1Steps.T_FoulingText.Text & " " & Design1Steps.T_FoulingFactorUnitLabel.Text

            S_DesignPressureCell.Value = Design1Steps.S_DesignPressureLabel.Text & " " & Design1Steps.S_DesignPressureUnitLabel.Text
            T_DesignPressureCell.Value = Design1Steps.T_DesignPressureLabel.Text & " " & Design1Steps.T_DesignPressureUnitLabel.Text

            S_WorkPressureCell.Value = Design1Steps.S_WorkingPressureTextbox.Text & " " & Design1Steps.S_WorkingPressureUnitLabel.Text
            T_WorkPressureCell.Value = Design1Steps.T_WorkingPressureTextbox.Text & " " & Design1Steps.T_WorkingPressureUnitLabel.Text

            LCell.Value = Design1Steps.S_DesignTempLabel.Text & " " & Design1Steps.S_DesignTempUnitLabel.Text
            T_DesignTempCell.Value = Design1Steps.T_DesignTempLabel.Text & " " & Design1Steps.T_DesignTempUnitLabel.Text

            ArrangementCell.Value = Design1Steps.S_WorkingTemperatureTextbox.Text & " " & Design1Steps.S_WorkingTemperatureUnitLabel.Text
            T_WorkTempCell.Value = Design1Steps.T_WorkingTempTextbox.Text & " " & Design1Steps.T_WorkingTempUnitLabel.Text

            S_MaterialCell.Value = Design1Steps.S_MaterialConstructionCombo.Text
            T_MaterialCell.Value = Design1Steps.MaterialConstructionTextbox.Text

            PtCell.Value = Design1Steps.S_CorrosionAllowanceTextbox.Text & " " & Design1Steps.S_CorrosionAllowanceUnitLabel.Text
            T_CorrosionCell.Value = Design1Steps.T_CorrosionAllowanceTextbox.Text & " " & Design1Steps.T_CorrosionAllowanceUnitLabel.Text

            S_NozzleThickInCell.Value = Design1Steps.S_NozzleThicknessLabel.Text & " " & Design1Steps.S_NozzleThicknessUnitLabel.Text

            S_NozzleThickOutCell.Value = Design1Steps.S_NozThicknessOutletLabel.Text & " " & Design1Steps.S_NozThikcknessOutletUnit.Text

            T_NozzleThickInCell.Value = Design1Steps.T_NozzleThicknessLabel.Text & " " & Design1Steps.T_NozzleThicknessUnitLabel.Text

            T_NozzleThickOutCell.Value = Design1Steps.T_NozThikcknessOutlet.Text & " " & Design1Steps.T_NozThikcknessOutletUnit.Text

            S_NozzleDiamInCell.Value = Design1Steps.S_NozzleDiamINTextbox.Text & " " & Design1Steps.S_NozzleDiamUnitLabel.Text

            S_NozzleDiamOutCell.Value = Design1Steps.S_NozzleDiamOUTTextbox.Text & " " & Design1Steps.S_NozzleDiamUnitLabel.Text

            T_NozzleDiamInCell.Value = Design1Steps.T_NozzleDiamINTextbox.Text & " " & Design1Steps.T_NozzleDiamUnitLabel.Text

            T_NozzleDiamOutCell.Value = Design1Steps.T_NozzleDiamOUTTextbox.Text & " " & Design1Steps.T_NozzleDiamUnitLabel.Text


            ' When the amended duty checkbox is ticked, C33 shows the amended duty and D36 shows
            ' the amendment percentage with a "%" sign. Otherwise, C33 shows the base duty and D36
            ' shows "None".
            If Design1Steps.AmendQCheck.Checked = True Then

                QCell.Value = Design1Steps.QAmendedLabel.Text & " " & Design1Steps.QAmendedUnitLabel.Text
                ShellpassCell.Value = Design1Steps.AmendQText.Text & "%"
            Else
                QCell.Value = Design1Steps.QLabel.Text & " " & Design1Steps.QUnitLabel.Text
                ShellpassCell.Value = "None"

            End If
            ' From here on, C34, F34, D35, H35, D37 and H37 receive the shell and tube
            ' coefficients, the LMTD, the true temperature difference and the two overall
            ' coefficients. D37 uses the clean coefficient's unit label.
            MaterialConstCell.Value = Design1Steps.S_CalculateHoLabel.Text & " " & Design1Steps.S_CalculateHoUnitLabel.Text

            TrueLMTDCell.Value = Design1Steps.HeatTransferCoeff_hi_Label.Text & " " & Design1Steps.HeatTransferCoeff_hi_UnitLabel.Text

            UoCalcCell.Value = Design1Steps.LMTDLabel.Text & " " & Design1Steps.LMTUntiLabel.Text

            CleanUoCalcCell.Value = Design1Steps.TrueTempDifferenceLabel.Text & " " & Design1Steps.TrueTempDifferenceUnitLabel.Text

            TubePassCEll.Value = Design1Steps.UoCalcLabel.Text & " " & Design1Steps.CleanUoCalcUnitLabel.Text

            ShellODCell.Value = Design1Steps.CleanUoCalcLabel.Text & " " & Design1Steps.CleanUoCalcUnitLabel.Text
            ShellIDCell.Value = Design1Steps.ShellPassesText.Text

            TubeODCell.Value = Design1Steps.TubePassesText.Text

            TubeIDCell.Value = Design1Steps.DsText.Text & " " & Design1Steps.DsUnitLabel.Text

            ' A zero value in the ODs label is shown as "NA" instead of "0" followed by a unit.
            ' The comparison is on the exact text "0", so "0.0" would still be written with its
            ' unit.
            If Design1Steps.ODsLabel.Text = "0" Then
                ODsCell.Value = "NA"
            Else

                ODsCell.Value = Design1Steps.ODsLabel.Text & " " & Design1Steps.ODsUnitLabel.Text
            End If

            TubeNumberCell.Value = Design1Steps.IDText.Text & " " & Design1Steps.IDUnitLabel.Text

            TubeOuterDiamCell.Value = Design1Steps.ODText.Text & " " & Design1Steps.ODUnitLabel.Text
            ' The tube count comes from the user-entered textbox when the adjust checkbox is
            ' ticked, and from the calculated label otherwise.
            If Design1Steps.AdjustNumberofTubeCheckbox.Checked = True Then
                BafflesCell.Value = Design1Steps.NumberofTubesTextbox.Text
            Else
                BafflesCell.Value = Design1Steps.NumberofTubesLabel.Text
            End If

            ' The unit here comes from the shared units module, not from a label on the form.
            BaffleSpacingCell.Value = Design1Steps.DbCalcLabel.Text & " " & units.OutsideDiameterunit

            ShelltypeCell.Value = Design1Steps.LText.Text & " " & Design1Steps.LUnitLabel.Text

            BaffleCutCell.Value = Design1Steps.PtText.Text & " " & Design1Steps.PtUnitLabel.Text

            TubeArrangementCell.Value = Design1Steps.TubeArrangementCombo.Text

            ShellThickCell.Value = Design1Steps.NumberofBafflesLabel.Text

            ' As with the tube count, a user-entered baffle spacing replaces the calculated one
            ' when its checkbox is ticked; the unit is always units.BaffleSpacingUnit.
            TubeThickCell.Value = If(Design1Steps.ChecktoChangeCheckbox.Checked, Design1Steps.BaffleSpacingTextbox.Text, Design1Steps.CalcBaffleSpacingLabel.Text) & " " & units.BaffleSpacingUnit
            HeadThickCell.Value = Design1Steps.TypeCombobox.Text

            HeatArea.Value = Design1Steps.BaffleCutaCombobox.Text

            CommentCell.Value = Design1Steps.S_HeadThicknessLabel.Text & " " & Design1Steps.S_HeadThicknessUnitLabel.Text

            materialCell.Value = Design1Steps.T_SheetThicknessLabel.Text & " " & Design1Steps.T_SheetThicknessUnitLabel.Text

            ChannelThickCell.Value = Design1Steps.T_ChannelThicknessLabel.Text & " " & Design1Steps.T_ChannelThicknessUnitLabel.Text

            HeatTransferAreaCell.Value = Design1Steps.HeatTransferAreaLabel.Text & " " & Design1Steps.HeatTransferAreaUnitLabel.Text

            ' The free-text remarks from the export form go to C61 in both modes.
            RemarksCell.Value = exportdatasheet.commentstxt.Text
        End If


        ' Rating mode fills the same cells from the rating form. Cells that the rating form has no
        ' value for get "NA", so none of them is left unwritten in this mode.
        If RatingMode = True Then
            ExchangerTypecell.Value = rate.ExchangerTypeCombobox.Text

            ' The radio button decides which fluid goes into the shell columns (C/D) and which
            ' into the tube columns (F/H). If neither radio button is checked, the fluid-specific
            ' cells keep the template contents.
            If rate.HShellSideRadiobutton.Checked = True Then
                S_FluidNameCell.Value = rate.HotFluidNameTextbox.Text
                T_FluidNameCell.Value = rate.ColdNameTextbox.Text

                ' Both inlet temperatures are followed by the same temperature unit combo, while
                ' the outlet temperatures use their own unit labels.
                S_T1Cell.Value = rate.T1_hot.Text & " " & rate.CTemp_unit_shell.Text

                S_T2Cell.Value = rate.HotOutsideOutletTempLabel.Text & " " & rate.HotOutsideOutletTempUnitLabel.Text


                T_T1Cell.Value = rate.T1_cold.Text & " " & rate.CTemp_unit_shell.Text


                T_T2Cell.Value = rate.ColdsideOutletTemLabel.Text & " " & rate.ColdsideOutletTemUnitLabel.Text


                S_FlowRateCell.Value = rate.flow_hot.Text & " " & rate.Hflow_unit_shell.Text

                T_FLowRateCell.Value = rate.flow_cold.Text & " " & rate.Cflow_unit_shell.Text

                SDensityCeLL.Value = rate.HDensityTextbox.Text & " " & rate.HDensityUnitLabel.Text


                TDensityCell.Value = rate.CDensityTextbox.Text & " " & rate.CDensityUnitLabel.Text


                SVisCell.Value = rate.HViscocityTextbox.Text & " " & rate.HViscocityUnitLabel.Text


                TVisCell.Value = rate.CViscocityTextbox.Text & " " & rate.CViscocityUnitLabel.Text


                SCpCell.Value = rate.HSpecifHCapacityTextbox.Text & " " & rate.HSpecifHCapacityUnitLabel.Text


                TCpCell.Value = rate.CSpecifHCapacityTextbox.Text & " " & rate.CSpecifHCapacityUnitLabel.Text


                SCondCell.Value = rate.HThermalConductivityTextbox.Text & " " & rate.HThermalConductivityUnitLabel.Text


                TCondCell.Value = rate.CThermalConductivityTextbox.Text & " " & rate.CThermalConductivityUnitLabel.Text

                SPressureCell.Value = rate.HMaxPD.Text & " " & rate.HMaxPressureDropLabel.Text
                TPressureCell.Value = rate.CMaxPD.Text & " " & rate.CMaxPressureDropLabel.Text
                CalculateHotCell.Value = rate.HFoulingFactorTextbox.Text & " " & rate.HFoulingFactorUnitLabel.Text
                HeatTransCoeffCell.Value = rate.CFoulingFactorTextbox.Text & " " & rate.CFoulingFactorUnitLabel.Text

            ElseIf rate.HTubesideRadiobutton.Checked = True Then
                ' Tube-side hot fluid: the same source controls as above are written with shell
                ' and tube cells swapped.
                S_FluidNameCell.Value = rate.ColdNameTextbox.Text
                T_FluidNameCell.Value = rate.HotFluidNameTextbox.Text

                T_T1Cell.Value = rate.T1_hot.Text & " " & rate.CTemp_unit_shell.Text

                T_T2Cell.Value = rate.HotOutsideOutletTempLabel.Text & " " & rate.HotOutsideOutletTempUnitLabel.Text

                S_T1Cell.Value = rate.T1_cold.Text & " " & rate.CTemp_unit_shell.Text

                S_T2Cell.Value = rate.ColdsideOutletTemLabel.Text & " " & rate.ColdsideOutletTemUnitLabel.Text


                T_FLowRateCell.Value = rate.flow_hot.Text & " " & rate.Hflow_unit_shell.Text

                S_FlowRateCell.Value = rate.flow_cold.Text & " " & rate.Cflow_unit_shell.Text

                TDensityCell.Value = rate.HDensityTextbox.Text & " " & rate.HDensityUnitLabel.Text


                SDensityCeLL.Value = rate.CDensityTextbox.Text & " " & rate.CDensityUnitLabel.Text


                TVisCell.Value = rate.HViscocityTextbox.Text & " " & rate.HViscocityUnitLabel.Text


                SVisCell.Value = rate.CViscocityTextbox.Text & " " & rate.CViscocityUnitLabel.Text


                TCpCell.Value = rate.HSpecifHCapacityTextbox.Text & " " & rate.HSpecifHCapacityUnitLabel.Text


                SCpCell.Value = rate.CSpecifHCapacityTextbox.Text & " " & rate.CSpecifHCapacityUnitLabel.Text


                TCondCell.Value = rate.HThermalConductivityTextbox.Text & " " & rate.HThermalConductivityUnitLabel.Text


                SCondCell.Value = rate.CThermalConductivityTextbox.Text & " " & rate.CThermalConductivityUnitLabel.Text

                TPressureCell.Value = rate.HMaxPD.Text & " " & rate.HMaxPressureDropLabel.Text
                SPressureCell.Value = rate.CMaxPD.Text & " " & rate.CMaxPressureDropLabel.Text
                HeatTransCoeffCell.Value = rate.HFoulingFactorTextbox.Text & " " & rate.HFoulingFactorUnitLabel.Text
                CalculateHotCell.Value = rate.CFoulingFactorTextbox.Text & " " & rate.CFoulingFactorUnitLabel.Text

            End If
            ' Velocities are written after the branch because they already refer to shell and tube
            ' side, not to the hot and cold fluids.
            SVelocityCell.Value = rate.S_VelocityLabel.Text & " " & rate.S_VelocityUnitLabel.Text

            TVEloctyCell.Value = rate.T_VelocityLabel.Text & " " & rate.T_VelocityUnitLabel.Text

            ' The rating form has no specific enthalpy, so both cells get "NA".
            SSpecEntCell.Value = "NA"
            TSpecEntCell.Value = "NA"

            SMolWtCell.Value = exportdatasheet.S_MolWtTextBox.Text

            TMolWtCell.Value = exportdatasheet.T_MolWtTextBox.Text


            ' Pressure drops, duty, coefficients, area and volumetric flows in rating mode take
            ' their unit text from the units module.
            TotalPressureDropCell.Value = rate.S_PressureDropLabel.Text & " " & units.PressureUnit1
            FoulingFactorCell.Value = rate.T_PressureDropLabel.Text & " " & units.PressureUnit1

            QCell.Value = rate.R_DutyLabel.Text & " " & units.DutyUnit
            ShellpassCell.Value = "NA"

            MaterialConstCell.Value = rate.S_CalculateHoLabel.Text & " " & units.HeatTransferCoefficientUnit

            TrueLMTDCell.Value = rate.HeatTransferCoeff_hi_Label.Text & " " & units.HeatTransferCoefficientUnit

            ' D35 and H35 both receive the same LMTD value in rating mode.
            UoCalcCell.Value = rate.LMTDLabel.Text & " " & rate.LMTDUnitLabel.Text

            CleanUoCalcCell.Value = rate.LMTDLabel.Text & " " & rate.LMTDUnitLabel.Text

            TubePassCEll.Value = rate.R_OverallHTCDEsignLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit

            ShellODCell.Value = rate.R_OverallHTCDCleanLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit
            ' Shell and tube pass counts are copied without units.
            ShellIDCell.Value = rate.NumberofShellPassesTextbox.Text

            TubeODCell.Value = rate.NumberofTubePassesTextbox.Text


            TubeIDCell.Value = rate.S_DSTextbox.Text & " " & rate.S_DsUnitLabel.Text

            ODsCell.Value = "NA"

            TubeNumberCell.Value = rate.T_DITextbox.Text & " " & rate.T_DIUnitLabel.Text


            TubeOuterDiamCell.Value = rate.T_ODTextbox.Text & " " & rate.T_ODUnitLabel.Text


            BafflesCell.Value = rate.T_NoofTubesTextbox.Text

            BaffleSpacingCell.Value = "NA"

            ShelltypeCell.Value = rate.T_LTextbox.Text & " " & rate.T_LUnitLabel.Text


            BaffleCutCell.Value = rate.T_PtTextbox.Text & " " & rate.T_PtUnitLabel.Text

            TubeArrangementCell.Value = rate.T_TubeArrangementTextbox.Text

            ShellThickCell.Value = rate.NumberofBafflesTextbox.Text


            TubeThickCell.Value = rate.BaffleSpacingTextbox.Text & " " & rate.BaffleSpacingUnitLabel.Text

            HeadThickCell.Value = "NA"

            HeatArea.Value = rate.BaffleCutTextbox.Text & "%"

            ' Both material cells take the tube material textbox.
            S_MaterialCell.Value = rate.TubeMaterialTextbox.Text


            T_MaterialCell.Value = rate.TubeMaterialTextbox.Text


            ArrangementCell.Value = "NA"

            S_WorkPressureCell.Value = "NA"

            T_WorkTempCell.Value = "NA"

            T_WorkPressureCell.Value = "NA"


            HeatTransferAreaCell.Value = rate.R_HTALabel.Text & " " & units.AreaUnit

            S_DesignPressureCell.Value = "NA"

            LCell.Value = "NA"

            T_DesignPressureCell.Value = "NA"

            T_DesignTempCell.Value = "NA"

            RemarksCell.Value = exportdatasheet.commentstxt.Text

            ' Volumetric flows are written last in rating mode. They use the same
            ' units.VolumetricFlowUnit for both sides.
            S_VolFlowCell.Value = rate.S_VolumetricFlowLabel.Text & " " & units.VolumetricFlowUnit

            T_VolflowCEll.Value = rate.T_VolumetricFlowLabel.Text & " " & units.VolumetricFlowUnit


            PtCell.Value = "NA"

            T_CorrosionCell.Value = "NA"

            S_NozzleThickInCell.Value = "NA"

            S_NozzleThickOutCell.Value = "NA"

            T_NozzleThickInCell.Value = "NA"

            T_NozzleThickOutCell.Value = "NA"

            S_NozzleDiamInCell.Value = "NA"

            S_NozzleDiamOutCell.Value = "NA"

            T_NozzleDiamInCell.Value = "NA"

            T_NozzleDiamOutCell.Value = "NA"

            CommentCell.Value = "NA"

            materialCell.Value = "NA"

            ChannelThickCell.Value = "NA"


        End If

        ' Excel is made visible so the user can review and save the filled template themselves.
        ExcelApp1.Visible = True
        ExcelApp1 = Nothing
        WSheet = Nothing
        WBook = Nothing
        ExcelApp1.Quit()

    End Function
    ''' <summary>
    ''' Returns True while the program is within NumDays of its first recorded run and the clock has
    ''' not gone back before the last recorded run. Both dates are stored encoded with Enc in the
    ''' registry section "Param", under the running executable's full path. On a False result, the
    ''' dmo form is shown.
    ''' </summary>
    Public Function dDateGood(ByVal NumDays As Integer) As Boolean
        On Error Resume Next
        Dim CurrentDate As Date
        Dim LastDate As Date
        Dim Firstdate As Date
        CurrentDate = Date.Now
        Dim encryptedCurr As String = ""
        ' "1/1/2000" is only the default that GetSetting returns when a key is absent, and the
        ' code uses it to detect a first run.
        Dim EncLastRunDate As String = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", "1/1/2000")
        Dim llRegDate As String = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", "1/1/2000")
        ' The result starts as False, so any path that leaves it unset, including a skipped
        ' failing statement, returns False.
        dDateGood = False
        encryptedCurr = Enc(CurrentDate)
        ' First run: the encoded current date is stored as both the last-run value (LRD) and the
        ' first-run value (FRD).
        If EncLastRunDate = "1/1/2000" Then
            SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", encryptedCurr)
            SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", encryptedCurr)

        End If

        ' The settings are re-read so that a value just written on a first run is used for the
        ' checks below.
        EncLastRunDate = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", "1/1/2000")
        llRegDate = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", "1/1/2000")
        ' If Dec raises an error, the assignment is skipped and the variable keeps the Date
        ' default. For FirstDate, that is far enough in the past that the period check below
        ' fails.
        LastDate = Dec(EncLastRunDate)
        Firstdate = Dec(llRegDate)
        ' A first-run date later than the current time returns False.
        If Firstdate > CurrentDate Then
            dDateGood = False

        ElseIf DateTime.Now > DateAdd(DateInterval.Day, NumDays, Firstdate) Then
            ' Returns False once the current time passes FirstDate plus NumDays. For example, with
            ' NumDays 30, a first run on the 1st is rejected from just after the same time on the
            ' 31st.
            dDateGood = False
        Else
            ' A current date later than the last run moves the stored LRD forward, so each
            ' successful run raises the value that later runs are compared against.
            If CurrentDate > LastDate Then
                SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", encryptedCurr)
                dDateGood = True
            ElseIf CurrentDate = LastDate Then
                dDateGood = True
            Else
                ' A current date earlier than the stored last run returns False even when still
                ' within the NumDays period.
                dDateGood = False
            End If
        End If

        ' On failure, the dmo form is brought to the front and its SerialTextBox receives the
        ' stored encoded last-run string, exactly as read from the registry.
        If dDateGood = False Then
            dmo.Visible = True
            dmo.BringToFront()
            dmo.SerialTextBox.Text = EncLastRunDate
        End If
    End Function
End Module
