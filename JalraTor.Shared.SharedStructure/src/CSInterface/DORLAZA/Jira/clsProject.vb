' Describes one project with string identifiers, name, clsAvatarUrls avatars, type key, style and
' two Boolean flags. Its id is a String, unlike the Long id in clsIssuePickerEntry.
Namespace CSInterface.DORLAZA.Jira

    Public Class clsProject

        Public Property expand As String
        Public Property self As String
        Public Property id As String
        Public Property key As String
        Public Property name As String
        Public Property avatarUrls As clsAvatarUrls
        Public Property projectTypeKey As String
        Public Property simplified As Boolean
        Public Property style As String
        Public Property isPrivate As Boolean
        Public Property properties As clsProperties
        Public Property entityId As String
        Public Property uuid As String


    End Class

End Namespace
