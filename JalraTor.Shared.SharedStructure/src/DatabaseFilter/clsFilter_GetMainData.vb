' Carries criteria for main-record searches: a search term, display key, selection definition and
' role flags; the only_ flags are plain Booleans that start False.
Imports CSStructure

Namespace DatabaseFilter
Public Class clsFilter_GetMainData
    Public Property SearchTerm As String
    Public Property MainDisplayKey As enumMainDisplayKey
    Public Property SelectionObject As CSStructure.clsSQLSelectDefinition
    Public Property onlyActive As Boolean
    Public Property only_AgentTeamLeader As Boolean
    Public Property only_AgentSalesManager As Boolean
    Public Property only_SoftwareUser As Boolean
    Public Property only_BackofficeUser As Boolean
End Class
End Namespace
