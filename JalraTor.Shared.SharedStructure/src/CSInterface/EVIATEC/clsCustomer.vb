Imports System.Xml.Serialization

Namespace CSInterface.EVIATEC
    ''' <summary>
    ''' The ordering customer of an order. The title is sent as its text (Herr, Frau, Firma).
    ''' </summary>
    Public Class clsCustomer
        Property id As String
        Property customer_number As String
        <SoapIgnore>
        <XmlIgnore>
        Public Property _title As enumTitle = enumTitle.Firma
        ReadOnly Property title As String
            Get
                Return _title.ToString
            End Get
        End Property
        Property company As String
        Property first_name As String
        Property last_name As String
        Property email As String
        Property phone As String
    End Class

    ''' <summary>
    ''' The address an order is delivered to.
    ''' </summary>
    Public Class clsDeliveryAddress
        <SoapIgnore>
        <XmlIgnore>
        Public Property _title As enumTitle = enumTitle.Firma
        ReadOnly Property title As String
            Get
                Return _title.ToString
            End Get
        End Property
        Property company As String
        Property first_name As String
        Property last_name As String
        Property street As String
        Property zip As String
        Property city As String
        Property country As String
    End Class
End Namespace
