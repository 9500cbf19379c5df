' Stand-in for the Esb.Math library that Form1 imports: it computes in double precision
' through System.Math, and holds only the functions that Form1 calls.

Public Class CompareOps

    Public Shared Function ValueIsPositive(ByVal Value As Decimal) As Boolean
        Return Value > 0
    End Function

    Public Shared Function ValueIsNegative(ByVal Value As Decimal) As Boolean
        Return Value < 0
    End Function
End Class

Public Class DecimalOps

    Public Shared Function Log(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Log(Convert.ToDouble(Value)))
    End Function

    Public Shared Function Log10(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Log10(Convert.ToDouble(Value)))
    End Function

    Public Shared Function Log2(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Log(Convert.ToDouble(Value), 2))
    End Function

    Public Shared Function Sqrt(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Sqrt(Convert.ToDouble(Value)))
    End Function

    Public Shared Function Asin(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Asin(Convert.ToDouble(Value)))
    End Function

    Public Shared Function Exp(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Exp(Convert.ToDouble(Value)))
    End Function

    Public Shared Function Tan(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Tan(Convert.ToDouble(Value)))
    End Function

    Public Shared Function Sin(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Sin(Convert.ToDouble(Value)))
    End Function

    Public Shared Function Cos(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Cos(Convert.ToDouble(Value)))
    End Function

    Public Shared Function Atan(ByVal Value As Decimal) As Decimal
        Return CDec(System.Math.Atan(Convert.ToDouble(Value)))
    End Function
End Class
