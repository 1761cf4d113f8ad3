''' <summary>
''' Looks up a tube count from a second fixed table for shell diameters 10, 12 and 13.25, keyed by
''' passes and the TEMA P/S or U flags. It reads its inputs from the tubecounts form and shared
''' variables in the same way as TableC2_NT. It stores the result in the shared Nt_Count and returns
''' it.
''' </summary>
Module TubeCounting3

    Public Function TableC3_NT() As Integer
        Dim nt As Integer = 0

        ' As in TableC2_NT, CInt throws on empty or non-numeric pass text.
        Np_Count = CInt(tubecounts.TubePassesComboBox.Text)

        If USUnits_Count = True Then
            ' Read the shell ID from the combo box
            DS_Count = tubecounts.ShellIDComboBox.Text
        End If

        ' This table has no rows for the L or M flags, so those flags alone match nothing. When
        ' the P/S and U flags are both set, the U lines below overwrite any P/S result.
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1" Then Nt_Count = "52"
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1" Then Nt_Count = "80"

        If DS_Count = "13.25" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1" Then Nt_Count = "104"
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2" Then Nt_Count = "48"
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2" Then Nt_Count = "76"

        If DS_Count = "13.25" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2" Then Nt_Count = "90"
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4" Then Nt_Count = "44"
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4" Then Nt_Count = "66"

        If DS_Count = "13.25" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4" Then Nt_Count = "70"
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6" Then Nt_Count = "24"
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6" Then Nt_Count = "56"

        If DS_Count = "13.25" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6" Then Nt_Count = "80"

        ' TEMA_U has no 1-pass rows here either.
        If DS_Count = "10" And (TEMA_U_Count) And Np_Count = "2" Then Nt_Count = "52"
        If DS_Count = "12" And (TEMA_U_Count) And Np_Count = "2" Then Nt_Count = "78"
        If DS_Count = "13.25" And (TEMA_U_Count) And Np_Count = "2" Then Nt_Count = "96"

        If DS_Count = "10" And (TEMA_U_Count) And Np_Count = "4" Then Nt_Count = "44"
        If DS_Count = "12" And (TEMA_U_Count) And Np_Count = "4" Then Nt_Count = "72"
        If DS_Count = "13.25" And (TEMA_U_Count) And Np_Count = "4" Then Nt_Count = "92"

        If DS_Count = "10" And (TEMA_U_Count) And Np_Count = "6" Then Nt_Count = "32"
        If DS_Count = "12" And (TEMA_U_Count) And Np_Count = "6" Then Nt_Count = "70"
        If DS_Count = "13.25" And (TEMA_U_Count) And Np_Count = "6" Then Nt_Count = "90"

        ' With no match, the earlier Nt_Count is returned unchanged. For example, DS 13.25 with
        ' TEMA_U and 4 passes returns 92, while the same inputs with DS 10 return 44.
        nt = Nt_Count
        Return nt

    End Function


End Module
