' Extends the order dashboard entry with a list of shipping-date entries and supplies its own
' Clone, which rebuilds the whole object.
Imports CSStructure

Namespace Dashboard
  Public Class clsDashboardItemOrderInfoWithShippingDate
    Inherits clsDashboardItemOrderInfo
    Implements ICloneable

    ''' <summary>
    ''' Has no initializer, so it stays Nothing until a caller assigns a list.
    ''' </summary>
    Public Property Items As List(Of clsDashboardItemOrderInfoShippingDate)


    ''' <summary>
    ''' Creates a fresh instance and copies the inherited fields explicitly instead of calling the
    ''' base Clone. The list fields ExpectedDeliveryDates, Address and Items go through
    ''' CloneListOrNull, and the others are assigned directly. A field added to the base class must
    ''' also be copied here, or clones will keep its default.
    ''' </summary>
    Public Overrides Function Clone() As Object
      Dim NewItem As New clsDashboardItemOrderInfoWithShippingDate()

      NewItem.Main_DisplayKey = Me.Main_DisplayKey
      NewItem.Main_IdKey = Me.Main_IdKey

      NewItem.Document_Date = Me.Document_Date
      NewItem.Document_IdKey = Me.Document_IdKey
      NewItem.Document_Source = Me.Document_Source
      NewItem.Document_Sum = Me.Document_Sum
      NewItem.Document_SumNet = Me.Document_SumNet
      NewItem.Document_Type = Me.Document_Type
      NewItem.Document_OrderType = Me.Document_OrderType
      NewItem.CountAll = Me.CountAll
      NewItem.CountDone = Me.CountDone
      NewItem.CountInProcess = Me.CountInProcess
      NewItem.ExpectedDeliveryDates = Me.ExpectedDeliveryDates.CloneListOrNull
      NewItem.Document_ExpectedDeliveryDate = Me.Document_ExpectedDeliveryDate
      NewItem.Document_Number = Me.Document_Number
      NewItem.Document_ShippingTransferInfo = Me.Document_ShippingTransferInfo
      NewItem.Document_ShippingDayRequestedAt = Me.Document_ShippingDayRequestedAt
      NewItem.Address = Me.Address.CloneListOrNull
      NewItem.Items = Me.Items.CloneListOrNull

      NewItem.Main_MatchCode = Me.Main_MatchCode

      Return NewItem
    End Function

  End Class
End Namespace
