Namespace Classes
''' <summary>
''' Enum, defines servers response for incoming messages.
''' </summary>
Public Enum enumDeliveryStatusNotificationType
    ''' <summary>
    ''' No delivery status notification is desired.
    ''' </summary>
    Unspecified
    ''' <summary>
    ''' Returns a full copy of the message that could not be delivered along with the delivery failure notification.
    ''' </summary>
    Full
    ''' <summary>
    ''' Returns just the message headers of the message that could not be delivered along with the delivery failure notification.
    ''' </summary>
    HeadersOnly
End Enum
End Namespace
