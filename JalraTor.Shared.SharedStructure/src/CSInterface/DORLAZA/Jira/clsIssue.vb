Namespace CSInterface.DORLAZA.Jira

    ''' <summary>
    ''' An issue as the Jira REST API returns it.
    ''' </summary>
    Public Class clsIssue
        Public Property expand As String
        Public Property id As String
        Public Property self As String
        Public Property key As String
        Public Property fields As clsIssueFields
    End Class

    ''' <summary>
    ''' A parent issue or sub-task in the short form of an issue's fields.
    ''' </summary>
    Public Class clsIssueSubItem
        Public Property id As String
        Public Property key As String
        Public Property self As String
        Public Property fields As clsIssueSubItemFields
    End Class

    Public Class clsIssuetype
        Public Property self As String
        Public Property id As String
        Public Property description As String
        Public Property iconUrl As String
        Public Property name As String
        Public Property subtask As Boolean
    End Class

    Public Class clsPriority
        Public Property self As String
        Public Property iconUrl As String
        Public Property name As String
        Public Property id As String
    End Class

    ''' <summary>
    ''' The status of an issue.
    ''' </summary>
    Public Class clsState
        Public Property self As String
        Public Property description As String
        Public Property iconUrl As String
        Public Property name As String
        Public Property id As String
    End Class

    ''' <summary>
    ''' One group of hits of the issue picker.
    ''' </summary>
    Public Class clsIssuePickerSection
        Public Property label As String
        Public Property [sub] As String
        Public Property id As String
        Public Property issues As clsIssuePickerEntry()
    End Class

    ''' <summary>
    ''' One value a create-meta field allows.
    ''' </summary>
    Public Class clsAllowedValue
        Public Property self As String
        Public Property id As String
        Public Property name As String
        Public Property value As String
        Public Property disabled As Boolean
    End Class

End Namespace
