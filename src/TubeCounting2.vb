''' <summary>
''' Looks up a tube count from a fixed table keyed by shell diameter, tube passes and a group of
''' TEMA flags. The pass count is read from the tubecounts form, and under US units the shell
''' diameter is read from it too. The diameter and the flags come from shared module-level
''' variables. The result is written to the shared Nt_Count and then returned as an Integer, so
''' callers can read either.
''' </summary>
Module TubeCounting2

    Public Function TableC2_NT() As Integer
        Dim nt As Integer = 0
    
        ' CInt throws if the combo box text is empty or not numeric, so a pass count must be
        ' selected before calling.
        Np_Count = CInt(tubecounts.TubePassesComboBox.Text)

        ' When US units are off, DS_Count is not read here and keeps whatever value was set
        ' elsewhere before the call.
        If USUnits_Count = True Then
            ' Read the shell ID from the combo box
            DS_Count = tubecounts.ShellIDComboBox.Text
        End If

        ' Every If runs on its own with no Else, so if flags from more than one group are set, the
        ' last matching line wins. For example, with TEMA_L and TEMA_S both set, DS 8 and 1 pass,
        ' Nt_Count ends as 34, not 64. Diameters match only the exact values 8, 10 and 12.
        If DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "1" Then Nt_Count = "64"
        If DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "1" Then Nt_Count = "85"
        If DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "1" Then Nt_Count = "122"

        If DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "2" Then Nt_Count = "48"
        If DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "2" Then Nt_Count = "72"
        If DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "2" Then Nt_Count = "114"

        If DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "4" Then Nt_Count = "34"
        If DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "4" Then Nt_Count = "52"
        If DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "4" Then Nt_Count = "94"

        If DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "6" Then Nt_Count = "24"
        If DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "6" Then Nt_Count = "50"
        If DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "6" Then Nt_Count = "96"

        If DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1" Then Nt_Count = "34"
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1" Then Nt_Count = "60"
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1" Then Nt_Count = "109"

        If DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2" Then Nt_Count = "32"
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2" Then Nt_Count = "62"
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2" Then Nt_Count = "98"

        If DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4" Then Nt_Count = "16"
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4" Then Nt_Count = "52"
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4" Then Nt_Count = "78"

        If DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6" Then Nt_Count = "18"
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6" Then Nt_Count = "44"
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6" Then Nt_Count = "68"

        ' The TEMA_U rows cover only 2, 4 and 6 passes. With TEMA_U alone and 1 pass, nothing here
        ' changes Nt_Count.
        If DS_Count = "8" And (TEMA_U_Count) And Np_Count = "2" Then Nt_Count = "32"
        If DS_Count = "10" And (TEMA_U_Count) And Np_Count = "2" Then Nt_Count = "64"
        If DS_Count = "12" And (TEMA_U_Count) And Np_Count = "2" Then Nt_Count = "98"

        If DS_Count = "8" And (TEMA_U_Count) And Np_Count = "4" Then Nt_Count = "24"
        If DS_Count = "10" And (TEMA_U_Count) And Np_Count = "4" Then Nt_Count = "52"
        If DS_Count = "12" And (TEMA_U_Count) And Np_Count = "4" Then Nt_Count = "88"

        If DS_Count = "8" And (TEMA_U_Count) And Np_Count = "6" Then Nt_Count = "24"
        If DS_Count = "10" And (TEMA_U_Count) And Np_Count = "6" Then Nt_Count = "52"
        If DS_Count = "12" And (TEMA_U_Count) And Np_Count = "6" Then Nt_Count = "78"

        ' Nt_Count is never reset at the start, so when no row matches, the count left from an
        ' earlier lookup is returned. For example, DS 10 with TEMA_U and 4 passes gives 52.
        nt = Nt_Count
        Return nt


    End Function


End Module
