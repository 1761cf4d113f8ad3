''' <summary>
''' Fills a DataGridView with a fixed reference table of heat transfer coefficient ranges, in SI or
''' US customary units chosen by the unit argument. The grid is rebuilt from scratch on each call:
''' its columns are cleared, then two text columns and three unit-labelled value columns are added.
''' Three sections of rows (sensible, condensing, vaporizing) are then appended, each under a header
''' row. All cell values are literal strings, so nothing is computed at run time, and every column
''' is finally set to programmatic sorting.
''' </summary>
Module HtTransferCoeDataModule

    Function HtTransferData(grd As System.Windows.Forms.DataGridView, ByVal unit As String)
        ' Clearing first means repeated calls, such as switching between SI and US, replace the
        ' table rather than adding duplicate columns or rows.
        grd.Columns.Clear()
        grd.Rows.Clear()
        grd.Columns.Add("col1", "Description")
        grd.Columns.Add("col2", "Condition")

        ' Only the exact strings "SI" and "US" add the three value columns. Any other unit leaves
        ' just the two text columns, and since neither row block below runs, the grid ends up with
        ' no rows.
        If unit = "SI" Then
            grd.Columns.Add("col3", "From (W/m2.K)")
            grd.Columns.Add("col4", "To (W/m2.K)")
            grd.Columns.Add("col5", "Average (W/m2.K)")
        End If

        If unit = "US" Then
            grd.Columns.Add("col3", "From (Btu/hr.ft2'F)")
            grd.Columns.Add("col4", "To (Btu/hr.ft2'F)")
            grd.Columns.Add("col5", "Average (Btu/hr.ft2'F)")
        End If

        ' Every row passes five values, matching the five columns added above for the same unit.
        ' This block must come after the column block, because adding more values than there are
        ' columns fails. Each Average is the midpoint of From and To, for example water: (5000 +
        ' 7500) / 2 = 6250.
        If unit = "SI" Then

            ' A section header is a row with its label in the first cell and the other four cells
            ' left empty.
            grd.Rows.Add("Sensible Heat Transfer", "", "", "", "")
            grd.Rows.Add("Water", "Liquid", "5000", "7500", "6250")
            grd.Rows.Add("Ammonia", "Liquid", "6000", "8000", "7000")
            grd.Rows.Add("Light organics", "Liquid", "1500", "2000", "1750")
            grd.Rows.Add("Medium organics", "Liquid", "750", "1500", "1125")
            grd.Rows.Add("Heavy organics", "Liquid-Heating", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Liquid-Cooling", "Demo", "Demo", "Demo")
            grd.Rows.Add("Very Heavy organics", "Liquid-Heating", "Demo", "Demo", "Demo")
            grd.Rows.Add("Very Heavy organics", "Liquid-Cooling", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "1-2 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "10 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "100 bar abs", "Demo", "Demo", "Demo")

            ' A fully empty row separates each section from the next section's header.
            grd.Rows.Add("", "", "", "", "")
            grd.Rows.Add("Condensing Heat Transfer", "", "", "", "")
            grd.Rows.Add("Steam, Ammonia", "No noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Pure component, 0.1 bar abs, No noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "0.1 bar abs, 4% noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium organics", "Pure or narrow condensing range, 1 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Narrow condensing range, 1 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")


            grd.Rows.Add("", "", "", "", "")
            grd.Rows.Add("Vaporizing Heat Transfer", "", "", "", "")
            grd.Rows.Add("Water", "Pressure < 5 bar abs, Delta T = 25'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Water", "Pressure 5 - 100 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Ammonia", "Pressure < 30 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Pure component, pressure < 30 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Narrow boiling range, pressure 20 - 150 bar abs, Delta T = 15 - 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium organics", "Narrow boiling range, pressure < 20 bar abs, Delta T = 15'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Narrow boiling range, pressure < 20 bar abs, Delta T = 15'K", "Demo", "Demo", "Demo")

        End If

        If unit = "US" Then

            grd.Rows.Add("Sensible Heat Transfer", "", "", "", "")
            ' The US figures are the SI ones multiplied by about 0.1761 (1 W/m2.K is about 0.1761
            ' Btu/hr.ft2.F) and rounded. For water, 5000 gives 881, 7500 gives 1321 and 6250 gives
            ' 1101. Rows keep the same order and labels as the SI block, so a row index refers to
            ' the same entry in either unit.
            grd.Rows.Add("Water", "Liquid", "881", "1321", "1101")
            grd.Rows.Add("Ammonia", "Liquid", "1057", "1409", "1233")
            grd.Rows.Add("Light organics", "Liquid", "264", "352", "308")
            grd.Rows.Add("Medium organics", "Liquid", "132", "264", "198")
            grd.Rows.Add("Heavy organics", "Liquid-Heating", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Liquid-Cooling", "Demo", "Demo", "Demo")
            grd.Rows.Add("Very Heavy organics", "Liquid-Heating", "Demo", "Demo", "Demo")
            grd.Rows.Add("Very Heavy organics", "Liquid-Cooling", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "1-2 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "10 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "100 bar abs", "Demo", "Demo", "Demo")

            grd.Rows.Add("", "", "", "", "")
            grd.Rows.Add("Condensing Heat Transfer", "", "", "", "")
            grd.Rows.Add("Steam, Ammonia", "No noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Pure component, 0.1 bar abs, No noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "0.1 bar abs, 4% noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium organics", "Pure or narrow condensing range, 1 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Narrow condensing range, 1 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")


            grd.Rows.Add("", "", "", "", "")
            grd.Rows.Add("Vaporizing Heat Transfer", "", "", "", "")
            grd.Rows.Add("Water", "Pressure < 5 bar abs, Delta T = 25'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Water", "Pressure 5 - 100 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Ammonia", "Pressure < 30 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Pure component, pressure < 30 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Narrow boiling range, pressure 20 - 150 bar abs, Delta T = 15 - 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium organics", "Narrow boiling range, pressure < 20 bar abs, Delta T = 15'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Narrow boiling range, pressure < 20 bar abs, Delta T = 15'K", "Demo", "Demo", "Demo")

        End If
        ' Programmatic sort mode stops a header click from re-sorting the rows, which would
        ' separate the section headers and blank rows from the entries beneath them. Sorting can
        ' still be done from code.
        For i = 0 To grd.Columns.Count - 1
            grd.Columns(i).SortMode = DataGridViewColumnSortMode.Programmatic
        Next
    End Function
End Module
