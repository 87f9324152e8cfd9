' Street search criteria: search text, zip and city, all starting empty rather than Nothing.
Namespace Search
Public Class clsSearchStreet

    Public Property SearchString As String = String.Empty
    Public Property Zip As String = String.Empty
    Public Property City As String = String.Empty

End Class
End Namespace
