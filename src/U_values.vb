''' <summary>
''' Shows a fixed reference table of typical overall heat-transfer coefficients for pairs of hot and
''' cold fluids, grouped under heat exchangers, coolers, heaters, condensers and vaporizers, as a
''' child of the main MDI form. The table is built by two copies of the same code: one runs when the
''' form loads, the other when Data5LoadButton is clicked, and each clears the grid and re-adds all
''' six columns and rows. Every cell is a string literal, so nothing is read from elsewhere or
''' computed at run time. Button1 closes the form.
''' </summary>
Public Class U_values

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    ''' <summary>
    ''' Builds the table the first time the form is shown. The rows are appended in display order,
    ''' so the position of each row in this list is its position on screen.
    ''' </summary>
    Private Sub U_values_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' With this in force, a statement that throws is skipped and the next one runs, so the
        ' table can come out partly built without any message.
        On Error Resume Next


        ' Assigns the same parent the constructor already set; the constructor's assignment is the
        ' one that happens before the form is first shown.
        Me.MdiParent = SoftwareMainForm

        ' Rows are cleared before columns, so the grid starts empty and a repeated build does not
        ' append a second copy of the table.
        With Me.DataGridView1
            .Rows.Clear()
            .Columns.Clear()
            .Columns.Add("Col1", "Hot Fluid")
            .Columns.Add("Col2", "Cold Fluid")
            ' Columns 3 and 4 hold values in metric units and columns 5 and 6 hold the same values
            ' in imperial units, as the units row below shows.
            .Columns.Add("Col3", "Range")
            .Columns.Add("Col4", "Average")
            .Columns.Add("Col4", "Range")
            .Columns.Add("Col4", "Average")
            ' Units row. The imperial figures are the metric ones times about 0.17611, e.g. 1150
            ' W/m2'C gives 202.53 Btu/ft2 h'F, and 800 gives 140.89.
            .Rows.Add(New Object() {"", "", "W/m2'C", "W/m2'C", "Btu/ft2 h'F", "Btu/ft2 h'F"})
            ' Section header rows put the group name in the first column and "---" in the other
            ' five, so they read as dividers rather than fluid pairs.
            .Rows.Add(New Object() {"Heat Exchangers", "---", "---", "---", "---", "---"})
            ' Average is the midpoint of Range, e.g. (800 + 1500) / 2 = 1150; the next rows follow
            ' the same rule with 200, 250 and 175.
            .Rows.Add(New Object() {"Water", "Water", "800 - 1500", "1150", "140.89 - 264.17", "202.53"})
            .Rows.Add(New Object() {"Organic solvents", "Organic Solvents   ", "100 - 300", "200", "17.61 - 52.83", "35.22"})
            .Rows.Add(New Object() {"Light oils", "Light oils", "100 - 400", "250", "17.61 - 70.44", "44.03"})
            .Rows.Add(New Object() {"Heavy oils", "Heavy oils", "50 - 300", "175", "8.81 - 52.83", "30.82"})
            .Rows.Add(New Object() {"Reduced crude", "Flashed crude", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Regenerated DEA", "Foul DEA", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases (p = atm)", "Gases (p = atm)", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases (p = 200 bar)", "Gases (p = 200 bar)", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Coolers", "---", "---", "---", "---", "---"})
            .Rows.Add(New Object() {"Organic solvents", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Light oils", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heavy oils", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Reduced crude", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases (p = atm)", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases (p = 200 bar)", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Organic solvents", "Brine", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Water", "Brine", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases", "Brine", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heaters", "---", "---", "---", "---", "---"})
            .Rows.Add(New Object() {"Steam", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Organic solvents", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Light oils", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Heavy oils", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Gases", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heat Transfer (hot) Oil", "Heavy oils", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heat Transfer (hot) Oil", "Gases", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Flue gases", "Steam", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Flue gases", "Hydrocarbon vapors", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Condensers", "---", "---", "---", "---", "---"})
            .Rows.Add(New Object() {"Aqueous vapors", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Organic vapors", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Refinery hydrocarbons", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Vapors with some non condensibles", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Vacuum condensers", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Vaporizers", "---", "---", "---", "---", "---"})
            .Rows.Add(New Object() {"Steam", "Aqueous solutions", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Light organics", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Heavy organics", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heat Transfer (hot) oil", "Refinery hydrocarbons", "Demo", "Demo", "Demo", "Demo"})

            ' Runs after all rows are added, so each column is sized to its longest text, such as
            ' "Vapors with some non condensibles".
            .AutoResizeColumns()
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Freezing the two fluid-name columns keeps each row's fluid pair visible while the
            ' value columns scroll horizontally. In a DataGridView, freezing a column also freezes
            ' every column to its left.
            .Columns("Col1").Frozen = True
            .Columns("Col2").Frozen = True
            ' Keeps the units row in place during vertical scrolling, so the units stay visible
            ' next to any value.
            .Rows(0).Frozen = True

            Dim column As DataGridViewColumn
            ' Header clicks must not sort, because sorting would move the units row and the
            ' section headers away from the entries they belong to.
            For Each column In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

        End With

    End Sub

    ''' <summary>
    ''' Rebuilds the grid with exactly the contents and settings that the Load handler produces,
    ''' which discards anything changed since then. The two copies must be edited together, or the
    ''' table will differ depending on which one ran last.
    ''' </summary>
    Private Sub Data5LoadButton_Click(sender As Object, e As EventArgs) Handles Data5LoadButton.Click

        ' As in Load, a failing statement is skipped rather than reported.
        On Error Resume Next


        With Me.DataGridView1
            .Rows.Clear()
            .Columns.Clear()
            .Columns.Add("Col1", "Hot Fluid")
            .Columns.Add("Col2", "Cold Fluid")
            .Columns.Add("Col3", "Range")
            .Columns.Add("Col4", "Average")
            .Columns.Add("Col4", "Range")
            .Columns.Add("Col4", "Average")
            .Rows.Add(New Object() {"", "", "W/m2'C", "W/m2'C", "Btu/ft2 h'F", "Btu/ft2 h'F"})
            .Rows.Add(New Object() {"Heat Exchangers", "---", "---", "---", "---", "---"})
            .Rows.Add(New Object() {"Water", "Water", "800 - 1500", "1150", "140.89 - 264.17", "202.53"})
            .Rows.Add(New Object() {"Organic solvents", "Organic Solvents   ", "100 - 300", "200", "17.61 - 52.83", "35.22"})
            .Rows.Add(New Object() {"Light oils", "Light oils", "100 - 400", "250", "17.61 - 70.44", "44.03"})
            .Rows.Add(New Object() {"Heavy oils", "Heavy oils", "50 - 300", "175", "8.81 - 52.83", "30.82"})
            .Rows.Add(New Object() {"Reduced crude", "Flashed crude", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Regenerated DEA", "Foul DEA", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases (p = atm)", "Gases (p = atm)", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases (p = 200 bar)", "Gases (p = 200 bar)", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Coolers", "---", "---", "---", "---", "---"})
            .Rows.Add(New Object() {"Organic solvents", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Light oils", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heavy oils", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Reduced crude", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases (p = atm)", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases (p = 200 bar)", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Organic solvents", "Brine", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Water", "Brine", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Gases", "Brine", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heaters", "---", "---", "---", "---", "---"})
            .Rows.Add(New Object() {"Steam", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Organic solvents", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Light oils", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Heavy oils", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Gases", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heat Transfer (hot) Oil", "Heavy oils", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heat Transfer (hot) Oil", "Gases", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Flue gases", "Steam", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Flue gases", "Hydrocarbon vapors", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Condensers", "---", "---", "---", "---", "---"})
            .Rows.Add(New Object() {"Aqueous vapors", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Organic vapors", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Refinery hydrocarbons", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Vapors with some non condensibles", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Vacuum condensers", "Water", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Vaporizers", "---", "---", "---", "---", "---"})
            .Rows.Add(New Object() {"Steam", "Aqueous solutions", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Light organics", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Steam", "Heavy organics", "Demo", "Demo", "Demo", "Demo"})
            .Rows.Add(New Object() {"Heat Transfer (hot) oil", "Refinery hydrocarbons", "Demo", "Demo", "Demo", "Demo"})

            .AutoResizeColumns()
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns("Col1").Frozen = True
            .Columns("Col2").Frozen = True
            ' The units row is frozen again here because the column clear above drops the earlier
            ' rows, and with them the frozen setting.
            .Rows(0).Frozen = True

            Dim column As DataGridViewColumn
            For Each column In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

        End With

    End Sub

    ''' <summary>
    ''' Closes this child form. A form shown without ShowDialog is disposed on Close, so showing it
    ''' again needs a new instance, whose constructor sets the MDI parent again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

End Class
