Option Explicit On

Partial Public Class CSStructure
    <Serializable>
    Partial Public Class clsMailTemplate
        Implements ICloneable

#If False Then ' A repeat of members that this class holds elsewhere: left out of the build.
        Public Property MatchCode As String
#End If

    End Class
End Class
