''' <summary>
''' Looks up how many tubes fit a shell, using a fixed table keyed on shell diameter (8, 10 or 12
''' inches), TEMA type and tube-pass count, and writes the result to Nt_Count before returning it.
''' The pass count is read from the tubecounts form. The diameter comes from that same form in US
''' units, or from DS_Count as set by ConverShellDiameterFromSItoUS in SI units.
''' </summary>
Module TubeCounting1
    'Tube layout from Standards of the Tubular Exchanger Manufacturers Association
    Public Function TableC1_NT() As Int32
        Dim NT As Int32 = 0.0R
        ' CType raises an exception if the pass combo text is empty or not numeric, so a pass
        ' count must be chosen before this is called.
        Np_Count = CType(tubecounts.TubePassesComboBox.Text, Int32)
        If USUnits_Count = True Then
            ' In SI mode DS_Count is not set here, so it must already hold the inch value produced
            ' by the converter.
            DS_Count = tubecounts.ShellIDComboBox.Text
        End If

        ' The S and P types share the same rows, and each test assigns independently, so the last
        ' matching row wins; for example, a 10 inch shell with 4 passes gives 62.
        If DS_Count = "8" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 1 Then
            ' The string literals are converted implicitly to Int32 on assignment.
            Nt_Count = "55"
        End If
        If DS_Count = "10" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 1 Then
            Nt_Count = "88"
        End If
        If DS_Count = "12" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 1 Then
            Nt_Count = "140"
        End If
        If DS_Count = "8" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 2 Then
            Nt_Count = "48"
        End If
        If DS_Count = "10" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 2 Then
            Nt_Count = "78"
        End If
        If DS_Count = "12" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 2 Then
            Nt_Count = "138"
        End If
        If DS_Count = "8" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 4 Then
            Nt_Count = "34"
        End If
        If DS_Count = "10" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 4 Then
            Nt_Count = "62"
        End If
        If DS_Count = "12" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 4 Then
            Nt_Count = "112"
        End If
        If DS_Count = "8" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 6 Then
            Nt_Count = "24"
        End If
        If DS_Count = "10" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 6 Then
            Nt_Count = "56"
        End If
        If DS_Count = "12" And (TEMA_S_Count = True Or TEMA_P_Count = True) And Np_Count = 6 Then
            Nt_Count = "100"
        End If


        ' The U-type rows start at 2 passes; a diameter outside 8, 10 and 12 (such as 13.25), or a
        ' 1-pass U choice, matches nothing and leaves Nt_Count unchanged.
        If DS_Count = "8" And TEMA_U_Count = True And Np_Count = 2 Then
            Nt_Count = "52"
        End If
        If DS_Count = "10" And TEMA_U_Count = True And Np_Count = 2 Then
            Nt_Count = "90"
        End If
        If DS_Count = "12" And TEMA_U_Count = True And Np_Count = 2 Then
            Nt_Count = "140"
        End If
        If DS_Count = "8" And TEMA_U_Count = True And Np_Count = 4 Then
            Nt_Count = "40"
        End If
        If DS_Count = "10" And TEMA_U_Count = True And Np_Count = 4 Then
            Nt_Count = "80"
        End If
        If DS_Count = "12" And TEMA_U_Count = True And Np_Count = 4 Then
            Nt_Count = "128"
        End If
        If DS_Count = "8" And TEMA_U_Count = True And Np_Count = 6 Then
            Nt_Count = "32"
        End If
        If DS_Count = "10" And TEMA_U_Count = True And Np_Count = 6 Then
            Nt_Count = "74"
        End If
        If DS_Count = "12" And TEMA_U_Count = True And Np_Count = 6 Then
            Nt_Count = "108"
        End If
        ' When no row matched, this returns whatever Nt_Count held before, which is 0 if no count
        ' has been found yet.
        NT = Nt_Count
        Return NT
    End Function
End Module
