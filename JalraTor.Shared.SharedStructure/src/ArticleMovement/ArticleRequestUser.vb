' Data holder pairing a user's IdKey and Matchcode with an enumSyviBex_AppType.
Namespace ArticleMovement
    Public Class ArticleRequestUser
        Property IdKey As Long
        Property Matchcode As String
        Property UserType As CSStructure.enumSyviBex_AppType

    End Class
End Namespace
