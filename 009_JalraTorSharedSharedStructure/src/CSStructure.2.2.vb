Option Explicit On

Partial Public Class CSStructure
    <Serializable>
    Partial Public Class clsMailTemplate
        Implements ICloneable

        Public Property MatchCode As String

    End Class
End Class
