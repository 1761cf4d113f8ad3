''' <summary>
''' Looks up a tube count from a second fixed table, driven by the same combo boxes and shared
''' variables as the other table lookup. The pass count is read from the tube-pass box, and the
''' diameter is read from the shell-ID box only in US-unit mode. Each If is checked in order, and a
''' matching row overwrites Nt_Count, which is returned as is, so an unmatched selection returns the
''' earlier value.
''' </summary>
Module TubeCounting5
    Function TableC5_NT() As Integer

        ' Overwritten by the Return at the end, so 0 is never the result.
        TableC5_NT = 0
        Np_Count = tubecounts.TubePassesComboBox.Text
        If USUnits_Count Then
            DS_Count = tubecounts.ShellIDComboBox.Text
        End If

        ' This table has no L/M rows and covers diameters 10, 12 and 13.25 only, so a diameter of
        ' 8 matches nothing. For example, DS 13.25 with 4 passes gives 52.
        If (DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1") Then
            Nt_Count = "30"
        End If

        If (DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1") Then
            Nt_Count = "52"
        End If

        If (DS_Count = "13.25" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1") Then
            Nt_Count = "61"
        End If

        If (DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2") Then
            Nt_Count = "30"
        End If

        If (DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2") Then
            Nt_Count = "48"
        End If

        If (DS_Count = "13.25" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2") Then
            Nt_Count = "56"
        End If

        If (DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4") Then
            Nt_Count = "16"
        End If

        If (DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4") Then
            Nt_Count = "42"
        End If

        If (DS_Count = "13.25" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4") Then
            Nt_Count = "52"
        End If

        If (DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6") Then
            Nt_Count = "18"
        End If

        If (DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6") Then
            Nt_Count = "24"
        End If

        If (DS_Count = "13.25" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6") Then
            Nt_Count = "50"
        End If


        ' As in the other table, U rows exist only for 2, 4 and 6 passes. If both a P/S flag and
        ' the U flag are set, the later U row replaces the P/S count. For example, DS 12 with 2
        ' passes gives 44 instead of 48.
        If (DS_Count = "10" And TEMA_U_Count And Np_Count = "2") Then
            Nt_Count = "30"
        End If

        If (DS_Count = "12" And TEMA_U_Count And Np_Count = "2") Then
            Nt_Count = "44"
        End If

        If (DS_Count = "13.25" And TEMA_U_Count And Np_Count = "2") Then
            Nt_Count = "60"
        End If

        If (DS_Count = "10" And TEMA_U_Count And Np_Count = "4") Then
            Nt_Count = "24"
        End If

        If (DS_Count = "12" And TEMA_U_Count And Np_Count = "4") Then
            Nt_Count = "40"
        End If
        If (DS_Count = "13.25" And TEMA_U_Count And Np_Count = "4") Then
            Nt_Count = "48"
        End If
        If (DS_Count = "10" And TEMA_U_Count And Np_Count = "6") Then
            Nt_Count = "12"
        End If
        If (DS_Count = "12" And TEMA_U_Count And Np_Count = "6") Then
            Nt_Count = "32"
        End If
        If (DS_Count = "13.25" And TEMA_U_Count And Np_Count = "6") Then
            Nt_Count = "44"
        End If

        ' Nt_Count is converted to the Integer return type here.
        Return Nt_Count

    End Function
End Module
