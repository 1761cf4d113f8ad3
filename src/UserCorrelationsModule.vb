Imports System.IO

Module UserCorrelationsModule


#Region "Functions & subroutines"

   ''' <summary>
   ''' Computes a Nusselt number as C·Re^n·Pr^m, times (Visc/Viscw)^k unless IgnoreViscTerms is set,
   ''' with the constants read from nudata.csv. For example, C=0.023, n=0.8, m=0.4, Re=10000 and
   ''' Pr=1 give about 36.45.
   ''' </summary>
   Public Function Calculate_User_Correlation(ByVal CorrelationName As String, ByVal IgnoreViscTerms As Boolean, Re As Double, Pr As Double, Optional Visc As Double = 1, Optional Viscw As Double = 1)

      Dim ValueC As String = ""
      Dim ValueN As String = ""
      Dim ValueM As String = ""
      Dim ValueK As String = ""
      Dim Nu As Double = 0.0

      ' If the file is missing, Nu stays 0.
      If File.Exists(Application.StartupPath + "\nudata.csv") Then

         Get_CSV_Values(Application.StartupPath + "\nudata.csv", CorrelationName, ValueC, ValueN, ValueM, ValueK)


         ' Val reads the file's dot decimals under any culture, and a name with no line gives 0.
         If IgnoreViscTerms = False Then Nu = Val(ValueC) * (Re ^ Val(ValueN)) * (Pr ^ Val(ValueM)) * ((Visc / Viscw) ^ Val(ValueK)) _
         Else Nu = Val(ValueC) * (Re ^ Val(ValueN)) * (Pr ^ Val(ValueM))

      End If

      Return Nu

   End Function

   ''' <summary>
   ''' Returns the C, n, m and k columns through the ByRef parameters. Every line is scanned, so a
   ''' later duplicate name overwrites earlier values. A matching line with fewer than five fields
   ''' throws.
   ''' </summary>
   Public Function Get_CSV_Values(ByVal file_name As String, ByVal Corr_name As String, ByRef C As String, ByRef n As String, ByRef m As String, ByRef k As String) As String

      Dim ColumnValues As String() = Nothing

      If File.Exists(file_name) Then

         For Each nutext In File.ReadAllLines(file_name)

            ' The comparison splits on plain commas with no quote handling and must match the
            ' whole first field exactly, including case.
            If nutext.Split(",")(0) = Corr_name Then
               ColumnValues = nutext.Split(",")
               C = ColumnValues(1).ToString
               n = ColumnValues(2).ToString
               m = ColumnValues(3).ToString
               k = ColumnValues(4).ToString
            End If
         Next

      End If

   End Function

#End Region

End Module
