' ID and name pair; Contract holds two of them, in vertreter and vertreter2.
Namespace CSInterface.DORLAZA.Evrevo
Public Class Vertreter
    Public Property VertreterID As Long
    Public Property VertreterName As String

End Class
End Namespace
