' Wraps an issue-picker result as an array of clsIssuePickerSection entries.
Namespace CSInterface.DORLAZA.Jira

    Public Class clsIssuePicker

        Public Property sections As clsIssuePickerSection()



    End Class

End Namespace
