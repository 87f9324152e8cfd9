' Holds an ACD group's numeric key and its name, shared by agents and calls.
Namespace Cti
    Public Class clsAcdGroup
        Public Property IdKey As Long
        Public Property Name As String
    End Class
End Namespace
