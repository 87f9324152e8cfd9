' Defines the Jira REST payload for creating an epic, with property names that are the Jira field
' keys, and the two shapes a create call can answer with: the new issue's id, key and self link,
' or error messages. Defaults fill one custom option, the priority and the issue type, so callers
' set the summary, the project and the other fields.
Imports Newtonsoft.Json

Namespace CSInterface.DORLAZA.Jira

	Public Class clsIssueByIssueTypeEpic
		Public Property summary As String
		Public Property customfield_10009 As String
		''' <summary>
		''' Auto-property initializers run per instance, so each payload gets its own option and
		''' priority objects that callers may change without affecting other payloads.
		''' </summary>
		Public Property customfield_12802 As New clsCustomFieldOption With {.self = "https://jira.example/rest/api/2/customFieldOption/12004", .value = "Neukunde", .disabled = False, .id = "12004"}
		Public Property customfield_10719 As String
		Public Property customfield_12800 As String
		Public Property priority As New clsPriority With {.id = "3", .name = "Mittel", .self = "https://jira.example/rest/api/2/priority/3", .iconUrl = "https://jira.example/images/icons/priorities/medium.svg"}
		Public Property customfield_15700 As clsCustomFieldOption
		Public Property customfield_15701 As String
		Public Property customfield_15702 As String
		Public Property customfield_12403 As String
		Public Property customfield_12404 As String
		Public Property customfield_12405 As clsCustomFieldOption
		Public Property customfield_30400 As String
		Public Property project As clsProject
		Public Property issuetype As New clsIssuetype With {.id = "10000", .name = "Epic"}
	End Class

	Public Class clsResponceCreated
		Public Sub New()

		End Sub

		Public Property id As String
		Public Property key As String
		Public Property self As String
	End Class

	Public Class clsResponceError
		Public Sub New()

		End Sub

		Public Property errorMessages As String()
		Public Property errors As Dictionary(Of String, String)
	End Class

End Namespace
