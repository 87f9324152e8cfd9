' Describes an order for the EVIATEC interface as a tree of plain objects: an order with customer,
' delivery address and an array of articles, each of which may name a distributor. Typed values
' sit in underscore-prefixed properties, and read-only companions turn them into the wire form:
' delivery type as text, partial delivery as 1 or 0, and earliest delivery date as yyyy-MM-dd
' text. IdKey, _delivery_type and _earliest_delivery_date carry SoapIgnore and XmlIgnore, so the
' XML and SOAP serializers skip them.
Imports System.Xml.Serialization
Imports Newtonsoft.Json

Namespace CSInterface.EVIATEC
    Public Class clsOrders
        <SoapIgnore>
        <XmlIgnore>
        Public Property IdKey As Long
        Property id As String
        Property customerDocumentId As String
        <SoapIgnore>
        <XmlIgnore>
        Public Property _delivery_type As enumDeliveryType
        ''' <summary>
        ''' Maps the enum to its name; any value outside the three known members yields an empty
        ''' string instead of throwing.
        ''' </summary>
        ReadOnly Property delivery_type As String
            Get
                Select Case _delivery_type
                    Case enumDeliveryType.Standard
                        Return "Standard"
                    Case enumDeliveryType.Priority
                        Return "Priority"
                    Case enumDeliveryType.Express
                        Return "Express"
                    Case Else
                        Return String.Empty
                End Select
            End Get
        End Property
        Property status As Double

        ''' <summary>
        ''' Unlike the other typed backing properties, this one has no ignore attributes, so XML
        ''' serialization writes it as well.
        ''' </summary>
        Public Property _partial_delivery As Boolean = False
        ReadOnly Property partial_delivery As Integer
            Get
                If _partial_delivery = True Then Return 1 Else Return 0
            End Get
        End Property
        <SoapIgnore>
        <XmlIgnore>
        Public Property _earliest_delivery_date As Date?
        ''' <summary>
        ''' A missing date becomes an empty string rather than Nothing.
        ''' </summary>
        ReadOnly Property earliest_delivery_date As String
            Get
                If _earliest_delivery_date IsNot Nothing AndAlso _earliest_delivery_date.HasValue = True Then Return _earliest_delivery_date.Value.ToString("yyyy-MM-dd") Else Return String.Empty
            End Get
        End Property

        Property [customer] As clsCustomer
        Property deliveryAddress As clsDeliveryAddress
        Property articles As clsArticle()
    End Class

    Public Class clsArticle
        Property product_number As String
        Property quantity As Decimal
        Property price_per_unit As Decimal
        ''' <summary>
        ''' Nothing by default, so an article without an assigned distributor carries no distributor
        ''' object.
        ''' </summary>
        Property distributor As clsDistributor = Nothing
    End Class

    Public Class clsDistributor
        Property id As Long
        Property matchcode As String
    End Class

    Public Class clsSmallArticlePriceInfo
        Public Property ArticleNr As String
        Public Property EkPrice As Decimal
        Public Property VkPrice As Decimal
        Public Property SalesTax As Decimal
        Public Property GrossPriceInput As Boolean
    End Class

End Namespace
