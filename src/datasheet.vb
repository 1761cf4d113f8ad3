Module datasheet

#Region "Datasheet Subroutines"

    ''' <summary>
    ''' Fills the embedded datasheet report from the design or rating inputs and results, with
    ''' RatingMode choosing the source. Each value is sent as text with its unit already appended.
    ''' No value is assigned to the function, so callers get Nothing.
    ''' </summary>
    Public Function NewEngineeringDatasheet()
        ' With On Error Resume Next, any statement that throws is skipped and the next one runs. A
        ' non-numeric flow or density entry, or a parameter name the report does not define, drops
        ' only that one value and does not stop the datasheet.
        On Error Resume Next

        ' Local mode renders the report inside the application from the embedded definition, with
        ' no report server involved.
        datasheet1.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ' The resource name is the root namespace plus the .rdlc file name, and renaming either
        ' stops the report from loading. Every name given to a ReportParameter below must match a
        ' parameter in that report exactly, spelling included.
        datasheet1.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxdaVo.Report1.rdlc"
        datasheet1.ReportViewer1.Show()

        datasheet1.ReportViewer1.RefreshReport()

        'Report Header Variables
        Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("mycompany", NewProjectForm.CompanyText.Text) 'Company
        ' Header fields come from the project form and are the same in design and rating mode.
        Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("myproject", NewProjectForm.ProjectNameTextbox.Text) 'Project Name
        Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("mydescription", NewProjectForm.DescriptionTextbox.Text) 'Description
        Dim p4 As Microsoft.Reporting.WinForms.ReportParameter 'Type of Exchanger (Recovery vs Evaporative etc)
        Dim p5 As New Microsoft.Reporting.WinForms.ReportParameter("myengineer", NewProjectForm.EngineerTextbox.Text) 'Engineer
        Dim p6 As New Microsoft.Reporting.WinForms.ReportParameter("myitemtag", NewProjectForm.ItemTagTextbox.Text) 'Item Tag
        Dim p7 As New Microsoft.Reporting.WinForms.ReportParameter("myrevision", NewProjectForm.RevisionTextbox.Text) 'Revision
        Dim p8 As New Microsoft.Reporting.WinForms.ReportParameter("mydate", NewProjectForm.DateTextbox.Text) 'Date
        ' The page text is fixed, and nothing here counts pages.
        Dim p9 As New Microsoft.Reporting.WinForms.ReportParameter("mypage", "1 OF 4") 'Page number
        ' The exchanger type comes from whichever form RatingMode selects. Every later value does
        ' the same, except the header fields and the comments.
        If RatingMode = False Then
            p4 = New Microsoft.Reporting.WinForms.ReportParameter("myexchanger", Design1Steps.ExchangerTypeCombo.Text) 'Exhcanger Type
        Else
            p4 = New Microsoft.Reporting.WinForms.ReportParameter("myexchanger", rate.ExchangerTypeCombobox.Text) 'Exchanger Type
        End If

        'Operational Data
        Dim p10 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Fluid Name
        Dim p11 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Fluid Name
        Dim p12 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Mass Flow Per Shell
        Dim p13 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Mass Flow per Shell
        Dim p14 As Microsoft.Reporting.WinForms.ReportParameter 'Shell side Volumetric Flow
        Dim p15 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Volumetric Flow
        Dim p16 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Velocity
        Dim p17 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Velocity
        Dim p18 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Temperature In
        Dim p19 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Temperature Out
        Dim p20 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Temperature In
        Dim p21 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Temperature Out
        Dim p22 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Density
        Dim p23 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Density
        Dim p24 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Viscocity
        Dim p25 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Viscocity
        Dim p26 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Specific Heat Capacity
        Dim p27 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Specific Heat Capacity
        Dim p28 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Thermal Conductivity
        Dim p29 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Thermal Conductivity
        Dim p30 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Latent Heat
        Dim p31 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Latent Heat
        Dim p32 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Molecular Weight
        Dim p33 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Molecular Weight

        'Design Data
        Dim p34 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Maximum Allowable Pressure Drop
        Dim p35 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Maximum Allowable Pressure Drop
        Dim p36 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Calculated Pressure Drop
        Dim p37 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Calculated Pressure Drop
        Dim p38 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Fouling Factor
        Dim p39 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Fouling Factor
        Dim p40 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Design Pressure
        Dim p41 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Design Pressure
        Dim p42 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Working Pressure
        Dim p43 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Working Pressure
        Dim p44 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Design Temperature
        Dim p45 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Design Temperature
        Dim p46 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Working Temperature
        Dim p47 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Working Temperature
        Dim p48 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Material of Construction
        Dim p49 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Material of Construction
        Dim p50 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Corrosion Allowance
        Dim p51 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Corrosion Allowance
        Dim p52 As Microsoft.Reporting.WinForms.ReportParameter 'Duty
        Dim p53 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Side Heat Transfer Coefficient
        Dim p54 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Side Heat Transfer Coefficient
        Dim p55 As Microsoft.Reporting.WinForms.ReportParameter 'LMTD Uncorrected
        Dim p56 As Microsoft.Reporting.WinForms.ReportParameter 'LMTD Corrected
        Dim p57 As Microsoft.Reporting.WinForms.ReportParameter 'Design U
        Dim p58 As Microsoft.Reporting.WinForms.ReportParameter 'Clean U
        Dim p59 As Microsoft.Reporting.WinForms.ReportParameter 'Number of Shell Passes
        Dim p60 As Microsoft.Reporting.WinForms.ReportParameter 'Number of Tube Passes
        Dim p61 As Microsoft.Reporting.WinForms.ReportParameter 'Shell ID
        Dim p62 As Microsoft.Reporting.WinForms.ReportParameter 'Shell OD
        Dim p63 As Microsoft.Reporting.WinForms.ReportParameter 'Tube ID
        Dim p64 As Microsoft.Reporting.WinForms.ReportParameter 'Tube OD
        Dim p65 As Microsoft.Reporting.WinForms.ReportParameter 'Number of Tubes
        Dim p66 As Microsoft.Reporting.WinForms.ReportParameter 'Bundle diameter
        Dim p67 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Length
        Dim p68 As Microsoft.Reporting.WinForms.ReportParameter 'Pitch
        Dim p69 As Microsoft.Reporting.WinForms.ReportParameter 'Layout
        Dim p70 As Microsoft.Reporting.WinForms.ReportParameter 'Number of baffles
        Dim p71 As Microsoft.Reporting.WinForms.ReportParameter 'Baffle spacing
        Dim p72 As Microsoft.Reporting.WinForms.ReportParameter 'Baffle type
        Dim p73 As Microsoft.Reporting.WinForms.ReportParameter 'Baffle Cut
        Dim p74 As Microsoft.Reporting.WinForms.ReportParameter 'Shell head thickness
        Dim p75 As Microsoft.Reporting.WinForms.ReportParameter 'Tube sheet thickness
        Dim p76 As Microsoft.Reporting.WinForms.ReportParameter 'Channel head thickness
        Dim p77 As Microsoft.Reporting.WinForms.ReportParameter 'Area
        Dim p78 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Nozzle Thickness In
        Dim p79 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Nozzle Thickness Out
        Dim p80 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Nozzle Thickness In
        Dim p81 As Microsoft.Reporting.WinForms.ReportParameter 'Tube nozzle thickness Out
        Dim p82 As Microsoft.Reporting.WinForms.ReportParameter 'Shell Nozzle In
        Dim p83 As Microsoft.Reporting.WinForms.ReportParameter 'Shell nozzle out
        Dim p84 As Microsoft.Reporting.WinForms.ReportParameter 'Tube nozzle In
        Dim p85 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Nozzle Out
        Dim p86 As Microsoft.Reporting.WinForms.ReportParameter 'Comments
        Dim p87 As Microsoft.Reporting.WinForms.ReportParameter 'Overdesign
        Dim p88 As Microsoft.Reporting.WinForms.ReportParameter 'Tube Clearance



        If RatingMode = False Then

            p10 = New Microsoft.Reporting.WinForms.ReportParameter("sfluidname", Design1Steps.S_FluidNameText.Text) 'Shell Side Fluid Name
            p11 = New Microsoft.Reporting.WinForms.ReportParameter("tfluidname", Design1Steps.T_FluidNameText.Text) 'Tube side Name

            ' Only these four unit texts are handled. A kg/h or lb/h flow is printed as entered.
            ' For any other unit text p12 is never assigned, and its SetParameters call further
            ' down fails and is passed over.
            If Design1Steps.S_FlowRateUnitCombo.Text = "kg/h" Then
                p12 = New Microsoft.Reporting.WinForms.ReportParameter("smassflow", Design1Steps.S_FlowRateText.Text & " " & "kg/h") 'Shell Mass Flow
            ElseIf Design1Steps.S_FlowRateUnitCombo.Text = "lb/h" Then
                p12 = New Microsoft.Reporting.WinForms.ReportParameter("smassflow", Design1Steps.S_FlowRateText.Text & " " & "lb/h") 'Shell Mass Flow
            ElseIf Design1Steps.S_FlowRateUnitCombo.Text = "m3/h" Then
                ' A volumetric flow becomes a mass flow by multiplying it by density. The result
                ' is labelled kg/h, so the density text is read as kg/m3. Example: 2.5 m3/h times
                ' 998 gives 2495 kg/h. Both Text values are converted to numbers at run time, so
                ' they must parse as numbers in the current culture. If either is empty or not a
                ' number, this line throws and p12 stays unassigned.
                p12 = New Microsoft.Reporting.WinForms.ReportParameter("smassflow", Design1Steps.S_FlowRateText.Text * Design1Steps.S_DensityText.Text & " " & "kg/h") 'Shell Mass Flow
            ElseIf Design1Steps.S_FlowRateUnitCombo.Text = "ft3/h" Then
                ' This is the same conversion in imperial units: ft3/h times lb/ft3 gives lb/h.
                ' Example: 100 ft3/h times 62.4 gives 6240 lb/h.
                p12 = New Microsoft.Reporting.WinForms.ReportParameter("smassflow", Design1Steps.S_FlowRateText.Text * Design1Steps.S_DensityText.Text & " " & "lb/h") 'Shell Mass Flow
            End If

            ' This mirrors the shell-side block, with the tube density box supplying the density
            ' for the volumetric units. An unmatched unit leaves p13 unassigned.
            If Design1Steps.T_FlowRateUnitCombo.Text = "kg/h" Then
                p13 = New Microsoft.Reporting.WinForms.ReportParameter("tmassflow", Design1Steps.T_FlowRateText.Text & " " & "kg/h") 'Tube Mass Flow
            ElseIf Design1Steps.T_FlowRateUnitCombo.Text = "lb/h" Then
                p13 = New Microsoft.Reporting.WinForms.ReportParameter("tmassflow", Design1Steps.T_FlowRateText.Text & " " & "lb/h") 'Tube Mass Flow
            ElseIf Design1Steps.T_FlowRateUnitCombo.Text = "m3/h" Then
                p13 = New Microsoft.Reporting.WinForms.ReportParameter("tmassflow", Design1Steps.T_FlowRateText.Text * Design1Steps.T_DensityText.Text & " " & "kg/h") 'Tube Mass Flow
            ElseIf Design1Steps.T_FlowRateUnitCombo.Text = "ft3/h" Then
                p13 = New Microsoft.Reporting.WinForms.ReportParameter("tmassflow", Design1Steps.T_FlowRateText.Text * Design1Steps.T_DensityText.Text & " " & "lb/h") 'Tube Mass Flow
            End If


            ' From here on the design values are the text of result and unit labels. The datasheet
            ' therefore shows them exactly as they were last formatted on the form, and nothing is
            ' recalculated here.
            p14 = New Microsoft.Reporting.WinForms.ReportParameter("svolflow", Design1Steps.S_SideVolFlowLabel.Text & " " & Design1Steps.S_SideVolFlowUnitLabel.Text) 'S Vol Flow
            p15 = New Microsoft.Reporting.WinForms.ReportParameter("tvolflow", Design1Steps.TubeSideVolFlowLabel.Text & " " & Design1Steps.TubeSideVolFlowUnitLabel.Text) 'T Vol Flow
            p16 = New Microsoft.Reporting.WinForms.ReportParameter("svel", Design1Steps.S_SideVelocityLabel.Text & " " & Design1Steps.S_SideVelocityUnitLabel.Text) 'S velocity
            p17 = New Microsoft.Reporting.WinForms.ReportParameter("tvel", Design1Steps.TubeSideVelocityLabel.Text & " " & Design1Steps.TubeSideVelocityUnitLabel.Text) 'T velocity
            p18 = New Microsoft.Reporting.WinForms.ReportParameter("stempin", Design1Steps.S_T1Text.Text & " " & Design1Steps.S_TempUnitCombo.Text) 'Shell Temp In
            p19 = New Microsoft.Reporting.WinForms.ReportParameter("stempout", Design1Steps.S_T2Text.Text & " " & Design1Steps.S_TempUnitCombo.Text) 'Shell Temp Out
            p20 = New Microsoft.Reporting.WinForms.ReportParameter("ttempin", Design1Steps.T_T1Text.Text & " " & Design1Steps.T_TempUnitCombo.Text) 'Tube Temp In
            p21 = New Microsoft.Reporting.WinForms.ReportParameter("ttempout", Design1Steps.T_T2Text.Text & " " & Design1Steps.T_TempUnitCombo.Text) 'Tube Temp Out
            p22 = New Microsoft.Reporting.WinForms.ReportParameter("sdensity", Design1Steps.S_DensityText.Text & " " & Design1Steps.S_DensityUnitLabel.Text) 'Shell Density
            p23 = New Microsoft.Reporting.WinForms.ReportParameter("tdensity", Design1Steps.T_DensityText.Text & " " & Design1Steps.T_DensityUnitLabel.Text) 'Tube Density
            p24 = New Microsoft.Reporting.WinForms.ReportParameter("svisc", Design1Steps.S_ViscText.Text & " " & Design1Steps.S_ViscUnitLabel.Text) 'Shell Viscocity
            p25 = New Microsoft.Reporting.WinForms.ReportParameter("tvisc", Design1Steps.T_ViscText.Text & " " & Design1Steps.T_ViscUnitLabel.Text) 'Tube Viscocity
            p26 = New Microsoft.Reporting.WinForms.ReportParameter("scp", Design1Steps.S_CpText.Text & " " & Design1Steps.S_CpUnitLabel.Text) 'Shell Cp
            p27 = New Microsoft.Reporting.WinForms.ReportParameter("tcp", Design1Steps.T_CpText.Text & " " & Design1Steps.T_CpUnitLabel.Text) 'Tube Cp
            p28 = New Microsoft.Reporting.WinForms.ReportParameter("sthermalcond", Design1Steps.S_KText.Text & " " & Design1Steps.S_KUnitLabel.Text) 'Shell Thermal Conductivity
            p29 = New Microsoft.Reporting.WinForms.ReportParameter("tthermalcond", Design1Steps.T_KText.Text & " " & Design1Steps.T_KUnitLabel.Text) 'Tube Thermal Conductivity
            p30 = New Microsoft.Reporting.WinForms.ReportParameter("slatent", Design1Steps.S_HText.Text & " " & Design1Steps.SpcEnthUnitLabel.Text) 'S Latent Heat
            p31 = New Microsoft.Reporting.WinForms.ReportParameter("tlatent", Design1Steps.T_HText.Text & " " & Design1Steps.T_SpecEnthaUnitLabel.Text) 'T Latent Heat
            ' Molecular weight is read from the exportdatasheet controls in both modes and is
            ' printed without a unit.
            p32 = New Microsoft.Reporting.WinForms.ReportParameter("smolwt", exportdatasheet.S_MolWtTextBox.Text) 'S Molecular weight
            p33 = New Microsoft.Reporting.WinForms.ReportParameter("tmolwt", exportdatasheet.T_MolWtTextBox.Text) 'T Molecular weight

            p34 = New Microsoft.Reporting.WinForms.ReportParameter("spressureallow", Design1Steps.S_PMaxText.Text & " " & Design1Steps.S_PressureUnitCombo.Text) 'S max delta P
            p35 = New Microsoft.Reporting.WinForms.ReportParameter("tpressureallow", Design1Steps.T_PMaxText.Text & " " & Design1Steps.T_PressureUnitCombo.Text) 'T max delta P
            p36 = New Microsoft.Reporting.WinForms.ReportParameter("spressurecalc", Design1Steps.S_TotalPressureDropLabel.Text & " " & Design1Steps.S_TotalPressureDropLabelUnitLabel.Text) 'S calc delta P
            p37 = New Microsoft.Reporting.WinForms.ReportParameter("tpressurecalc", Design1Steps.T_TotalPRessureDropLabel.Text & " " & Design1Steps.T_TotalPRessureDropUnitLabel.Text) 'T calc delta P
            p38 = New Microsoft.Reporting.WinForms.ReportParameter("sfouling", Design1Steps.S_FoulingText.Text & " " & Design1Steps.S_FoulingFacUnitLabel.Text) 'S Fouling fac
            p39 = New Microsoft.Reporting.WinForms.ReportParameter("tfouling", Design1Steps.T_FoulingText.Text & " " & Design1Steps.T_FoulingFactorUnitLabel.Text) 'T Fouling fac
            p40 = New Microsoft.Reporting.WinForms.ReportParameter("sdesignpressure", Design1Steps.S_DesignPressureLabel.Text & " " & Design1Steps.S_DesignPressureUnitLabel.Text) 'S design pressure
            p41 = New Microsoft.Reporting.WinForms.ReportParameter("tdesignpressure", Design1Steps.T_DesignPressureLabel.Text & " " & Design1Steps.T_DesignPressureUnitLabel.Text) 'T design pressure
            p42 = New Microsoft.Reporting.WinForms.ReportParameter("sworkingpressure", Design1Steps.S_WorkingPressureTextbox.Text & " " & Design1Steps.S_WorkingPressureUnitLabel.Text) 'S working pressure
            p43 = New Microsoft.Reporting.WinForms.ReportParameter("tworkingpressure", Design1Steps.T_WorkingPressureTextbox.Text & " " & Design1Steps.T_WorkingPressureUnitLabel.Text) 'T working pressure
            p44 = New Microsoft.Reporting.WinForms.ReportParameter("sdesigntemp", Design1Steps.S_DesignTempLabel.Text & " " & Design1Steps.S_DesignTempUnitLabel.Text) 'S design temperature
            p45 = New Microsoft.Reporting.WinForms.ReportParameter("tdesigntemp", Design1Steps.T_DesignTempLabel.Text & " " & Design1Steps.T_DesignTempUnitLabel.Text) 'T design temperature
            p46 = New Microsoft.Reporting.WinForms.ReportParameter("sworkingtemp", Design1Steps.S_WorkingTemperatureTextbox.Text & " " & Design1Steps.S_WorkingTemperatureUnitLabel.Text) 'S working temperature
            p47 = New Microsoft.Reporting.WinForms.ReportParameter("tworkingtemp", Design1Steps.T_WorkingTempTextbox.Text & " " & Design1Steps.T_WorkingTempUnitLabel.Text) 'T working temperature
            p48 = New Microsoft.Reporting.WinForms.ReportParameter("smaterial", Design1Steps.S_MaterialConstructionCombo.Text) 'Shell MOC
            p49 = New Microsoft.Reporting.WinForms.ReportParameter("tmaterial", Design1Steps.MaterialConstructionTextbox.Text) 'Tube MOC
            p50 = New Microsoft.Reporting.WinForms.ReportParameter("scorrosion", Design1Steps.S_CorrosionAllowanceTextbox.Text & " " & Design1Steps.S_CorrosionAllowanceUnitLabel.Text) 'shell corrosion allowance
            p51 = New Microsoft.Reporting.WinForms.ReportParameter("tcorrosion", Design1Steps.T_CorrosionAllowanceTextbox.Text & " " & Design1Steps.T_CorrosionAllowanceUnitLabel.Text) 'tube corrosion allowance

            'design parameters
            If Design1Steps.AmendQCheck.Checked = True Then
                ' With the amended duty checked, the datasheet shows the amended duty and the
                ' percentage typed in the amend box. Otherwise it shows the base duty and "None"
                ' for overdesign, so duty and overdesign always come from the same choice.
                p52 = New Microsoft.Reporting.WinForms.ReportParameter("duty", Design1Steps.QAmendedLabel.Text & " " & Design1Steps.QAmendedUnitLabel.Text) 'Duty if Overdesign
                p87 = New Microsoft.Reporting.WinForms.ReportParameter("overdesign", Design1Steps.AmendQText.Text & "%") 'Overdesign
            Else
                p52 = New Microsoft.Reporting.WinForms.ReportParameter("duty", Design1Steps.QLabel.Text & " " & Design1Steps.QUnitLabel.Text) 'Duty
                p87 = New Microsoft.Reporting.WinForms.ReportParameter("overdesign", "None") 'Overdesign
            End If
            p53 = New Microsoft.Reporting.WinForms.ReportParameter("scoefficient", Design1Steps.S_CalculateHoLabel.Text & " " & Design1Steps.S_CalculateHoUnitLabel.Text) 'S coefficient
            p54 = New Microsoft.Reporting.WinForms.ReportParameter("tcoefficient", Design1Steps.HeatTransferCoeff_hi_Label.Text & " " & Design1Steps.HeatTransferCoeff_hi_UnitLabel.Text) 'T coefficient
            p55 = New Microsoft.Reporting.WinForms.ReportParameter("lmtd", Design1Steps.LMTDLabel.Text & " " & Design1Steps.LMTUntiLabel.Text) 'lmtd
            p56 = New Microsoft.Reporting.WinForms.ReportParameter("lmtdcor", Design1Steps.TrueTempDifferenceLabel.Text & " " & Design1Steps.TrueTempDifferenceUnitLabel.Text) 'lmtd cor
            p57 = New Microsoft.Reporting.WinForms.ReportParameter("udesign", Design1Steps.UoCalcLabel.Text & " " & Design1Steps.CleanUoCalcUnitLabel.Text) 'U calc
            p58 = New Microsoft.Reporting.WinForms.ReportParameter("uclean", Design1Steps.CleanUoCalcLabel.Text & " " & Design1Steps.CleanUoCalcUnitLabel.Text) 'U clean

            'Tube side parameters
            p59 = New Microsoft.Reporting.WinForms.ReportParameter("shellpasses", Design1Steps.ShellPassesText.Text) 'ssPP
            p60 = New Microsoft.Reporting.WinForms.ReportParameter("tubepasses", Design1Steps.TubePassesText.Text) 'Nt

            p61 = New Microsoft.Reporting.WinForms.ReportParameter("sid", Design1Steps.DsText.Text & " " & Design1Steps.DsUnitLabel.Text) 'Ds
            ' Only the exact text "0" counts as no outside diameter and is printed as NA. Any
            ' other text, such as "0.0" or an empty label, is printed with its unit.
            If Design1Steps.ODsLabel.Text = "0" Then
                p62 = New Microsoft.Reporting.WinForms.ReportParameter("sod", "NA") 'ODs
            Else
                p62 = New Microsoft.Reporting.WinForms.ReportParameter("sod", Design1Steps.ODsLabel.Text & " " & Design1Steps.ODsUnitLabel.Text) 'ODs
            End If
            p63 = New Microsoft.Reporting.WinForms.ReportParameter("tid", Design1Steps.IDText.Text & " " & Design1Steps.IDUnitLabel.Text) 'Di
            p64 = New Microsoft.Reporting.WinForms.ReportParameter("tod", Design1Steps.ODText.Text & " " & Design1Steps.ODUnitLabel.Text) 'Do
            ' When the adjust box is checked, the tube count typed by the user replaces the
            ' calculated count on the datasheet.
            If Design1Steps.AdjustNumberofTubeCheckbox.Checked = True Then
                p65 = New Microsoft.Reporting.WinForms.ReportParameter("notubes", Design1Steps.NumberofTubesTextbox.Text) 'Nt adjusted
            Else
                p65 = New Microsoft.Reporting.WinForms.ReportParameter("notubes", Design1Steps.NumberofTubesLabel.Text) 'Nt
            End If
            ' The bundle diameter takes its unit from the shared OutsideDiameterunit value, not
            ' from a unit label on the form.
            p66 = New Microsoft.Reporting.WinForms.ReportParameter("bundledia", Design1Steps.DbCalcLabel.Text & " " & OutsideDiameterunit) 'Db
            p67 = New Microsoft.Reporting.WinForms.ReportParameter("tubelength", Design1Steps.LText.Text & " " & Design1Steps.LUnitLabel.Text) 'Lt
            p68 = New Microsoft.Reporting.WinForms.ReportParameter("pitch", Design1Steps.PtText.Text & " " & Design1Steps.PtUnitLabel.Text) 'Pt
            p69 = New Microsoft.Reporting.WinForms.ReportParameter("layout", Design1Steps.TubeArrangementCombo.Text) 'layout
            p70 = New Microsoft.Reporting.WinForms.ReportParameter("nobaffles", Design1Steps.NumberofBafflesLabel.Text) 'NumberofBafflesLabel
            ' The baffle spacing unit likewise comes from the shared BaffleSpacingUnit value, not
            ' from a label.
            p71 = New Microsoft.Reporting.WinForms.ReportParameter("bafflespacing", If(Design1Steps.ChecktoChangeCheckbox.Checked, Design1Steps.BaffleSpacingTextbox.Text, Design1Steps.CalcBaffleSpacingLabel.Text) & " " & BaffleSpacingUnit) 'Baffle spacing
            ' The name must match the report's parameter name exactly, so it is kept as spelled.
            ' Changing it here alone would leave the baffle type unset.
            p72 = New Microsoft.Reporting.WinForms.ReportParameter("buffletype", Design1Steps.TypeCombobox.Text) 'baffle type
            p73 = New Microsoft.Reporting.WinForms.ReportParameter("cut", Design1Steps.BaffleCutaCombobox.Text) 'baffle cut
            p74 = New Microsoft.Reporting.WinForms.ReportParameter("sheadthick", Design1Steps.S_HeadThicknessLabel.Text & " " & Design1Steps.S_HeadThicknessUnitLabel.Text) 'shell head thickness
            p75 = New Microsoft.Reporting.WinForms.ReportParameter("tsheetthick", Design1Steps.T_SheetThicknessLabel.Text & " " & Design1Steps.T_SheetThicknessUnitLabel.Text) 'tube sheet thickness
            p76 = New Microsoft.Reporting.WinForms.ReportParameter("channelthick", Design1Steps.T_ChannelThicknessLabel.Text & " " & Design1Steps.T_ChannelThicknessUnitLabel.Text) 'channel head thickness
            p77 = New Microsoft.Reporting.WinForms.ReportParameter("area", Design1Steps.HeatTransferAreaLabel.Text & " " & Design1Steps.HeatTransferAreaUnitLabel.Text) 'design area
            p78 = New Microsoft.Reporting.WinForms.ReportParameter("snozthickin", Design1Steps.S_NozzleThicknessLabel.Text & " " & Design1Steps.S_NozzleThicknessUnitLabel.Text) 'shell inlet nozzle thickness
            p79 = New Microsoft.Reporting.WinForms.ReportParameter("snozthickout", Design1Steps.S_NozThicknessOutletLabel.Text & " " & Design1Steps.S_NozThikcknessOutletUnit.Text) 'shell Outlet nozzle thickness
            p80 = New Microsoft.Reporting.WinForms.ReportParameter("tnozthickin", Design1Steps.T_NozzleThicknessLabel.Text & " " & Design1Steps.T_NozzleThicknessUnitLabel.Text) 'Tube Inlet nozzle thickness
            p81 = New Microsoft.Reporting.WinForms.ReportParameter("tnozthickout", Design1Steps.T_NozThikcknessOutlet.Text & " " & Design1Steps.T_NozThikcknessOutletUnit.Text) 'Tube outlet nozzle thickness
            p82 = New Microsoft.Reporting.WinForms.ReportParameter("snozin", Design1Steps.S_NozzleDiamINTextbox.Text & " " & Design1Steps.S_NozzleDiamUnitLabel.Text) 'shell Inlet nozzle diam
            p83 = New Microsoft.Reporting.WinForms.ReportParameter("snozout", Design1Steps.S_NozzleDiamOUTTextbox.Text & " " & Design1Steps.S_NozzleDiamUnitLabel.Text) 'Shell outlet nozzle diam
            p84 = New Microsoft.Reporting.WinForms.ReportParameter("tnozin", Design1Steps.T_NozzleDiamINTextbox.Text & " " & Design1Steps.T_NozzleDiamUnitLabel.Text) 'tube Inlet nozzle diam
            p85 = New Microsoft.Reporting.WinForms.ReportParameter("tnozout", Design1Steps.T_NozzleDiamOUTTextbox.Text & " " & Design1Steps.T_NozzleDiamUnitLabel.Text) 'tube outlet nozzle diam
            ' Clearance is printed from the value and unit labels as shown, like the other
            ' calculated results.
            p88 = New Microsoft.Reporting.WinForms.ReportParameter("tclearance", Design1Steps.CLLabel.Text & " " & Design1Steps.CLUnitLabel.Text) 'Clearance



        Else
            ' In rating mode the data is entered as hot and cold fluids, and this option decides
            ' which of them is on the shell side. The two branches are mirror images, with every
            ' hot-side control in one being the cold-side control in the other. A field added to
            ' one branch needs its swapped partner in the other.
            If rate.HShellSideRadiobutton.Checked = True Then
                p10 = New Microsoft.Reporting.WinForms.ReportParameter("sfluidname", rate.HotFluidNameTextbox.Text) 'Shell Fluid Name
                p11 = New Microsoft.Reporting.WinForms.ReportParameter("tfluidname", rate.ColdNameTextbox.Text) 'Tube Fluid name
                p12 = New Microsoft.Reporting.WinForms.ReportParameter("smassflow", rate.flow_hot.Text & " " & units.MassFlowRateUnit) 's mass flow
                p13 = New Microsoft.Reporting.WinForms.ReportParameter("tmassflow", rate.flow_cold.Text & " " & units.MassFlowRateUnit) 't mass flow
                p18 = New Microsoft.Reporting.WinForms.ReportParameter("stempin", rate.T1_hot.Text & " " & rate.HTemp_unit_shell.Text) 'shell temp in
                p19 = New Microsoft.Reporting.WinForms.ReportParameter("stempout", rate.HotOutsideOutletTempLabel.Text & " " & rate.HotOutsideOutletTempUnitLabel.Text) 'shell temp out
                p20 = New Microsoft.Reporting.WinForms.ReportParameter("ttempin", rate.T1_cold.Text & " " & rate.CTemp_unit_shell.Text) 'tube in
                p21 = New Microsoft.Reporting.WinForms.ReportParameter("ttempout", rate.ColdsideOutletTemLabel.Text & " " & rate.ColdsideOutletTemUnitLabel.Text) 'tube out
                p22 = New Microsoft.Reporting.WinForms.ReportParameter("sdensity", rate.HDensityTextbox.Text & " " & units.DensityUnit) 's density
                p23 = New Microsoft.Reporting.WinForms.ReportParameter("tdensity", rate.CDensityTextbox.Text & " " & units.DensityUnit) 't density
                p24 = New Microsoft.Reporting.WinForms.ReportParameter("svisc", rate.HViscocityTextbox.Text & " " & units.ViscocityUnit) 's visc
                p25 = New Microsoft.Reporting.WinForms.ReportParameter("tvisc", rate.CViscocityTextbox.Text & " " & units.ViscocityUnit) 't visc
                p26 = New Microsoft.Reporting.WinForms.ReportParameter("scp", rate.HSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit) 's cp
                p27 = New Microsoft.Reporting.WinForms.ReportParameter("tcp", rate.CSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit) 't cp
                p28 = New Microsoft.Reporting.WinForms.ReportParameter("sthermalcond", rate.HThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit) 's k
                p29 = New Microsoft.Reporting.WinForms.ReportParameter("tthermalcond", rate.CThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit) 't k

                ' The rating inputs hold no latent heat, so "/" marks the field as not applicable.
                ' The same placeholder is used for every field below that rating mode does not
                ' supply.
                p30 = New Microsoft.Reporting.WinForms.ReportParameter("slatent", "/") 's latent
                p31 = New Microsoft.Reporting.WinForms.ReportParameter("tlatent", "/") 't latent

                p34 = New Microsoft.Reporting.WinForms.ReportParameter("spressureallow", rate.HMaxPD.Text & " " & units.PressureUnit1) 's max pd
                p35 = New Microsoft.Reporting.WinForms.ReportParameter("tpressureallow", rate.CMaxPD.Text & " " & units.PressureUnit1) 't max pd

                p38 = New Microsoft.Reporting.WinForms.ReportParameter("sfouling", rate.HFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit) 's fouling factor
                p39 = New Microsoft.Reporting.WinForms.ReportParameter("tfouling", rate.CFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit) 't Fouling factor

            Else
                p10 = New Microsoft.Reporting.WinForms.ReportParameter("sfluidname", rate.ColdNameTextbox.Text) 'Shell Fluid Name
                p11 = New Microsoft.Reporting.WinForms.ReportParameter("tfluidname", rate.HotFluidNameTextbox.Text) 'Tube Fluid name
                p12 = New Microsoft.Reporting.WinForms.ReportParameter("smassflow", rate.flow_cold.Text & " " & units.MassFlowRateUnit) 's mass flow
                p13 = New Microsoft.Reporting.WinForms.ReportParameter("tmassflow", rate.flow_hot.Text & " " & units.MassFlowRateUnit) 't mass flow
                p18 = New Microsoft.Reporting.WinForms.ReportParameter("stempin", rate.T1_cold.Text & " " & rate.CTemp_unit_shell.Text) 'shell temp in
                p19 = New Microsoft.Reporting.WinForms.ReportParameter("stempout", rate.ColdsideOutletTemLabel.Text & " " & rate.ColdsideOutletTemUnitLabel.Text) 'shell temp out
                p20 = New Microsoft.Reporting.WinForms.ReportParameter("ttempin", rate.T1_hot.Text & " " & rate.HTemp_unit_shell.Text) 'tube in
                p21 = New Microsoft.Reporting.WinForms.ReportParameter("ttempout", rate.HotOutsideOutletTempLabel.Text & " " & rate.HotOutsideOutletTempUnitLabel.Text) 'tube out
                p22 = New Microsoft.Reporting.WinForms.ReportParameter("sdensity", rate.CDensityTextbox.Text & " " & units.DensityUnit) 's density
                p23 = New Microsoft.Reporting.WinForms.ReportParameter("tdensity", rate.HDensityTextbox.Text & " " & units.DensityUnit) 't density
                p24 = New Microsoft.Reporting.WinForms.ReportParameter("svisc", rate.CViscocityTextbox.Text & " " & units.ViscocityUnit) 's visc
                p25 = New Microsoft.Reporting.WinForms.ReportParameter("tvisc", rate.HViscocityTextbox.Text & " " & units.ViscocityUnit) 't visc
                p26 = New Microsoft.Reporting.WinForms.ReportParameter("scp", rate.CSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit) 's cp
                p27 = New Microsoft.Reporting.WinForms.ReportParameter("tcp", rate.HSpecifHCapacityTextbox.Text & " " & units.SpecificHeatCapacityUnit) 't cp
                p28 = New Microsoft.Reporting.WinForms.ReportParameter("sthermalcond", rate.CThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit) 's k
                p29 = New Microsoft.Reporting.WinForms.ReportParameter("tthermalcond", rate.HThermalConductivityTextbox.Text & " " & units.ThermalConductivityUnit) 't k

                p30 = New Microsoft.Reporting.WinForms.ReportParameter("slatent", "/") 's latent
                p31 = New Microsoft.Reporting.WinForms.ReportParameter("tlatent", "/") 't latent

                p34 = New Microsoft.Reporting.WinForms.ReportParameter("spressureallow", rate.CMaxPD.Text & " " & units.PressureUnit1) 's max pd
                p35 = New Microsoft.Reporting.WinForms.ReportParameter("tpressureallow", rate.HMaxPD.Text & " " & units.PressureUnit1) 't max pd

                p38 = New Microsoft.Reporting.WinForms.ReportParameter("sfouling", rate.CFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit) 's fouling factor
                p39 = New Microsoft.Reporting.WinForms.ReportParameter("tfouling", rate.HFoulingFactorTextbox.Text & " " & units.FoulingFactorUnit) 't Fouling factor
            End If

            ' These rating values are already read from shell-side and tube-side labels, not hot
            ' and cold ones, so they sit outside the swap above.
            p14 = New Microsoft.Reporting.WinForms.ReportParameter("svolflow", rate.S_VolumetricFlowLabel.Text & " " & units.VolumetricFlowUnit) 'S Vol Flow
            p15 = New Microsoft.Reporting.WinForms.ReportParameter("tvolflow", rate.T_VolumetricFlowLabel.Text & " " & units.VolumetricFlowUnit) 'T Vol Flow
            p16 = New Microsoft.Reporting.WinForms.ReportParameter("svel", rate.S_VelocityLabel.Text & " " & units.VelocityUnit) 'S velocity
            p17 = New Microsoft.Reporting.WinForms.ReportParameter("tvel", rate.T_VelocityLabel.Text & " " & units.VelocityUnit) 'T velocity
            p32 = New Microsoft.Reporting.WinForms.ReportParameter("smolwt", exportdatasheet.S_MolWtTextBox.Text) 'S Molecular weight
            p33 = New Microsoft.Reporting.WinForms.ReportParameter("tmolwt", exportdatasheet.T_MolWtTextBox.Text) 'T Molecular weight

            p36 = New Microsoft.Reporting.WinForms.ReportParameter("spressurecalc", rate.S_PressureDropLabel.Text & " " & units.PressureUnit1) 'S calc delta P
            p37 = New Microsoft.Reporting.WinForms.ReportParameter("tpressurecalc", rate.T_PressureDropLabel.Text & " " & units.PressureUnit1) 'T calc delta P
            p40 = New Microsoft.Reporting.WinForms.ReportParameter("sdesignpressure", "/") 'S design pressure
            p41 = New Microsoft.Reporting.WinForms.ReportParameter("tdesignpressure", "/") 'T design pressure
            p42 = New Microsoft.Reporting.WinForms.ReportParameter("sworkingpressure", "/") 'S working pressure
            p43 = New Microsoft.Reporting.WinForms.ReportParameter("tworkingpressure", "/") 'T working pressure
            p44 = New Microsoft.Reporting.WinForms.ReportParameter("sdesigntemp", "/") 'S design temperature
            p45 = New Microsoft.Reporting.WinForms.ReportParameter("tdesigntemp", "/") 'T design temperature
            p46 = New Microsoft.Reporting.WinForms.ReportParameter("sworkingtemp", "/") 'S working temperature
            p47 = New Microsoft.Reporting.WinForms.ReportParameter("tworkingtemp", "/") 'T working temperature
            p48 = New Microsoft.Reporting.WinForms.ReportParameter("smaterial", rate.TubeMaterialTextbox.Text) 'Tube MOC
            p49 = New Microsoft.Reporting.WinForms.ReportParameter("tmaterial", rate.TubeMaterialTextbox.Text) 'Tube MOC
            p50 = New Microsoft.Reporting.WinForms.ReportParameter("scorrosion", "/") 'shell corrosion allowance
            p51 = New Microsoft.Reporting.WinForms.ReportParameter("tcorrosion", "/") 'tube corrosion allowance

            'design parameters
            p52 = New Microsoft.Reporting.WinForms.ReportParameter("duty", rate.R_DutyLabel.Text & " " & units.DutyUnit) 'Duty
            ' Overdesign does not apply in rating mode and is printed as "/".
            p87 = New Microsoft.Reporting.WinForms.ReportParameter("overdesign", "/")
            p53 = New Microsoft.Reporting.WinForms.ReportParameter("scoefficient", rate.S_CalculateHoLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit) 'S coefficient
            p54 = New Microsoft.Reporting.WinForms.ReportParameter("tcoefficient", rate.HeatTransferCoeff_hi_Label.Text & " " & units.OverallHeatTransferCoeeficientUnit) 'T coefficient
            p55 = New Microsoft.Reporting.WinForms.ReportParameter("lmtd", rate.LMTDLabel.Text & " " & rate.LMTDUnitLabel.Text) 'lmtd uncor
            p56 = New Microsoft.Reporting.WinForms.ReportParameter("lmtdcor", rate.LMTDLabel.Text & " " & rate.LMTDUnitLabel.Text) 'lmtd cor
            p57 = New Microsoft.Reporting.WinForms.ReportParameter("udesign", rate.R_OverallHTCDEsignLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit) 'U calc
            p58 = New Microsoft.Reporting.WinForms.ReportParameter("uclean", rate.R_OverallHTCDCleanLabel.Text & " " & units.OverallHeatTransferCoeeficientUnit) 'U clean

            'Tube side parameters
            p59 = New Microsoft.Reporting.WinForms.ReportParameter("shellpasses", rate.NumberofShellPassesTextbox.Text) 'ssPP
            p60 = New Microsoft.Reporting.WinForms.ReportParameter("tubepasses", rate.NumberofTubePassesTextbox.Text) 'Nt

            p61 = New Microsoft.Reporting.WinForms.ReportParameter("sid", rate.S_DSTextbox.Text & " " & units.ShellDiameterUnit) 'Ds
            p62 = New Microsoft.Reporting.WinForms.ReportParameter("sod", "/") 'ODs
            p63 = New Microsoft.Reporting.WinForms.ReportParameter("tid", rate.T_DITextbox.Text & " " & units.InsideDiameterUnit) 'Di
            p64 = New Microsoft.Reporting.WinForms.ReportParameter("tod", rate.T_ODTextbox.Text & " " & units.OutsideDiameterunit) 'Do
            p65 = New Microsoft.Reporting.WinForms.ReportParameter("notubes", rate.T_NoofTubesTextbox.Text) 'Nt
            p66 = New Microsoft.Reporting.WinForms.ReportParameter("bundledia", "/") 'Db
            p67 = New Microsoft.Reporting.WinForms.ReportParameter("tubelength", rate.T_LTextbox.Text & " " & units.TubeLengthUnit) 'Lt
            p68 = New Microsoft.Reporting.WinForms.ReportParameter("pitch", rate.T_PtTextbox.Text & " " & units.PitchUnit) 'Pt
            p69 = New Microsoft.Reporting.WinForms.ReportParameter("layout", rate.T_TubeArrangementTextbox.Text) 'layout
            p70 = New Microsoft.Reporting.WinForms.ReportParameter("nobaffles", rate.NumberofBafflesTextbox.Text) 'Number of baffles 
            p71 = New Microsoft.Reporting.WinForms.ReportParameter("bafflespacing", rate.BaffleSpacingTextbox.Text & " " & units.BaffleSpacingUnit) 'Baffle spacing
            ' Rating mode always reports segmental baffles, whatever the inputs.
            p72 = New Microsoft.Reporting.WinForms.ReportParameter("buffletype", "Segmental") 'baffle type
            ' Rating mode appends the percent sign to the baffle cut, while design mode prints the
            ' combo text as it stands.
            p73 = New Microsoft.Reporting.WinForms.ReportParameter("cut", rate.BaffleCutTextbox.Text & "%") 'baffle cut
            p74 = New Microsoft.Reporting.WinForms.ReportParameter("sheadthick", "/") 'shell head thickness
            p75 = New Microsoft.Reporting.WinForms.ReportParameter("tsheetthick", "/") 'tube sheet thickness
            p76 = New Microsoft.Reporting.WinForms.ReportParameter("channelthick", "/") 'channel head thickness
            p77 = New Microsoft.Reporting.WinForms.ReportParameter("area", rate.R_HTALabel.Text & " " & units.AreaUnit) 'design area
            p78 = New Microsoft.Reporting.WinForms.ReportParameter("snozthickin", "/") 'shell inlet nozzle thickness
            p79 = New Microsoft.Reporting.WinForms.ReportParameter("snozthickout", "/") 'shell Outlet nozzle thickness
            p80 = New Microsoft.Reporting.WinForms.ReportParameter("tnozthickin", "/") 'Tube Inlet nozzle thickness
            p81 = New Microsoft.Reporting.WinForms.ReportParameter("tnozthickout", "/") 'Tube outlet nozzle thickness
            p82 = New Microsoft.Reporting.WinForms.ReportParameter("snozin", "/") 'shell Inlet nozzle diam
            p83 = New Microsoft.Reporting.WinForms.ReportParameter("snozout", "/") 'Shell outlet nozzle diam
            p84 = New Microsoft.Reporting.WinForms.ReportParameter("tnozin", "/") 'tube Inlet nozzle diam
            p85 = New Microsoft.Reporting.WinForms.ReportParameter("tnozout", "/") 'tube outlet nozzle diam
            ' Both modes take the clearance from a CLLabel value and its unit label, so this field
            ' keeps the same format in either mode.
            p88 = New Microsoft.Reporting.WinForms.ReportParameter("tclearance", rate.CLLabel.Text & " " & rate.CLUnitLabel.Text) 'Clearance

        End If
        'Comments
        p86 = New Microsoft.Reporting.WinForms.ReportParameter("comments", exportdatasheet.commentstxt.Text) 'Comments


        'Run the report
        datasheet1.ReportViewer1.RefreshReport()
        '--1. General Geometry-------------------------------------------------------------------------------------------------
        datasheet1.ReportViewer1.LocalReport.SetParameters(p1) 'Company
        datasheet1.ReportViewer1.LocalReport.SetParameters(p2) 'Project Name
        datasheet1.ReportViewer1.LocalReport.SetParameters(p3) 'Description
        datasheet1.ReportViewer1.LocalReport.SetParameters(p4) 'Type of Exchanger (Recovery vs Evaporative etc)
        datasheet1.ReportViewer1.LocalReport.SetParameters(p5) 'Engineer
        datasheet1.ReportViewer1.LocalReport.SetParameters(p6) 'Item Tag
        datasheet1.ReportViewer1.LocalReport.SetParameters(p7) 'Revision
        datasheet1.ReportViewer1.LocalReport.SetParameters(p8) 'Date
        datasheet1.ReportViewer1.LocalReport.SetParameters(p9) 'Page number


        '--2. Operational Data------------------------------------------------------------------------------------------------

        datasheet1.ReportViewer1.LocalReport.SetParameters(p10) 'Shell Side Fluid Name
        ' Parameters from here on were assigned in one of the mode branches above. One left
        ' unassigned fails only on its own call, and the calls after it still run.
        datasheet1.ReportViewer1.LocalReport.SetParameters(p11) 'Tube Side Fluid Name
        datasheet1.ReportViewer1.LocalReport.SetParameters(p12) 'Shell Side Mass Flow Per Shell
        datasheet1.ReportViewer1.LocalReport.SetParameters(p13) 'Tube Side Mass Flow per Shell
        datasheet1.ReportViewer1.LocalReport.SetParameters(p14) 'Shell side Volumetric Flow
        datasheet1.ReportViewer1.LocalReport.SetParameters(p15) 'Tube Side Volumetric Flow
        datasheet1.ReportViewer1.LocalReport.SetParameters(p16) 'Shell Side Velocity
        datasheet1.ReportViewer1.LocalReport.SetParameters(p17) 'Tube Side Velocity
        datasheet1.ReportViewer1.LocalReport.SetParameters(p18) 'Shell Side Temperature In
        datasheet1.ReportViewer1.LocalReport.SetParameters(p19) 'Shell Side Temperature Out
        datasheet1.ReportViewer1.LocalReport.SetParameters(p20) 'Tube Side Temperature In
        datasheet1.ReportViewer1.LocalReport.SetParameters(p21) 'Tube Side Temperature Out
        datasheet1.ReportViewer1.LocalReport.SetParameters(p22) 'Shell Side Density
        datasheet1.ReportViewer1.LocalReport.SetParameters(p23) 'Tube Side Density
        datasheet1.ReportViewer1.LocalReport.SetParameters(p24) 'Shell Viscocity
        datasheet1.ReportViewer1.LocalReport.SetParameters(p25) 'Tube Side Viscocity
        datasheet1.ReportViewer1.LocalReport.SetParameters(p26) 'S Specific Heat Capacity
        datasheet1.ReportViewer1.LocalReport.SetParameters(p27) 'T Specific Heat Capacity
        datasheet1.ReportViewer1.LocalReport.SetParameters(p28) 'Shell Side Thermal Conductivity
        datasheet1.ReportViewer1.LocalReport.SetParameters(p29) 'Tube Side Thermal Conductivity
        datasheet1.ReportViewer1.LocalReport.SetParameters(p30) 'Shell Side Latent Heat
        datasheet1.ReportViewer1.LocalReport.SetParameters(p31) 'Tube Side Latent Heat
        datasheet1.ReportViewer1.LocalReport.SetParameters(p32) 'Shell Side Molecular Weight
        datasheet1.ReportViewer1.LocalReport.SetParameters(p33) 'Tube Side Molecular Weight

        '--3. Design Data-----------------------------------------------------------------------------------------------------
        datasheet1.ReportViewer1.LocalReport.SetParameters(p34) 'Shell Side Maximum Allowable Pressure Drop
        datasheet1.ReportViewer1.LocalReport.SetParameters(p35) ' Tube Side          
        datasheet1.ReportViewer1.LocalReport.SetParameters(p36) 'Shell Side Calculated Pressure Drop
        datasheet1.ReportViewer1.LocalReport.SetParameters(p37) 'Tube Side 
        datasheet1.ReportViewer1.LocalReport.SetParameters(p38) 'Shell Side  Fouling Factor
        datasheet1.ReportViewer1.LocalReport.SetParameters(p39) 'Tube Side 
        datasheet1.ReportViewer1.LocalReport.SetParameters(p40) 'Shell side  Design Pressure
        datasheet1.ReportViewer1.LocalReport.SetParameters(p41) 'Tube Side 
        datasheet1.ReportViewer1.LocalReport.SetParameters(p42) 'Shell side  Working Pressure
        datasheet1.ReportViewer1.LocalReport.SetParameters(p43) 'Tube Side
        datasheet1.ReportViewer1.LocalReport.SetParameters(p44) 'Shell side Design temperature
        datasheet1.ReportViewer1.LocalReport.SetParameters(p45) 'Tube Side
        datasheet1.ReportViewer1.LocalReport.SetParameters(p46) 'Shell side Working temperature
        datasheet1.ReportViewer1.LocalReport.SetParameters(p47) 'tube Side
        datasheet1.ReportViewer1.LocalReport.SetParameters(p48) 'Shell side Material of Construction
        datasheet1.ReportViewer1.LocalReport.SetParameters(p49) 'Tube Side
        datasheet1.ReportViewer1.LocalReport.SetParameters(p50) 'shell side Corrosion Allowance 
        datasheet1.ReportViewer1.LocalReport.SetParameters(p51) 'Tube Side
        datasheet1.ReportViewer1.LocalReport.SetParameters(p52) 'Duty
        datasheet1.ReportViewer1.LocalReport.SetParameters(p87) 'Overdesign
        datasheet1.ReportViewer1.LocalReport.SetParameters(p53) 'Shell side heat transfer coeff
        datasheet1.ReportViewer1.LocalReport.SetParameters(p54) 'Tube Side
        datasheet1.ReportViewer1.LocalReport.SetParameters(p55) 'LMTD Uncorrected
        datasheet1.ReportViewer1.LocalReport.SetParameters(p56) 'LMTD Corrected
        datasheet1.ReportViewer1.LocalReport.SetParameters(p57) 'Design case overall heat transfer coeff
        datasheet1.ReportViewer1.LocalReport.SetParameters(p58) 'Clean case overall heat transfer coeff

        '--4. Tube Side-----------------------------------------------------------------------------------------------
        datasheet1.ReportViewer1.LocalReport.SetParameters(p59) 'Number of Shell Passes
        datasheet1.ReportViewer1.LocalReport.SetParameters(p60) 'Number Of Tube passes
        datasheet1.ReportViewer1.LocalReport.SetParameters(p61) 'Shell Side Inside Diameter
        datasheet1.ReportViewer1.LocalReport.SetParameters(p62) 'Shell Side Outside Diameter
        datasheet1.ReportViewer1.LocalReport.SetParameters(p63) 'Tube Side Inside Diameter
        datasheet1.ReportViewer1.LocalReport.SetParameters(p64) 'Tube Side Outside Diameter
        datasheet1.ReportViewer1.LocalReport.SetParameters(p65) 'Number of Tubes
        datasheet1.ReportViewer1.LocalReport.SetParameters(p66) 'Bundle diameter
        datasheet1.ReportViewer1.LocalReport.SetParameters(p67) 'Tube length
        datasheet1.ReportViewer1.LocalReport.SetParameters(p68) 'Pitch
        datasheet1.ReportViewer1.LocalReport.SetParameters(p69) 'Layout
        datasheet1.ReportViewer1.LocalReport.SetParameters(p70) 'Number of Baffles 
        datasheet1.ReportViewer1.LocalReport.SetParameters(p71) 'Baffle Spacing
        datasheet1.ReportViewer1.LocalReport.SetParameters(p72) 'Baffle Type 
        datasheet1.ReportViewer1.LocalReport.SetParameters(p73) 'Baffle cut
        datasheet1.ReportViewer1.LocalReport.SetParameters(p74) 'Shell Head Thickness 
        datasheet1.ReportViewer1.LocalReport.SetParameters(p75) 'Sheet thickness
        datasheet1.ReportViewer1.LocalReport.SetParameters(p76) 'channel Head Thickness
        datasheet1.ReportViewer1.LocalReport.SetParameters(p77) 'Design surface area


        datasheet1.ReportViewer1.LocalReport.SetParameters(p78) 'Shell Inlet Nozzle Thickness 
        datasheet1.ReportViewer1.LocalReport.SetParameters(p79) 'Shell outlet Nozzle Thickness
        datasheet1.ReportViewer1.LocalReport.SetParameters(p80) 'Tube Inlet Nozzle Thickness
        datasheet1.ReportViewer1.LocalReport.SetParameters(p81) 'Tube outlet Nozzle Thickness

        datasheet1.ReportViewer1.LocalReport.SetParameters(p82) 'Shell inlet nozzle diam
        datasheet1.ReportViewer1.LocalReport.SetParameters(p83) 'Shell outlet nozzle Diam
        datasheet1.ReportViewer1.LocalReport.SetParameters(p84) 'Tube inlet nozzle diam
        datasheet1.ReportViewer1.LocalReport.SetParameters(p85) 'Tube outlet Nozzle diam

        ' The comments text is the same in both modes and is assigned after the mode branches.
        datasheet1.ReportViewer1.LocalReport.SetParameters(p86) 'Comments

        ' Every parameter built above must also be passed in one of these calls, or its value
        ' never reaches the report.
        datasheet1.ReportViewer1.LocalReport.SetParameters(p88) 'Clearance


    End Function

#End Region

End Module
