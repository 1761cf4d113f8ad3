''' <summary>
''' Looks up a tube count from a fixed table keyed by shell diameter, tube-pass count and which TEMA
''' flag group is set. The pass count always comes from the tube-pass combo box, and the diameter
''' comes from the shell-ID combo box only in US-unit mode. Every If below is tested in order, and a
''' matching row writes its count into the shared Nt_Count, which the function then returns. If no
''' row matches, Nt_Count keeps whatever value it already had.
''' </summary>
Module TubeCounting4

    Function TableC4_NT() As Integer

        ' The 0 here does not survive, because the last line always assigns Nt_Count to the
        ' function result.
        TableC4_NT = 0
        Np_Count = tubecounts.TubePassesComboBox.Text
        ' Outside US-unit mode DS_Count is not read here, so it must already hold a diameter
        ' matching one of the listed values for any row to apply.
        If USUnits_Count Then
            DS_Count = tubecounts.ShellIDComboBox.Text
        End If

        ' L/M group rows cover diameters 8, 10 and 12 at 1, 2, 4 and 6 passes. For example, DS 10
        ' with 2 passes gives 66.
        If (DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "1") Then
            Nt_Count = "42"
        End If

        If (DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "1") Then
            Nt_Count = "73"
        End If

        If (DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "1") Then
            Nt_Count = "109"
        End If

        If (DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "2") Then
            Nt_Count = "40"
        End If

        If (DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "2") Then
            Nt_Count = "66"
        End If

        If (DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "2") Then
            Nt_Count = "102"
        End If

        If (DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "4") Then
            Nt_Count = "26"
        End If

        If (DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "4") Then
            Nt_Count = "52"
        End If

        If (DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "4") Then
            Nt_Count = "88"
        End If

        If (DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "6") Then
            Nt_Count = "24"
        End If

        If (DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "6") Then
            Nt_Count = "44"
        End If

        If (DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "6") Then
            Nt_Count = "80"
        End If

        ' P/S group rows. Because every If runs, if both an L/M flag and a P/S flag are true, the
        ' P/S row wins by being assigned later. For example, DS 8 with 1 pass gives 31 rather than
        ' 42.
        If (DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1") Then
            Nt_Count = "31"
        End If

        If (DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1") Then
            Nt_Count = "56"
        End If

        If (DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1") Then
            Nt_Count = "88"
        End If

        ' Only the P/S group has a 13.25 row in this table, and only for 1 pass.
        If (DS_Count = "13.25" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1") Then
            Nt_Count = "121"
        End If

        If (DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2") Then
            Nt_Count = "26"
        End If

        If (DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2") Then
            Nt_Count = "48"
        End If

        If (DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2") Then
            Nt_Count = "78"
        End If

        If (DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4") Then
            Nt_Count = "16"
        End If

        If (DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4") Then
            Nt_Count = "42"
        End If

        If (DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4") Then
            Nt_Count = "62"
        End If

        If (DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6") Then
            Nt_Count = "12"
        End If

        If (DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6") Then
            Nt_Count = "40"
        End If

        If (DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6") Then
            Nt_Count = "68"
        End If

        ' U group rows start at 2 passes, so a U selection with 1 pass matches nothing and leaves
        ' Nt_Count unchanged. For example, DS 12 with 4 passes gives 76.
        If (DS_Count = "8" And TEMA_U_Count And Np_Count = "2") Then
            Nt_Count = "32"
        End If

        If (DS_Count = "10" And TEMA_U_Count And Np_Count = "2") Then
            Nt_Count = "52"
        End If

        If (DS_Count = "12" And TEMA_U_Count And Np_Count = "2") Then
            Nt_Count = "84"
        End If

        If (DS_Count = "8" And TEMA_U_Count And Np_Count = "4") Then
            Nt_Count = "24"
        End If

        If (DS_Count = "10" And TEMA_U_Count And Np_Count = "4") Then
            Nt_Count = "48"
        End If

        If (DS_Count = "12" And TEMA_U_Count And Np_Count = "4") Then
            Nt_Count = "76"
        End If

        If (DS_Count = "8" And TEMA_U_Count And Np_Count = "6") Then
            Nt_Count = "24"
        End If

        If (DS_Count = "10" And TEMA_U_Count And Np_Count = "6") Then
            Nt_Count = "40"
        End If

        If (DS_Count = "12" And TEMA_U_Count And Np_Count = "6") Then
            Nt_Count = "74"
        End If

        ' The count text in Nt_Count is converted to Integer on return. If nothing matched, this
        ' is the value left by an earlier lookup.
        TableC4_NT = Nt_Count
    End Function

End Module
