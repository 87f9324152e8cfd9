' Delivery types and salutation titles, each numbered from 0 in declaration order.
Namespace CSInterface.EVIATEC
    Public Enum enumDeliveryType
        Standard
        Priority
        Express
    End Enum
    Public Enum enumTitle
        Herr
        Frau
        Firma
    End Enum

End Namespace
