' Plain data classes that carry paging, user, progress, vote, watch, sub-item and custom-option
' fields shaped like Jira REST data, with no logic of their own. Property names keep their
' lowercase field spellings, so renaming one could break any name-based mapping.
Namespace CSInterface.DORLAZA.Jira
''' <summary>
''' startAt and maxResults describe one page, total counts all items, and isLast marks the final
''' page; values holds only this page's entries.
''' </summary>
Public Class clsIssuetypeCreateMeta
    Public Property maxResults As Integer
    Public Property startAt As Integer
    Public Property total As Integer
    Public Property isLast As Boolean
    Public Property values As clsIssuetypeCreateMetaValue()

End Class

Public Class clsProgress
    Public Property progress As Integer
    Public Property total As Integer
End Class
''' <summary>
''' Adds nothing to clsProgress; it reuses the same progress and total pair under a separate type.
''' </summary>
Public Class clsAggregateprogress
    Inherits clsProgress

End Class
Public Class clsUser
    Public Property self As String
    Public Property accountId As String
    Public Property emailAddress As String
    Public Property avatarUrls As clsAvatarUrls
    Public Property displayName As String
    Public Property active As Boolean
    Public Property timeZone As String
    Public Property accountType As String

End Class
''' <summary>
''' Same members as clsUser, kept as a separate type.
''' </summary>
Public Class clsCreater
    Inherits clsUser

End Class
Public Class clsReporter
    Inherits clsUser

End Class
Public Class clsIssueFieldsVotes
    Public Property self As String
    Public Property votes As Integer
    Public Property hasVoted As Boolean
End Class
Public Class clsIssueFieldsWatches
    Public Property self As String
    Public Property watchCount As Integer
    Public Property isWatching As Boolean

End Class
Public Class clsIssueSubItemFields
    Public Property summary As String
    Public Property status As clsState
    Public Property priority As clsPriority
    Public Property issuetype As clsIssuetype
End Class
Public Class clsCustomFieldOption
    Public Property self As String
    Public Property id As String
    Public Property value As String
    Public Property disabled As Boolean
    ''' <summary>
    ''' Options of the same type nest here, so options can form a tree.
    ''' </summary>
    Public Property children As clsCustomFieldOption()
End Class

End Namespace
