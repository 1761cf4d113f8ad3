''' <summary>
''' Looks up a tube count from a fixed table keyed by shell size (8, 10 or 12), number of tube
''' passes (1, 2, 4 or 6) and which layout flag is set. It reads the current pass count, and the
''' shell size in US units, from the tubecounts form, writes the matching entry into the shared
''' Nt_Count, and returns that value as an Integer. Every check is a separate If, so each one is
''' tested on every call.
''' </summary>
Module TubeCounting6
    'Table C-6: Tube Count (Nt) for 90 Degree TEMA L and TEMA P Layout
    Public Function TableC6_NT() As Integer
        Dim Ct As Integer
        Ct = 0

        ' The pass count is compared as text, so it must read exactly "1", "2", "4" or "6" for any
        ' row to match.
        Np_Count = tubecounts.TubePassesComboBox.Text

        ' The shell size is refreshed from the form only when USUnits_Count is set; otherwise
        ' DS_Count keeps whatever value it already held when the function was called.
        If USUnits_Count Then DS_Count = tubecounts.ShellIDComboBox.Text

        ' The L/M rows run first and the P/S and U rows after, so if more than one layout flag is
        ' true the last match wins. For example, with both L and P set, size "8" and one pass, 27
        ' is overwritten by 18.
        If DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "1" Then
            Nt_Count = "27"
        End If
        If DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "1" Then
            Nt_Count = "42"
        End If
        If DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "1" Then
            Nt_Count = "64"
        End If

        If DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "2" Then
            Nt_Count = "26"
        End If
        If DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "2" Then
            Nt_Count = "40"
        End If
        If DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "2" Then
            Nt_Count = "66"
        End If

        If DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "4" Then
            Nt_Count = "8"
        End If
        If DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "4" Then
            Nt_Count = "34"
        End If
        If DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "4" Then
            Nt_Count = "52"
        End If

        If DS_Count = "8" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "6" Then
            Nt_Count = "12"
        End If
        If DS_Count = "10" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "6" Then
            Nt_Count = "24"
        End If
        If DS_Count = "12" And (TEMA_L_Count Or TEMA_M_Count) And Np_Count = "6" Then
            Nt_Count = "44"
        End If

        If DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1" Then
            Nt_Count = "18"
        End If
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1" Then
            Nt_Count = "33"
        End If
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "1" Then
            Nt_Count = "51"
        End If

        If DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2" Then
            Nt_Count = "14"
        End If
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2" Then
            Nt_Count = "28"
        End If
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "2" Then
            Nt_Count = "48"
        End If

        If DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4" Then
            Nt_Count = "8"
        End If
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4" Then
            Nt_Count = "16"
        End If
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "4" Then
            Nt_Count = "42"
        End If

        If DS_Count = "8" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6" Then
            Nt_Count = "12"
        End If
        If DS_Count = "10" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6" Then
            Nt_Count = "18"
        End If
        If DS_Count = "12" And (TEMA_P_Count Or TEMA_S_Count) And Np_Count = "6" Then
            Nt_Count = "44"
        End If

        ' U rows cover only 2, 4 and 6 passes; with U set and one pass, no U row assigns Nt_Count.
        If DS_Count = "8" And TEMA_U_Count And Np_Count = "2" Then
            Nt_Count = "14"
        End If
        If DS_Count = "10" And TEMA_U_Count And Np_Count = "2" Then
            Nt_Count = "28"
        End If
        If DS_Count = "12" And TEMA_U_Count And Np_Count = "2" Then
            Nt_Count = "52"
        End If

        If DS_Count = "8" And TEMA_U_Count And Np_Count = "4" Then
            Nt_Count = "12"
        End If
        If DS_Count = "10" And TEMA_U_Count And Np_Count = "4" Then
            Nt_Count = "24"
        End If
        If DS_Count = "12" And TEMA_U_Count And Np_Count = "4" Then
            Nt_Count = "40"
        End If

        If DS_Count = "8" And TEMA_U_Count And Np_Count = "6" Then
            Nt_Count = "6"
        End If
        If DS_Count = "10" And TEMA_U_Count And Np_Count = "6" Then
            Nt_Count = "24"
        End If
        If DS_Count = "12" And TEMA_U_Count And Np_Count = "6" Then
            Nt_Count = "40"
        End If


        ' Nt_Count is not reset at the start, so if no combination matched, the value returned is
        ' the one left from an earlier call.
        Ct = Nt_Count
        Return Ct
    End Function
End Module
