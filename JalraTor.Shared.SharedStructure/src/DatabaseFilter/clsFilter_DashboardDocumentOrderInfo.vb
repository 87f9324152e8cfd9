' Carries optional dashboard order criteria, an order type and four shipping or packing flags,
' each starting as Nothing so an unset flag differs from False.
Namespace DatabaseFilter
Public Class clsFilter_DashboardDocumentOrderInfo
    Public Property OrderType As Nullable(Of CSStructure.enumOrderType) = Nothing
    Public Property IsShippingTransferInfo As Nullable(Of Boolean) = Nothing
    Public Property IsShippingDayRequested As Nullable(Of Boolean) = Nothing
    Public Property IsPackingOrderDone As Nullable(Of Boolean) = Nothing
    Public Property IsOverShippingDate As Nullable(Of Boolean) = Nothing
End Class
End Namespace
