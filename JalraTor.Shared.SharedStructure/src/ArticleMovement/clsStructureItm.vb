' Plain data holders for article requests and weekly working hours. clsRequestItm carries one
' requested article: requester and supplier keys, article descriptions, stock figures, requested
' quantity and unit, and wished and actual delivery dates. Its Clone returns a field-by-field
' copy. clsWorkTimes holds one clsWorkDay per weekday from Monday to Friday, and each clsWorkDay
' is a start and end time.
Namespace ArticleMovement
    Public Class clsRequestItm
        Implements ICloneable

        Public Property RequestIdKey As Long
        Public Property RequesterIdKey As Long
        Public Property Requester As String
        Public Property Supplier As String
        Public Property SupplierIdKey As Long

        Public Property ArtID As Long
        Public Property ArtNr As String

        Public Property ArtIdKey As Long
        Public Property ArtDesc1 As String
        Public Property ArtDesc2 As String
        Public Property ArtDesc3 As String

        Public Property StockAmount As Decimal
        Public Property StockAlert As Decimal

        ''' <summary>
        ''' Amount is a Double, unlike the Decimal stock fields, so comparing or combining it with
        ''' them needs an explicit conversion.
        ''' </summary>
        Public Property Amount As Double

        Public Property QUIdKey As Long
        Public Property QUMatchcode As String
        Public Property QUStandardIdKey As Long
        Public Property QUStandardMatchcode As String

        Public Property Longtext As String

        Public Property WishDeliveryDate As Nullable(Of Date)
        Public Property WishDeliveryLimitTime As Nullable(Of Date)

        Public Property DeliveryDate As Nullable(Of Date)

        Public Property ArtArt As String
        Public Property MainStock As String
#Region "NewDate"
        Public Property NewDate As String
#End Region

        ''' <summary>
        ''' Every property is copied one by one. Strings are immutable and the other fields are
        ''' value types or nullable dates, so the copy shares no mutable state with the original. A
        ''' new property must also be added here, or clones will drop it without any error.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim RString As New clsRequestItm

            RString.RequestIdKey = RequestIdKey
            RString.RequesterIdKey = RequesterIdKey
            RString.Requester = Requester
            RString.Supplier = Supplier
            RString.SupplierIdKey = SupplierIdKey
            RString.ArtID = ArtID
            RString.ArtNr = ArtNr
            RString.ArtIdKey = ArtIdKey
            RString.ArtDesc1 = ArtDesc1
            RString.ArtDesc2 = ArtDesc2
            RString.ArtDesc3 = ArtDesc3
            RString.StockAmount = StockAmount
            RString.StockAlert = StockAlert
            RString.Amount = Amount
            RString.QUIdKey = QUIdKey
            RString.QUMatchcode = QUMatchcode
            RString.QUStandardIdKey = QUStandardIdKey
            RString.QUStandardMatchcode = QUStandardMatchcode
            RString.Longtext = Longtext
            RString.WishDeliveryDate = WishDeliveryDate
            RString.WishDeliveryLimitTime = WishDeliveryLimitTime
            RString.DeliveryDate = DeliveryDate
            RString.ArtArt = ArtArt
            RString.MainStock = MainStock
            RString.NewDate = NewDate

            Return RString
        End Function

    End Class

    Public Class clsWorkTimes
        ''' <summary>
        ''' Each day is created together with the instance, so a new clsWorkTimes never has a
        ''' Nothing day. Both times default to TimeSpan.Zero until they are set.
        ''' </summary>
        Public Property Monday As New clsWorkDay
        Public Property Tuesday As New clsWorkDay
        Public Property Wednesday As New clsWorkDay
        Public Property Thursday As New clsWorkDay
        Public Property Friday As New clsWorkDay
    End Class

    Public Class clsWorkDay
        Public Property Workstart As TimeSpan
        Public Property Workend As TimeSpan
    End Class

End Namespace
