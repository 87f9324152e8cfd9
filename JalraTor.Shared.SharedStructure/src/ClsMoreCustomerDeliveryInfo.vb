' Row describing a customer's delivery, with its association and delivery type, plus two relevance
' flags. It exposes DeliveryType_IdKey and EventType_IdKey through iMoreProtocolPrioritaet, so it
' can be handled as that interface.
Partial Public Class CSStructure

    Public Class clsMoreCustomerDeliveryInfo
        Implements iMoreProtocolPrioritaet

        Public Property IdKey As Long
        Public Property IsMoreRelevant As Boolean
        Public Property Mem_IsMoreRelevant As Boolean

        Public Property Customer_IdKey As Long
        Public Property Customer_MatchCode As String

        Public Property Delivery_IdKey As Long
        Public Property Delivery_MatchCode As String

        Public Property Association_IdKey As Long?
        Public Property MainAssociation_MatchCode As String

        ''' <summary>
        ''' Backed by an ordinary auto-property, so it can be read and written through the
        ''' interface.
        ''' </summary>
        Public Property DeliveryType_IdKey As Long? Implements iMoreProtocolPrioritaet.DeliveryType_IdKey
        Public Property DeliveryType_MatchCode As String


        ''' <summary>
        ''' Always reads as the fixed value 55, whatever was set. Assigning it throws
        ''' NotImplementedException, so callers going through the interface may only read it.
        ''' </summary>
        Public Property EventType_IdKey As Long? Implements iMoreProtocolPrioritaet.EventType_IdKey
            Get
                Return 55
            End Get
            Set(value As Long?)
                Throw New NotImplementedException()
            End Set
        End Property

    End Class
End Class
