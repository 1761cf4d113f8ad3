' Keeps a user library of fluid records, one text file per ID named ID.fluid, in the UserDB\Fluids
' folder under the startup path. Loading, saving and deleting each refill ListBox1 with the file
' names found in that folder. Picking an entry reads its file back into the fields in the same
' fifteen-line order that AddButton_Click writes. The SI/US radio buttons set the shared unit
' flags in GlobalModule and refresh every unit label from units. Most errors are shown in a
' message box or passed over.
Imports System.IO

Public Class User_Fluids

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub User_Fluids_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With Resume Next, a missing folder makes GetFiles and the loop fail quietly, so the list
        ' stays empty but the unit option below is still applied.
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        ListBox1.Items.Clear()
        Dim pdpath As String = Application.StartupPath & "\UserDB\Fluids\"
        Dim mySourcepdpath As New DirectoryInfo(pdpath)
        Dim myFilepd As FileInfo() = mySourcepdpath.GetFiles("*.fluid")
        Dim myFilepf As FileInfo
        Dim pdpathlooker As String = Application.StartupPath & "\UserDB\Fluids\"
        Dim IDResult As String
        ' Entries keep the full file name with its extension, such as "Water.fluid", which delete
        ' and selection use directly as the file name.
        For Each myFilepf In myFilepd
            IDResult = myFilepf.Name
            ListBox1.Items.Add(IDResult)
        Next

        ' Checking a radio button raises its CheckedChanged handler, which sets the shared flags
        ' and unit labels; when neither flag is set, SI is the fallback.
        If GlobalModule.SIUnit = True Then
            OptionSIRadiobutton.Checked = True
        Else
            If GlobalModule.USUnit = True Then
                OptionUSRadiobutton.Checked = True
            Else
                OptionSIRadiobutton.Checked = True
            End If
        End If
    End Sub

    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        On Error GoTo SaveFailed
        ' The ID is used as the file name exactly as typed, so an ID of "Water" gives
        ' StartupPath\UserDB\Fluids\Water.fluid.
        If IDtxtFields.Text = vbNullString Or IDtxtFields.Text = "" Then
            MsgBox("Please enter a file name under ID", MsgBoxStyle.Critical, "Error")
        Else
            Dim defaultFluidDatapath As String = Application.StartupPath & "\UserDB\Fluids\"
            Dim defpath_file As String = Nothing
            defpath_file = ".fluid"
            Dim filedefaultFluidData As String = defaultFluidDatapath & IDtxtFields.Text & defpath_file

            If File.Exists(filedefaultFluidData) Then
                Dim idmesg As MsgBoxResult = MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Duplicate ID")
                ' vbNo has the same value as MsgBoxResult.No, so answering No leaves the existing
                ' file untouched.
                If idmesg = vbNo Then
                    Exit Sub
                End If
            End If
            ' CreateText replaces any existing content, so an overwrite keeps none of the old
            ' record.
            Dim fileDefaultFluidData_ As StreamWriter = File.CreateText(filedefaultFluidData)
            fileDefaultFluidData_.WriteLine(IDtxtFields.Text)
            ' Booleans are written as "True" or "False", and the loader compares against "True";
            ' the fifteen lines must stay in this exact order to match
            ' ListBox1_SelectedIndexChanged.
            fileDefaultFluidData_.WriteLine(OptionSIRadiobutton.Checked)
            fileDefaultFluidData_.WriteLine(OptionUSRadiobutton.Checked)
            fileDefaultFluidData_.WriteLine(PhysicalStateComboBox.Text)
            fileDefaultFluidData_.WriteLine(InletTemptxtFields.Text)
            fileDefaultFluidData_.WriteLine(SpecificHeattxtFields.Text)
            fileDefaultFluidData_.WriteLine(ViscocitytxtFields.Text)
            fileDefaultFluidData_.WriteLine(DensitytxtFields.Text)
            fileDefaultFluidData_.WriteLine(FoulingFactortxtFields.Text)
            fileDefaultFluidData_.WriteLine(NametxtFields.Text)
            fileDefaultFluidData_.WriteLine(OutletTemptxtFields.Text)
            fileDefaultFluidData_.WriteLine(ThermalConductivitytxtFields.Text)
            fileDefaultFluidData_.WriteLine(ViscocityWalltxtFields.Text)
            fileDefaultFluidData_.WriteLine(PrandtlNotxtFields.Text)
            fileDefaultFluidData_.WriteLine(SpecificEnthalpytxtFields.Text)
            fileDefaultFluidData_.Close()
            ' The list is rebuilt from the folder rather than appended to, so an overwritten ID
            ' does not appear twice.
            ListBox1.Items.Clear()
            Dim pdpath As String = Application.StartupPath & "\UserDB\Fluids\"
            Dim mySourcepdpath As New DirectoryInfo(pdpath)
            Dim myFilepd As FileInfo() = mySourcepdpath.GetFiles("*.fluid")
            Dim myFilepf As FileInfo
            Dim pdpathlooker As String = Application.StartupPath & "\UserDB\Fluids\"
            Dim IDResult As String
            For Each myFilepf In myFilepd
                IDResult = myFilepf.Name
                ListBox1.Items.Add(IDResult)
            Next
        End If
        ' This keeps the success path from falling into the SaveFailed handler below.
        Exit Sub
SaveFailed:
        MsgBox("The record could not be saved: " & Err.Description, MsgBoxStyle.Critical, "Error")
    End Sub

    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
        Try
            ' SelectedIndex is -1 when nothing is selected, so there is no file name to delete.
            If (ListBox1.SelectedIndex = -1) Then
                MsgBox("Please select a Tube ID to delete", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Dim selectedItemTube As String = CStr(ListBox1.SelectedItem)
            Dim deleteMsg As MsgBoxResult = MsgBox("Are you sure you want to delete the selected ID?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If deleteMsg = MsgBoxResult.Yes Then
                ' The list entry already holds the extension, so none is appended here.
                File.Delete(Application.StartupPath + "\UserDB\Fluids\" + selectedItemTube)
                ' The list is refilled from disk so that it shows what is left in the folder.
                ListBox1.Items.Clear()
                Dim pdpath As String = Application.StartupPath & "\UserDB\Fluids\"
                Dim mySourcepdpath As New DirectoryInfo(pdpath)
                Dim myFilepd As FileInfo() = mySourcepdpath.GetFiles("*.fluid")
                Dim myFilepf As FileInfo
                Dim pdpathlooker As String = Application.StartupPath & "\UserDB\Fluids\"
                Dim IDResult As String
                For Each myFilepf In myFilepd
                    IDResult = myFilepf.Name
                    ListBox1.Items.Add(IDResult)
                Next
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("The record could not be deleted: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' If the file cannot be opened, Resume Next skips the assignment, the reader stays
        ' Nothing, and the next check exits.
        On Error Resume Next
        If ListBox1.SelectedIndex = -1 Then
            Exit Sub
        End If
        Dim currentDir As String = Application.StartupPath
        Dim selectedFluidID As String = CStr(ListBox1.SelectedItem)
        Dim readFluidData_File As StreamReader = File.OpenText(currentDir & "\UserDB\Fluids\" & selectedFluidID)
        If readFluidData_File Is Nothing Then Exit Sub
        ' Each pass reads one fifteen-line block. A longer file overwrites the fields with the
        ' next block, and in a shorter file the missing lines come back as Nothing, which clears
        ' those fields.
        Do While readFluidData_File.Peek <> -1
            IDtxtFields.Text = readFluidData_File.ReadLine
            Dim ReSISUnit_ As String = readFluidData_File.ReadLine
            ' Only "True" changes the radio buttons. If both lines read "False", the current unit
            ' choice stays. Setting Checked raises the CheckedChanged handlers, so the unit labels
            ' and GlobalModule flags follow the loaded record.
            If ReSISUnit_ = "True" Then
                OptionSIRadiobutton.Checked = True
                OptionUSRadiobutton.Checked = False
            End If
            Dim ReUSUnit_ As String = readFluidData_File.ReadLine
            If ReUSUnit_ = "True" Then
                OptionSIRadiobutton.Checked = False
                OptionUSRadiobutton.Checked = True
            End If
            PhysicalStateComboBox.Text = readFluidData_File.ReadLine
            InletTemptxtFields.Text = readFluidData_File.ReadLine
            SpecificHeattxtFields.Text = readFluidData_File.ReadLine
            ViscocitytxtFields.Text = readFluidData_File.ReadLine
            DensitytxtFields.Text = readFluidData_File.ReadLine
            FoulingFactortxtFields.Text = readFluidData_File.ReadLine
            NametxtFields.Text = readFluidData_File.ReadLine
            OutletTemptxtFields.Text = readFluidData_File.ReadLine
            ThermalConductivitytxtFields.Text = readFluidData_File.ReadLine
            ViscocityWalltxtFields.Text = readFluidData_File.ReadLine
            PrandtlNotxtFields.Text = readFluidData_File.ReadLine
            SpecificEnthalpytxtFields.Text = readFluidData_File.ReadLine
        Loop
        readFluidData_File.Close()
    End Sub

    ''' <summary>
    ''' Only the text boxes are cleared; the unit option and PhysicalStateComboBox keep their
    ''' values.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        IDtxtFields.Clear()
        InletTemptxtFields.Clear()
        SpecificHeattxtFields.Clear()
        ViscocitytxtFields.Clear()
        DensitytxtFields.Clear()
        FoulingFactortxtFields.Clear()
        NametxtFields.Clear()
        OutletTemptxtFields.Clear()
        ThermalConductivitytxtFields.Clear()
        ViscocityWalltxtFields.Clear()
        PrandtlNotxtFields.Clear()
        SpecificEnthalpytxtFields.Clear()
    End Sub

    Private Sub OptionSIRadiobutton_CheckedChanged(sender As Object, e As EventArgs) Handles OptionSIRadiobutton.CheckedChanged
        ' Any exception ends the update silently, which can leave some labels unchanged.
        Try
            GlobalModule.SIUnit = True
            GlobalModule.USUnit = False
            ' Measurement_Units is called after the flags change and before any unit string is
            ' read from units.
            units.Measurement_Units()
            ' The temperature unit comes from whichever selection flag is set, checking
            ' TemperatureUnit1Selected first; if neither is set it falls back to TemperatureUnit1.
            If GlobalModule.TemperatureUnit1Selected = True Then
                InletTempUnitLabel.Text = units.TemperatureUnit1
                OutletTempUnitLabel.Text = units.TemperatureUnit1
            Else
                If GlobalModule.TemperatureUnit2Selected = True Then
                    InletTempUnitLabel.Text = units.TemperatureUnit2
                    OutletTempUnitLabel.Text = units.TemperatureUnit2
                Else
                    InletTempUnitLabel.Text = units.TemperatureUnit1
                    OutletTempUnitLabel.Text = units.TemperatureUnit1
                End If
            End If
            SpecificHeatUnitLabel.Text = units.SpecificHeatCapacityUnit
            ViscocityUnitLabel.Text = units.ViscocityUnit
            DensityUnitLabel.Text = units.DensityUnit
            FoulingFactorUnitLabel.Text = units.FoulingFactorUnit
            ThermalConductivityUnitLabel.Text = units.ThermalConductivityUnit
            ' Wall viscosity uses the same unit as bulk viscosity.
            ViscocityWallUnitLabel.Text = units.ViscocityUnit
            SpecificEnthalppyUnitLabel.Text = units.SpecificEnthalpyUnit
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OptionUSRadiobutton_CheckedChanged(sender As Object, e As EventArgs) Handles OptionUSRadiobutton.CheckedChanged
        Try
            GlobalModule.SIUnit = False
            GlobalModule.USUnit = True
            units.Measurement_Units()
            ' The US branch always shows TemperatureUnit1 and does not read the temperature
            ' selection flags.
            InletTempUnitLabel.Text = units.TemperatureUnit1
            OutletTempUnitLabel.Text = units.TemperatureUnit1
            SpecificHeatUnitLabel.Text = units.SpecificHeatCapacityUnit
            ViscocityUnitLabel.Text = units.ViscocityUnit
            DensityUnitLabel.Text = units.DensityUnit
            FoulingFactorUnitLabel.Text = units.FoulingFactorUnit
            ThermalConductivityUnitLabel.Text = units.ThermalConductivityUnit
            ViscocityWallUnitLabel.Text = units.ViscocityUnit
            SpecificEnthalppyUnitLabel.Text = units.SpecificEnthalpyUnit
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LoadDesignModeButton_Click(sender As Object, e As EventArgs) Handles LoadDesignModeButton.Click
        On Error Resume Next
        ' This button only shows an information box.
        MsgBox("This feature is not available in this Demo version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub

    Private Sub LoadRatingModeButton_Click(sender As Object, e As EventArgs) Handles LoadRatingModeButton.Click
        On Error Resume Next
        ' This button only shows an information box, the same as LoadDesignModeButton.
        MsgBox("This feature is not available in this Demo version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        On Error Resume Next
        With ListBox1
            ' The selection is cleared first, so a search with no match leaves nothing selected.
            ' The selection handler returns early on -1.
            .SelectedIndex = -1
            If (TextBox7.Text <> "") Then
                For Each ListBoxitem As String In .Items
                    ' The match ignores case and adds ".fluid" to the search text, so typing
                    ' "water" selects "Water.fluid". Setting SelectedItem raises
                    ' SelectedIndexChanged, which loads that record into the fields.
                    If (ListBoxitem.ToLower = TextBox7.Text.ToLower & ".fluid") Then
                        .SelectedItem = ListBoxitem
                        Exit For
                    End If
                Next
            End If
        End With
    End Sub
End Class
