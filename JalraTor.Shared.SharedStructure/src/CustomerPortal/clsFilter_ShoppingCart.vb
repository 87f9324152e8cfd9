' Holds shopping-cart lookup values, each of which starts as Nothing.
Namespace CustomerPortal

Public Class clsFilter_ShoppingCart
    Public Property IdKey As Long? = Nothing
    Public Property Main_IdKey As Long? = Nothing
    Public Property ContactPerson_IdKey As Long? = Nothing
    Public Property Session_ID As String = Nothing

End Class
End Namespace
