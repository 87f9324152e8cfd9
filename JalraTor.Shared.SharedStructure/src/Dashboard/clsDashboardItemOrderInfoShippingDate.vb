' Represents one shipping-date entry of an order on the dashboard, carrying the document key and
' number used to count and open the document. Dashboard ordering goes by Priority rather than by
' ShippingDate, while equality and Contains checks go by IdKey alone. Clone returns a separate
' instance with the same values.
Imports CSStructure

Namespace Dashboard

  Public Class clsDashboardItemOrderInfoShippingDate
    Implements iDashboardEntry, ICloneable

    Public Property IdKey As Long
    ''' <summary>
    ''' Wird benötigt die Anzahlen zu bestimmen und das Dokument via IdKey zu öffnen
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_IdKey As Long
    ''' <summary>
    ''' Wird benötigt um den Anger zu bestimmen
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Number As String
    Public Property ProductGroup_Short As String
    ''' <summary>
    ''' New entries start at Normal priority until a caller sets another level.
    ''' </summary>
    Public Property Priority As enumSimplePriority = enumSimplePriority.Normal
    Public Property ShippingDate As Date? 'Der Dashboardeintrag wird  datumsbezogen angezeigt 



    ''' <summary>
    ''' Vergleich 
    ''' </summary>
    ''' <param name="Item"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
      Dim Result As Boolean = False

      ' Returning Nothing from a Boolean function yields False, so a missing entry or an entry of
      ' another type never counts as lower.
      If Item Is Nothing Then Return Nothing
      If Not TypeOf Item Is clsDashboardItemOrderInfoShippingDate Then Return Nothing

      Dim Obj As clsDashboardItemOrderInfoShippingDate = CType(Item, clsDashboardItemOrderInfoShippingDate)
      ' Priority is wrapped as a Nullable(Of enumPriority) so that the nullable comparison
      ' extension can be used; the result follows that extension for the two levels.
      Result = ((New Nullable(Of enumPriority)(Priority)).IsLower((New Nullable(Of enumPriority)(Obj.Priority))))

      Return Result

    End Function

    Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
      Dim Result As Boolean = False

      If Item Is Nothing Then Return Nothing
      If Not TypeOf Item Is clsDashboardItemOrderInfoShippingDate Then Return Nothing

      Dim Obj As clsDashboardItemOrderInfoShippingDate = CType(Item, clsDashboardItemOrderInfoShippingDate)
      Result = ((New Nullable(Of enumPriority)(Priority)).IsUpper((New Nullable(Of enumPriority)(Obj.Priority))))

      Return Result

    End Function

    Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
      Dim Result As Boolean = False

      If Item Is Nothing Then Return Nothing
      If Not TypeOf Item Is clsDashboardItemOrderInfoShippingDate Then Return Nothing

      Dim Obj As clsDashboardItemOrderInfoShippingDate = CType(Item, clsDashboardItemOrderInfoShippingDate)
      ' Only IdKey decides equality, so two entries with different dates or priorities but the
      ' same IdKey count as the same.
      Result = Obj.IdKey = IdKey

      Return Result
    End Function

    Public Function Clone() As Object Implements ICloneable.Clone

      Dim Obj As New clsDashboardItemOrderInfoShippingDate()

      With Me
        Obj.IdKey = .IdKey
        Obj.Document_IdKey = .Document_IdKey
        Obj.Priority = .Priority
        Obj.ProductGroup_Short = .ProductGroup_Short
        Obj.ShippingDate = .ShippingDate
        Obj.Document_Number = .Document_Number
      End With

      Return Obj
    End Function
  End Class
End Namespace
