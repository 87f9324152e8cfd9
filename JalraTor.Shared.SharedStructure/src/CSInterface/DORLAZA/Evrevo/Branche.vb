' Numeric ID with a text label, which Contract holds as its Branche.
Namespace CSInterface.DORLAZA.Evrevo
Public Class Branche
    Public Property BranchenID As Long
    Public Property Bezeichnung As String

End Class
End Namespace
