' Interface that exposes red, green and blue values as Decimal.
Partial Public Class CSStructure
    Public Interface iRGB

        Property R() As Decimal
        Property G() As Decimal
        Property B() As Decimal
    End Interface
End Class
