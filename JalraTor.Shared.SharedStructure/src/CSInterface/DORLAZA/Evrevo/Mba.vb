' Wraps a single free-text value, which Contract references through its Mba property.
Namespace CSInterface.DORLAZA.Evrevo
Public Class Mba

        Public Property Text As String
End Class
End Namespace
