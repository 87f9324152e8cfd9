' Holds one page of search results: start offset, page size, total count and the issue array.
Namespace CSInterface.DORLAZA.Jira

    Public Class clsSearch
        Public Property expand As String
        Public Property startAt As Integer
        Public Property maxResults As Integer
        Public Property total As Integer
        Public Property issues As clsIssue()

    End Class

End Namespace
