' ID and name pair, referenced by Contract's terminierer property.
Namespace CSInterface.DORLAZA.Evrevo
Public Class Terminierer
    Public Property TerminiererID As Long
    Public Property TerminiererName As String

End Class
End Namespace
