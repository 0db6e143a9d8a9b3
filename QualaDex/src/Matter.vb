Public Class Matter

    Public Function e() As Double
        Return 2.718281828459045
    End Function

    Public Function Pi() As Double
        Return 3.141592653589793
    End Function

End Class
