' Holds a numeric key and a match code as a base record. Clone is overridable so that derived
' entries can also copy their own fields.
Namespace Statistic
    Public Class clsMainEntry
        Implements ICloneable

        Public Sub New()

        End Sub

        Public Property IdKey As Long
        Public Property MatchCode As String

        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Return New clsMainEntry With {.IdKey = Me.IdKey, .MatchCode = Me.MatchCode}
        End Function
    End Class


End Namespace
