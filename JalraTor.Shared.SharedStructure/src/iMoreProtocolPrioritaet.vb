' Interface that exposes optional event-type and delivery-type keys.
Partial Public Class CSStructure
    Public Interface iMoreProtocolPrioritaet
        Property EventType_IdKey As Nullable(Of Long)
        Property DeliveryType_IdKey As Nullable(Of Long)
    End Interface
End Class
