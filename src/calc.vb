''' <summary>
''' Max and Min return the largest or smallest of any number of Double arguments, and throw
''' ArgumentException when given none.
''' </summary>
Module calc
    Function Max(ByVal ParamArray items() As Double) As Double
        If items.Length = 0 Then
            Throw New ArgumentException("need at least 1 number")
        End If
        Return items.Max()
    End Function

    Function Min(ByVal ParamArray items() As Double) As Double
        If items.Length = 0 Then
            Throw New ArgumentException("need at least 1 number")
        End If
        Return items.Min()
    End Function
End Module
