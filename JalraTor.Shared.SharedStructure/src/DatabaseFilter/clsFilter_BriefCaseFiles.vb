' Carries optional criteria for selecting briefcase files, one per related record such as event,
' bank, order or document; each property starts as Nothing until set.
Namespace DatabaseFilter
Public Class clsFilter_BriefCaseFiles
    Public Property Event_IdKey As Nullable(Of Long)
    Public Property Bank_IdKey As Nullable(Of Long)
    Public Property Order_IdKey As Nullable(Of Long)
    Public Property KanBanStep_IdKey As Nullable(Of Long)
    Public Property Agreement_IdKey As Nullable(Of Long)
    Public Property Document_IdKey As Nullable(Of Long)
    ''' <summary>
    ''' A reference type, so it also starts as Nothing.
    ''' </summary>
    Public Property Document_CollectiveBillNumber As String
    Public Property Document_IsDocumentCopy As Nullable(Of Boolean)
    Public Property InwardGoodsMovement_IdKey As Nullable(Of Long)
    Public Property TicketSubText_IdKey As Nullable(Of Long)
End Class
End Namespace
