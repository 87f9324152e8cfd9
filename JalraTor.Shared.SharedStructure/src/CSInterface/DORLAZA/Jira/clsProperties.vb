' Declares a class with no members that clsProject holds as its properties value.
Namespace CSInterface.DORLAZA.Jira

    Public Class clsProperties
    End Class

End Namespace
