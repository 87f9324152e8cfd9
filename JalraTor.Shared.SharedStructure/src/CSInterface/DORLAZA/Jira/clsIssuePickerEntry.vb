' Holds one picker suggestion: a Long id, key, image and summary, with keyHtml and summaryText
' variants.
Namespace CSInterface.DORLAZA.Jira

    Public Class clsIssuePickerEntry
        Public Property id As Long
        Public Property key As String
        Public Property keyHtml As String
        Public Property img As String
        Public Property summary As String
        Public Property summaryText As String
    End Class

End Namespace
