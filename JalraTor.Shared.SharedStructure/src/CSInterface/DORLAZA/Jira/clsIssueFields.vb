' Models one issue's fields object as plain properties named after their JSON keys. Dates stay raw
' strings. Nested objects map to sibling classes such as clsProject and clsState. Arrays hold
' labels, subtasks and custom option lists.
Namespace CSInterface.DORLAZA.Jira

    Public Class clsIssueFields

        Public Property statuscategorychangedate As String
        Public Property issuetype As clsIssuetype
        Public Property project As clsProject
        Public Property lastViewed As String
        Public Property watches As clsIssueFieldsWatches
        Public Property created As String
        Public Property priority As clsPriority
        Public Property labels As String()
        Public Property updated As String
        Public Property status As clsState
        Public Property description As String
        ''' <summary>
        ''' Numbered custom fields have no attribute, so they bind by exact property name, and
        ''' renaming one breaks the mapping.
        ''' </summary>
        Public Property customfield_10008 As String
        Public Property summary As String
        Public Property creator As clsCreater
        Public Property parent As clsIssueSubItem
        Public Property subtasks As clsIssueSubItem()
        Public Property reporter As clsReporter
        Public Property aggregateprogress As clsAggregateprogress
        Public Property progress As clsProgress
        Public Property votes As clsIssueFieldsVotes
        Public Property customfield_12800 As String
        Public Property customfield_19801 As clsCustomFieldOption()
        Public Property customfield_21800 As String


    End Class

End Namespace
