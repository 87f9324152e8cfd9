' Describes a shopping cart as a database record and holds its list of positions. Through
' iDatabaseItem and iTableSettings it reports its own table name and primary-key column name, so
' code written against those interfaces can address the row. IdKey backs iDatabaseItem.IdKey.
Imports JalraTor.CSStructure

Namespace CustomerPortal

Public Class clsShoppingCart
    Implements CSStructure.iDatabaseItem
    Implements CSStructure.iTableSettings

    Public Property IdKey As Long Implements iDatabaseItem.IdKey
    Public Property Main_IdKey As Long?
    Public Property Adr_IdKey As Long?
    Public Property Sid As String
    Public Property DocDate As Date?
    Public Property DeliveryCost_Netto As Decimal?
    Public Property DeliveryCost_Brutto As Decimal?
    Public Property PaymentType_IdKey As Long?
    Public Property EC_ContactId As String
    Public Property EC_PromotionalCode As String
    Public Property EC_BookingId As String
    Public Property EC_BookingType As String
    Public Property EC_IsOk As Boolean
    Public Property IsOrderDone As Boolean
    Public Property CouponCode As String
    Public Property IsPayProcessStarted As Boolean

    ''' <summary>
    ''' The list starts empty rather than Nothing, so callers can add positions right away. Nothing
    ''' in this class fills the list.
    ''' </summary>
    Public Property Positions As New List(Of clsShoppingCartPosition)

    ''' <summary>
    ''' One property implements both TableName and dbTableName, so changing it on an instance
    ''' changes what both interfaces report.
    ''' </summary>
    Public Property dbTableName As String = "AC_Shop_Warenkorb" Implements iTableSettings.TableName, iDatabaseItem.dbTableName
    Public Property dbPrimaryFieldName As String = "ShopWk_IdKey" Implements iTableSettings.PrimaryFieldName, iDatabaseItem.dbPrimaryFieldName
End Class
End Namespace
