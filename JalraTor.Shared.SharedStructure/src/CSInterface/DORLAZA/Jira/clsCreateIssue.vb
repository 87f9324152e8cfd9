' Declares an issue-creation class that holds no properties or methods.
Namespace CSInterface.DORLAZA.Jira

    Public Class clsCreateIssue

    End Class

End Namespace
