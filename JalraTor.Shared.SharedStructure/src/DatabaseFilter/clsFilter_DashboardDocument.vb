' Carries optional criteria for dashboard document lists, such as types, source, a date range and
' payment state; each member starts as Nothing.
Imports CSStructure

Namespace DatabaseFilter
Public Class clsFilter_DashboardDocument
    ''' <summary>
    ''' Starts as Nothing rather than an empty list, so create it before adding types.
    ''' </summary>
    Public Property ListDocumentType As List(Of enumDocumentType)
    Public Property DocumentSource As Nullable(Of enumDocumentSource)
    Public Property DocumentDate_StartDate As Nullable(Of Date)
    Public Property DocumentDate_EndDate As Nullable(Of Date)
    Public Property DocumentPayment_Payment_ReleaseRequest As Nullable(Of Boolean)
    Public Property Dorucment_IsPayed As Nullable(Of Boolean)
    Public Property Document_Payed_DaysInPath As Nullable(Of Integer)
    Public Property DocumentPayment_NotRelease As Nullable(Of Boolean)
    Public Property AgentIdKey As Nullable(Of Long)
End Class
End Namespace
