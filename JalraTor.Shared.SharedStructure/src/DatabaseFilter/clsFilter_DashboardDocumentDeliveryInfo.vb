' Carries one optional dashboard delivery criterion, an hour count for shipping transfers.
Namespace DatabaseFilter
Public Class clsFilter_DashboardDocumentDeliveryInfo
    Public Property ShippingTransferInPastHours As Nullable(Of Integer) = Nothing
End Class
End Namespace
