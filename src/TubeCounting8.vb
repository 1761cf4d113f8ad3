Module TubeCounting8
    'Table C-8: Tube Count (Nt) for U-Tube Layout: Per TEMA Section Ed. 4
    Public Function TableC8_NT() As Integer
        Dim Ct As Integer
        Ct = 0

        Np_Count = tubecounts.TubePassesComboBox.Text

        If USUnits_Count Then DS_Count = tubecounts.ShellIDComboBox.Text

        ' Np_Count and DS_Count are still updated, but the count returned is always 0.
        Nt_Count = 0


        Ct = Nt_Count
        Return Ct
    End Function
End Module
