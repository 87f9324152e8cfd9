' Describes one shopping-cart position as a database record, with a required ShoppingCart_IdKey,
' optional article keys, an amount, and net and gross prices. It reports its table name and
' primary-key column name through the same two interfaces as the cart.
Imports JalraTor.CSStructure

Namespace CustomerPortal

Public Class clsShoppingCartPosition
    Implements CSStructure.iDatabaseItem
    Implements CSStructure.iTableSettings

    Public Property IdKey As Long Implements iDatabaseItem.IdKey
    Public Property ShoppingCart_IdKey As Long
    Public Property Art_IdKey As Long?
    Public Property ArtSubVari_IdKey As Long?
    Public Property ArtSubMatSubMat_IdKey As Long?
    Public Property Amount As Decimal
    Public Property PriceNetto As Decimal
    Public Property PriceBrutto As Decimal
    ''' <summary>
    ''' The extra delivery costs and the discount start at 0, so a position created without them
    ''' adds nothing.
    ''' </summary>
    Public Property AdditionalDeliveryCost_Netto As Decimal = 0
    Public Property AdditionalDeliveryCost_Brutto As Decimal = 0
    Public Property Discount As Decimal = 0
    Public Property InfoText As String
    Public Property AdditionalRequest_Title As String
    Public Property AdditionalRequest_Value As String

    ''' <summary>
    ''' Each table setting is a single property serving both interfaces, and it can be overridden
    ''' per instance.
    ''' </summary>
    Public Property dbTableName As String = "AD_Shop_WarenkorbSubPosition" Implements iTableSettings.TableName, iDatabaseItem.dbTableName
    Public Property dbPrimaryFieldName As String = "ShopWkSubPos_IdKey" Implements iTableSettings.PrimaryFieldName, iDatabaseItem.dbPrimaryFieldName
End Class
End Namespace
