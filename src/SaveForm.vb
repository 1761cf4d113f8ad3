Public Class SaveForm

    Public Sub New()
        InitializeComponent()
        ' Parented before it is first shown: under Mono a parent first set in Load leaves a stray
        ' window that ends the program once this form is closed.
        MdiParent = SoftwareMainForm
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the open project's inputs, one "control name=value" line each, to name.IxdaVod
    ''' (design, from Design1Steps) or name.IxdaVor (rating, from rate), in Saved_Cases or in a
    ''' folder the user picks. The first line, SIOption, gives the unit system of the values.
    ''' savedmethod records where: 1 for Saved_Cases, 2 for the other folder.
    ''' </summary>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            If FileNameTextBox.Text = "" Then
                MsgBox("Please enter a file name under ID", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Dim FolderName, Ext As String
            Dim Method As Integer
            If Savefile1RadioButton.Checked = True Then
                FolderName = Application.StartupPath & "\Saved_Cases\"
                Method = 1
            Else
                If FolderBrowserDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                FolderName = FolderBrowserDialog1.SelectedPath & "\"
                Method = 2
            End If

            Dim Inputs As Control()
            If MyFileTypeIsDesign = True Then
                Ext = ".IxdaVod"
                Inputs = New Control() {StartupForm.SIOption, Design1Steps.S_FluidNameText, Design1Steps.S_PhaseCombo, Design1Steps.S_T1Text, Design1Steps.S_T2Text,
                    Design1Steps.S_FlowRateText, Design1Steps.S_FlowRateUnitCombo, Design1Steps.CalcShellsideFlowCheck,
                    Design1Steps.T_FluidNameText, Design1Steps.T_PhaseCombo, Design1Steps.T_T1Text, Design1Steps.T_T2Text,
                    Design1Steps.T_FlowRateText, Design1Steps.T_FlowRateUnitCombo,
                    Design1Steps.S_CpText, Design1Steps.S_KText, Design1Steps.S_ViscText, Design1Steps.S_DensityText, Design1Steps.S_FoulingText, Design1Steps.S_PMaxText,
                    Design1Steps.T_CpText, Design1Steps.T_KText, Design1Steps.T_ViscText, Design1Steps.T_DensityText, Design1Steps.T_FoulingText, Design1Steps.T_PMaxText,
                    Design1Steps.UassText, Design1Steps.ExchangerTypeCombo, Design1Steps.ShellPassesText, Design1Steps.TubePassesText, Design1Steps.DsText,
                    Design1Steps.ODText, Design1Steps.PtText, Design1Steps.LText, Design1Steps.BWGText, Design1Steps.TubeThicknessText,
                    Design1Steps.TubeArrangementCombo, Design1Steps.CounterCurrentFlowRadiobutton, Design1Steps.BaffleCutaCombobox, Design1Steps.TypeCombobox,
                    Design1Steps.MaterialConstructionTextbox, Design1Steps.MaterialThermalConductivityText}
            Else
                Ext = ".IxdaVor"
                Inputs = New Control() {StartupForm.SIOption, rate.HotFluidNameTextbox, rate.HShellSideRadiobutton, rate.flow_hot, rate.T1_hot, rate.HMaxPD,
                    rate.ColdNameTextbox, rate.flow_cold, rate.T1_cold, rate.CMaxPD,
                    rate.HSpecifHCapacityTextbox, rate.HThermalConductivityTextbox, rate.HViscocityTextbox, rate.HDensityTextbox, rate.HFoulingFactorTextbox,
                    rate.CSpecifHCapacityTextbox, rate.CThermalConductivityTextbox, rate.CViscocityTextbox, rate.CDensityTextbox, rate.CFoulingFactorTextbox,
                    rate.CounterCurrentRadiobutton, rate.DutyTextbox, rate.TubeMaterialTextbox, rate.ThermalConductivityTextbox,
                    rate.NumberofShellPassesTextbox, rate.NumberofTubePassesTextbox, rate.ExchangerTypeCombobox,
                    rate.T_ODTextbox, rate.T_PtTextbox, rate.T_LTextbox, rate.T_BWGTextbox, rate.T_TubeThicknessTextbox, rate.T_TubeArrangementTextbox,
                    rate.T_NoofTubesTextbox, rate.S_DSTextbox, rate.NumberofBafflesTextbox, rate.BaffleCutTextbox, rate.BaffleSpacingTextbox}
            End If

            Dim fileName As String = FolderName & FileNameTextBox.Text & Ext
            ' Asked before CreateText, which empties an existing file straight away.
            If System.IO.File.Exists(fileName) Then
                If MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Duplicate ID") = MsgBoxResult.No Then Exit Sub
            End If

            Dim st As System.IO.StreamWriter = System.IO.File.CreateText(fileName)
            ' Check boxes and radio buttons are written as True or False.
            For Each c As Control In Inputs
                If TypeOf c Is CheckBox Or TypeOf c Is RadioButton Then
                    st.WriteLine(c.Name & "=" & CObj(c).Checked)
                Else
                    st.WriteLine(c.Name & "=" & c.Text)
                End If
            Next
            st.Close()

            savedfilename = FileNameTextBox.Text & Ext
            savedpath = FolderName
            savedmethod = Method
            MsgBox("File Saved to " & vbNewLine & FolderName, MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
End Class
