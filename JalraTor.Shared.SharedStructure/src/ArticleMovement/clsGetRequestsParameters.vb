' Two plain data holders with no behaviour: a user key with its matchcode, and the filter values
' ShowCompleted, Role and UserIdKey used for fetching requests.
Namespace ArticleMovement
    Public Class clsUser
        Property IdKey As Long
        Property Matchcode As String
    End Class

    Public Class clsGetRequestsParameters
        Property ShowCompleted As Boolean
        Property Role As Long
        Property UserIdKey As Long
    End Class

End Namespace
