' Each agreement wraps one name/value channel pair, and Contract holds them as an array.
Namespace CSInterface.DORLAZA.Evrevo
Public Class Individualvereinbarung

    Public Property channel As channel

End Class

Public Class channel

    Public Property Name As String
    Public Property Value As String

End Class
End Namespace
