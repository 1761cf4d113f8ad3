''' <summary>
''' Looks up a tube count for a 30 or 60 degree layout from the shell diameter, the TEMA bundle type
''' flags and the number of tube passes, all held in shared module-level variables. It reads the
''' pass count from the form's pass list, and in US units also the shell ID, then runs a flat series
''' of independent If tests that each compare those values as exact text. A matching row writes
''' Nt_Count, and the function returns that value as an Integer.
''' </summary>
Module TubeCounting7
    'Table C-7: Tube Count (Nt) for 30 Degree & 60 degree Side Layout
    Public Function TableC7_NT() As Integer
        Dim Ct As Integer
        Ct = 0


        ' Pass counts are compared as strings, so only exact text such as "2" or "6" matches a
        ' row.
        Np_Count = tubecounts.TubePassesComboBox.Text

        ' As in table C-6, DS_Count comes from the shell ID list only in US units.
        If USUnits_Count Then DS_Count = tubecounts.ShellIDComboBox.Text


        ' Every If below is tested, not just the first match, so if an S or P flag and
        ' TEMA_U_Count are both set, the later U rows overwrite the value. For example, DS "12"
        ' with TEMA P and 2 passes gives 28.
        If DS_Count = "8" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "1" Then
            Nt_Count = "12"
        End If
        If DS_Count = "10" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "1" Then
            Nt_Count = "21"
        End If
        If DS_Count = "12" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "1" Then
            Nt_Count = "29"
        End If

        If DS_Count = "8" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "2" Then
            Nt_Count = "12"
        End If
        If DS_Count = "10" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "2" Then
            Nt_Count = "12"
        End If
        If DS_Count = "12" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "2" Then
            Nt_Count = "28"
        End If

        If DS_Count = "8" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "4" Then
            Nt_Count = "4"
        End If
        If DS_Count = "10" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "4" Then
            Nt_Count = "8"
        End If
        If DS_Count = "12" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "4" Then
            Nt_Count = "16"
        End If

        If DS_Count = "10" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "6" Then
            Nt_Count = "12"
        End If
        If DS_Count = "12" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "6" Then
            Nt_Count = "18"

        End If
        ' 13.25 has a row only for 6 passes, so other pass counts for it match nothing.
        If DS_Count = "13.25" And (TEMA_S_Count Or TEMA_P_Count) And Np_Count = "6" Then
            Nt_Count = "24"

        End If

        ' TEMA U (U-tube bundle): 2, 4 and 6 passes only.
        If DS_Count = "8" And TEMA_U_Count And Np_Count = "2" Then
            Nt_Count = "4"
        End If
        If DS_Count = "10" And TEMA_U_Count And Np_Count = "2" Then
            Nt_Count = "12"
        End If
        If DS_Count = "12" And TEMA_U_Count And Np_Count = "2" Then
            Nt_Count = "26"
        End If

        If DS_Count = "8" And TEMA_U_Count And Np_Count = "4" Then
            Nt_Count = "4"
        End If
        If DS_Count = "10" And TEMA_U_Count And Np_Count = "4" Then
            Nt_Count = "8"
        End If
        If DS_Count = "12" And TEMA_U_Count And Np_Count = "4" Then
            Nt_Count = "20"
        End If

        If DS_Count = "8" And TEMA_U_Count And Np_Count = "6" Then
            Nt_Count = "6"
        End If
        If DS_Count = "10" And TEMA_U_Count And Np_Count = "6" Then
            Nt_Count = "12"
        End If
        If DS_Count = "12" And TEMA_U_Count And Np_Count = "6" Then
            Nt_Count = "12"
        End If

        ' When no row matches, Nt_Count keeps whatever it held before this call, and that earlier
        ' value is what gets converted and returned.
        Ct = Nt_Count
        Return Ct
    End Function
End Module
