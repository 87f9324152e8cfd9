' Defines nested data classes of CSStructure for alert, access and syslog settings, for orders,
' order items, shipped orders and stock levels, and for articles. Each of the two FromCsv
' functions reads one comma-separated row by column position and catches any error. Each returns
' the object filled up to the column that failed and hands the exception back through a ByRef
' argument. Neither FromCsv fills OrderedItems or ItemList; the shipped order's ToString writes
' its ItemList as code::quantity pairs. Decimal amounts are read and written with a decimal point
' whatever the current culture, while the order and card dates go through Date.Parse with the
' current culture.
Imports System.Globalization
Imports System.Text

Partial Public Class CSStructure


#Region "Config"
    Partial Public Class clsAlertInfoRingConfig
        Implements ICloneable
        Public AlertText As String = ""
        Public AlertsipLine As Integer = 0
        Public AlertRingType As Integer = 1

        Public Sub New(ByVal Text As String, ByVal Line As Integer, ByVal RingType As Integer)
            Me.AlertText = Text
            Me.AlertsipLine = Line
            Me.AlertRingType = RingType
        End Sub

        ''' <summary>
        ''' Builds three labelled lines for one alert, numbered by position. Below 10 an extra space
        ''' goes before the colon so the colons line up with two-digit positions: position 3 gives
        ''' "Alert3 text" plus 8 spaces and position 12 gives "Alert12 text" plus 7, both 19
        ''' characters before the colon. This alignment holds for positions 0 to 99.
        ''' </summary>
        Public Function ToString(ByVal position As Integer) As String
            Dim ret As New System.Text.StringBuilder
            ret.AppendLine("Alert" & position & " text       " & If(position < 10, " ", "") & ":" & Me.AlertText)
            ret.AppendLine("Alert" & position & " sipLine    " & If(position < 10, " ", "") & ":" & Me.AlertsipLine)
            ret.AppendLine("Alert" & position & " Ring Type  " & If(position < 10, " ", "") & ":" & Me.AlertRingType)
            Return ret.ToString
        End Function

    End Class

    Partial Public Class clsAccessConfigModule
        Implements ICloneable
        Public EnableInAccess As Boolean = False
        Public EnableOutAccess As Boolean = False

        Public Overrides Function ToString() As String
            Dim aus As New StringBuilder
            aus.AppendLine("<ACCESS CONFIG MODULE>")
            ' Convert.ToInt32 turns True into 1 and False into 0, so a new module prints "Enable
            ' In Access   :0" and "Enable Out Access  :0".
            aus.AppendLine("Enable In Access   :" & Convert.ToInt32(Me.EnableInAccess))
            aus.AppendLine("Enable Out Access  :" & Convert.ToInt32(Me.EnableOutAccess))

            Return aus.ToString
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class
    Partial Public Class clsAAAConfigModule
        Implements ICloneable
        Public EnableSyslog As Boolean = True
        Public Syslogaddress As String = "192.168.50.159"
        Public Syslogport As Int32 = 514
        ''' <summary>
        ''' The address passed in replaces the initializer's default server address; EnableSyslog
        ''' stays True and Syslogport stays 514 until a caller changes them.
        ''' </summary>
        Public Sub New(ByVal ServerAddress As String)
            Me.Syslogaddress = ServerAddress
        End Sub
        ''' <summary>
        ''' Writes a header line and then one setting per line, with EnableSyslog as 1 or 0 and the
        ''' port as its plain number.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim aus As New StringBuilder
            aus.AppendLine("<AAA CONFIG MODULE>")
            aus.AppendLine("Enable Syslog      :" & Convert.ToInt32(Me.EnableSyslog))
            aus.AppendLine("Syslog address     :" & Me.Syslogaddress)
            aus.AppendLine("Syslog port        :" & Me.Syslogport)

            Return aus.ToString
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            ' A field-by-field copy; lists and nested settings are copied too.
            Return MemberwiseClone()
        End Function
    End Class
#End Region

    ''' <summary>
    ''' One order line read from an item CSV row. FromCsv never sets ArtIdKey, so it stays 0 after
    ''' parsing.
    ''' </summary>
    Public Class clsMagentoItem
        Implements ICloneable

        Public Property ArtIdKey As Long
        Public Property OrderId As String
        Public Property LineId As Long
        Public Property ProductId As String
        Public Property ProductCode As String
        Public Property ProductName As String
        Public Property Quantity As Decimal
        Public Property UnitPrice As Decimal
        Public Property ItemId As Long
        ''' <summary>
        ''' Creates a MagentoItem based on a csv row input.
        ''' </summary>
        Public Shared Function FromCsv(ByVal ItemRow As String, Optional ByRef exc As Exception = Nothing) As clsMagentoItem
            ' Created before the Try so that a partly parsed item can still be returned when a
            ' later column fails.
            Dim ret As New clsMagentoItem
            Try
                ' Columns are read by position 0 to 7, so the row needs at least eight fields; a
                ' shorter row throws an index error, which the catch records. TrimWhiteSpace is
                ' off, so each field keeps its surrounding spaces.
                Dim fields() As String = New FileIO.TextFieldParser(New IO.StringReader(ItemRow)) With {.Delimiters = {","}, .HasFieldsEnclosedInQuotes = True, .TrimWhiteSpace = False}.ReadFields

                ' The parser takes a comma inside a quoted field, such as a product name, as part
                ' of the field, and strips the quotes.
                If Not String.IsNullOrEmpty(fields(0).Trim) Then
                    ' The emptiness test ignores surrounding spaces, but the stored value keeps
                    ' them because only quote characters are trimmed. A blank column leaves the
                    ' string property Nothing and a numeric one 0.
                    ret.OrderId = fields(0).Trim(ControlChars.Quote)
                End If
                ' LineId is parsed with the current culture's integer rules. A non-numeric value
                ' throws here, which leaves ProductId and every later property unset.
                If Not String.IsNullOrEmpty(fields(1).Trim) Then
                    ' Long.Parse allows surrounding spaces; the parser has removed any quotes.
                    ret.LineId = Long.Parse(fields(1))
                End If
                If Not String.IsNullOrEmpty(fields(2).Trim) Then
                    ' Trimming quotes again removes any left at the ends after the parser unquoted
                    ' the field, so a field written as """X""" arrives as "X" and is stored as X.
                    ret.ProductId = fields(2).Trim(ControlChars.Quote)
                End If
                If Not String.IsNullOrEmpty(fields(3).Trim) Then
                    ret.ProductCode = fields(3).Trim(ControlChars.Quote)
                End If
                If Not String.IsNullOrEmpty(fields(4).Trim) Then
                    ret.ProductName = fields(4).Trim(ControlChars.Quote)
                End If
                If Not String.IsNullOrEmpty(fields(5).Trim) Then
                    ' en-US with NumberStyles.Float accepts "1.5", a sign and an exponent, but no
                    ' thousands separator.
                    Dim NumStyles = Globalization.NumberStyles.Float
                    Dim CultureInfo = New Globalization.CultureInfo("en-US")
                    ' With these settings "2.50" gives 2.5 and "1e2" gives 100, while "1,000"
                    ' throws; the catch then receives the error and UnitPrice and ItemId stay 0.
                    ret.Quantity = Decimal.Parse(fields(5), NumStyles, CultureInfo)
                End If
                If Not String.IsNullOrEmpty(fields(6).Trim) Then
                    Dim NumStyles = Globalization.NumberStyles.Float
                    Dim CultureInfo = New Globalization.CultureInfo("en-US")
                    ret.UnitPrice = Decimal.Parse(fields(6), NumStyles, CultureInfo)
                End If
                If Not String.IsNullOrEmpty(fields(7).Trim) Then
                    ' ItemId is the only number in this row that is trimmed of quotes before
                    ' parsing.
                    ret.ItemId = Long.Parse(fields(7).Trim(ControlChars.Quote))
                End If
            Catch ex As Exception
                ' Exc is written only on failure, so a caller must pass it as Nothing to tell
                ' success from failure. The returned item keeps whatever was parsed before the
                ' error.
                exc = ex
            End Try
            Return ret
        End Function
        ''' <summary>
        ''' Copies all nine properties into a new item; each is a string or a number, so the copy
        ''' shares no changeable state with the original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsMagentoItem() With {.ArtIdKey = Me.ArtIdKey,
                .ItemId = Me.ItemId,
                .LineId = Me.LineId,
                .OrderId = Me.OrderId,
                .ProductCode = Me.ProductCode,
                .ProductId = Me.ProductId,
                .ProductName = Me.ProductName,
                .Quantity = Me.Quantity,
                .UnitPrice = Me.UnitPrice
                }
        End Function
    End Class

    ''' <summary>
    ''' One order read from a CSV row whose columns follow the order in the list below. FromCsv
    ''' fills neither HptIdKey nor OrderedItems.
    ''' </summary>
    Public Class clsMagentoOrderDetails
        Implements ICloneable
        'order_id,order_placed,time_order_placed,ship_name,ship_address1,ship_address2,ship_city,ship_state,ship_country,ship_zip,ship_phone,bill_name,bill_address1,
        'bill_address2,bill_city,bill_state,bill_country,bill_zip,bill_phone,email,referring_page,entry_point,shipping,payment_method,card_number,
        'card_expiry,comments,total,discount_amount,link_from,warning,auth_code,avs_code,gift_message,cvv_code,paypal_auth,paypal_txid,
        'paypal_merchant_email,paypal_payer_status,paypal_address_status,ship_company,bill_company

        Public OrderID As String
        Public OrderDate As Date
        Public NumericTime As Long
        Public HptIdKey As Long
        Public ShipName As String
        Public ShipAddress1 As String
        Public ShipAddress2 As String
        Public ShipCity As String
        Public ShipState As String
        Public ShipCountry As String
        Public ShipZip As String
        Public ShipPhone As String
        Public BillName As String
        Public BillAddress1 As String
        Public BillAddress2 As String
        Public BillCity As String
        Public BillState As String
        Public BillCountry As String
        Public BillZip As String
        Public BillPhone As String
        Public Email As String
        Public ReferringPage As String
        Public EntryPoint As String
        Public Shipping As String
        Public PaymentMethod As String
        Public CardNumber As String
        ''' <summary>
        ''' Stays at the Date default when the expiry column is empty, because FromCsv then skips
        ''' parsing it.
        ''' </summary>
        Public CardExpiry As Date
        Public Comments As String
        Public Total As Decimal
        Public DiscountAmount As Decimal
        Public LinkFrom As String
        Public Warning As String
        Public AuthCode As String
        Public AVSCode As String
        Public GiftMessage As String
        Public CVVCode As String

        Public PayPalAuth As String
        Public PayPalTxID As String
        Public PayPalMerchantEmail As String
        Public PayPalPayerStatus As String
        Public PayPalAddressStatus As String

        Public ShipCompany As String
        Public BillCompany As String
        ''' <summary>
        ''' Nothing is created or read into this list here, so it is Nothing until a caller assigns
        ''' one. Clone hands the same list to the copy.
        ''' </summary>
        Public OrderedItems As List(Of CSStructure.clsMagentoItem)

        ''' <summary>
        ''' Creates a MagentoOrder instance based on a csv row.
        ''' </summary>
        Public Shared Function FromCsv(ByVal OrderLine As String, ByRef NoOrderTrigger As Boolean, Optional ByRef Exc As Exception = Nothing) As clsMagentoOrderDetails
            ' Created before the Try, so the caller always gets an object back, filled up to the
            ' column that failed.
            Dim ret As New clsMagentoOrderDetails
            Try
                ' A comma inside a quoted value stays in that value. Fewer than 42 fields throws
                ' an index error, which the catch below turns into NoOrderTrigger.
                Dim fields() As String = New FileIO.TextFieldParser(New IO.StringReader(OrderLine)) With {.Delimiters = {","}, .HasFieldsEnclosedInQuotes = True, .TrimWhiteSpace = False}.ReadFields
                ' Quotes are stripped and the order date is split on "/". At least three parts are
                ' needed, because the rebuild below reads indexes 0, 1 and 2.
                Dim OrderDateStr As String() = fields(1).Replace(ControlChars.Quote, "").Split("/"c)
                Dim OrderDateEDV = ""
                ' The card expiry in column 25 is read early so it can be reshaped the same way as
                ' the order date before any field is assigned.
                Dim expDateMonth As String = fields(25).Replace(ControlChars.Quote, "")
                ' Pads the first two parts to two digits and swaps them. Parts 3 and 7 followed by
                ' a year become "07/03/" and that year.
                If OrderDateStr(0).Length < 2 Then OrderDateStr(0) = "0" & OrderDateStr(0)
                If OrderDateStr(1).Length < 2 Then OrderDateStr(1) = "0" & OrderDateStr(1)
                OrderDateEDV = OrderDateStr(1) & "/" & OrderDateStr(0) & "/" & OrderDateStr(2)
                ' An empty expiry skips the reshape and leaves CardExpiry at its default. A
                ' non-empty expiry must have three slash-separated parts; otherwise the index
                ' error lands in the catch before any field is assigned.
                If Not String.IsNullOrEmpty(expDateMonth) Then

                    Dim ExpDateYear As String() = expDateMonth.Split("/"c)
                    If ExpDateYear(0).Length < 2 Then ExpDateYear(0) = "0" & ExpDateYear(0)
                    If ExpDateYear(1).Length < 2 Then ExpDateYear(1) = "0" & ExpDateYear(1)

                    expDateMonth = ExpDateYear(1) & "/" & ExpDateYear(0) & "/" & ExpDateYear(2)
                End If

                ' All date reshaping runs before this line. A date with fewer than three parts
                ' therefore fails with every field still at its default, while a date that
                ' Date.Parse rejects fails after OrderID is set.
                ret.OrderID = fields(0).Trim(ControlChars.Quote)
                ' Date.Parse uses the current culture. Whether the rebuilt first part is read as
                ' month or day therefore depends on that culture's date order.
                ret.OrderDate = Date.Parse(OrderDateEDV)
                ' NumericTime is parsed only when the column holds more than spaces and stays 0
                ' otherwise. It is read without trimming, relying on the parser having removed
                ' quotes.
                If Not String.IsNullOrEmpty(fields(2).Trim) Then
                    ret.NumericTime = Long.Parse(fields(2))
                End If
                ' Text columns are stored even when empty, as empty strings rather than Nothing.
                ' Their surrounding spaces stay, since only quote characters are trimmed from the
                ' ends.
                ret.ShipName = fields(3).Trim(ControlChars.Quote)
                ret.ShipAddress1 = fields(4).Trim(ControlChars.Quote)
                ret.ShipAddress2 = fields(5).Trim(ControlChars.Quote)
                ret.ShipCity = fields(6).Trim(ControlChars.Quote)
                ret.ShipState = fields(7).Trim(ControlChars.Quote)
                ret.ShipCountry = fields(8).Trim(ControlChars.Quote)
                ret.ShipZip = fields(9).Trim(ControlChars.Quote)
                ret.ShipPhone = fields(10).Trim(ControlChars.Quote)
                ret.BillName = fields(11).Trim(ControlChars.Quote)
                ret.BillAddress1 = fields(12).Trim(ControlChars.Quote)
                ret.BillAddress2 = fields(13).Trim(ControlChars.Quote)
                ret.BillCity = fields(14).Trim(ControlChars.Quote)
                ret.BillState = fields(15).Trim(ControlChars.Quote)
                ret.BillCountry = fields(16).Trim(ControlChars.Quote)
                ret.BillZip = fields(17).Trim(ControlChars.Quote)
                ret.BillPhone = fields(18).Trim(ControlChars.Quote)
                ret.Email = fields(19).Trim(ControlChars.Quote)
                ret.ReferringPage = fields(20).Trim(ControlChars.Quote)
                ret.EntryPoint = fields(21).Trim(ControlChars.Quote)
                ret.Shipping = fields(22).Trim(ControlChars.Quote)
                ret.PaymentMethod = fields(23).Trim(ControlChars.Quote)
                ret.CardNumber = fields(24).Trim(ControlChars.Quote)
                If Not String.IsNullOrEmpty(expDateMonth) Then ret.CardExpiry = Date.Parse(expDateMonth)
                ret.Comments = fields(26).Trim(ControlChars.Quote)
                ' Total and discount are parsed as en-US, like the item quantities and prices: the
                ' comma separates the fields, so the file writes amounts with a decimal point.
                If Not String.IsNullOrEmpty(fields(27).Trim) Then ret.Total = Decimal.Parse(fields(27).Trim(ControlChars.Quote), Globalization.NumberStyles.Float, New Globalization.CultureInfo("en-US"))
                ' An empty discount column leaves DiscountAmount at 0. A value with a thousands
                ' separator throws, which also leaves the later columns unread.
                If Not String.IsNullOrEmpty(fields(28).Trim) Then ret.DiscountAmount = Decimal.Parse(fields(28).Trim(ControlChars.Quote), Globalization.NumberStyles.Float, New Globalization.CultureInfo("en-US"))
                ret.LinkFrom = fields(29).Trim(ControlChars.Quote)
                ret.Warning = fields(30).Trim(ControlChars.Quote)
                ret.AuthCode = fields(31).Trim(ControlChars.Quote)
                ret.AVSCode = fields(32).Trim(ControlChars.Quote)
                ret.GiftMessage = fields(33).Trim(ControlChars.Quote)
                ret.CVVCode = fields(34).Trim(ControlChars.Quote)

                ret.PayPalAuth = fields(35).Trim(ControlChars.Quote)
                ret.PayPalTxID = fields(36).Trim(ControlChars.Quote)
                ret.PayPalMerchantEmail = fields(37).Trim(ControlChars.Quote)
                ret.PayPalPayerStatus = fields(38).Trim(ControlChars.Quote)
                ret.PayPalAddressStatus = fields(39).Trim(ControlChars.Quote)

                ret.ShipCompany = fields(40).Trim(ControlChars.Quote)
                ' Column 41 is the last one read, so any columns after it are ignored.
                ret.BillCompany = fields(41).Trim(ControlChars.Quote)
            Catch ex As Exception
                ' NoOrderTrigger is only ever set to True and never reset here, so the caller must
                ' clear it before the call. Exc is likewise written only on failure.
                NoOrderTrigger = True
                Exc = ex
            End Try
            Return ret
        End Function

        ''' <summary>
        ''' Copies every field into a new order. Strings, dates and numbers then change
        ''' independently. OrderedItems is the same list object, so adding or removing items through
        ''' the copy also changes the original's list.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsMagentoOrderDetails() With {.AuthCode = Me.AuthCode,
                .AVSCode = Me.AVSCode,
                .BillAddress1 = Me.BillAddress1,
                .BillAddress2 = Me.BillAddress2,
                .BillCity = Me.BillCity,
                .BillCompany = Me.BillCompany,
                .BillCountry = Me.BillCountry,
                .BillName = Me.BillName,
                .BillPhone = Me.BillPhone,
                .BillState = Me.BillState,
                .BillZip = Me.BillZip,
                .CardExpiry = Me.CardExpiry,
                .CardNumber = Me.CardNumber,
                .Comments = Me.Comments,
                .CVVCode = Me.CVVCode,
                .DiscountAmount = Me.DiscountAmount,
                .Email = Me.Email,
                .EntryPoint = Me.EntryPoint,
                .GiftMessage = Me.GiftMessage,
                .LinkFrom = Me.LinkFrom,
                .NumericTime = Me.NumericTime,
                .OrderDate = Me.OrderDate,
                .OrderedItems = Me.OrderedItems,
                .OrderID = Me.OrderID,
                .PaymentMethod = Me.PaymentMethod,
                .PayPalAddressStatus = Me.PayPalAddressStatus,
                .PayPalAuth = Me.PayPalAuth,
                .PayPalMerchantEmail = Me.PayPalMerchantEmail,
                .PayPalPayerStatus = Me.PayPalPayerStatus,
                .PayPalTxID = Me.PayPalTxID,
                .ReferringPage = Me.ReferringPage,
                .HptIdKey = Me.HptIdKey,
                .ShipAddress1 = Me.ShipAddress1,
                .ShipAddress2 = Me.ShipAddress2,
                .ShipCity = Me.ShipCity,
                .ShipCompany = Me.ShipCompany,
                .ShipCountry = Me.ShipCountry,
                .ShipName = Me.ShipName,
                .ShipPhone = Me.ShipPhone,
                .Shipping = Me.Shipping,
                .ShipState = Me.ShipState,
                .ShipZip = Me.ShipZip,
                .Total = Me.Total,
                .Warning = Me.Warning}
        End Function
    End Class
    ''' <summary>
    ''' A shipped order with its items, written out by ToString as one comma-separated line.
    ''' </summary>
    Public Class clsMagentoShippedOrder
        Implements ICloneable

        Public Property BelIdKey As Long
        Public Property OrderId As String
        Public Property TrackingNumber As String
        Public Property Method As String
        Public Property CaptureAmount As Decimal
        Public Property ItemList As List(Of clsMagentoItem)
        Public Property Invoice_pdf As String

        Public Function Clone() As Object Implements ICloneable.Clone
            ' ItemList is copied item by item.
            Return New clsMagentoShippedOrder() With {.BelIdKey = Me.BelIdKey,
                .CaptureAmount = Me.CaptureAmount,
                .Invoice_pdf = Me.Invoice_pdf,
                .ItemList = Me.ItemList.CloneListOrNull,
                .Method = Me.Method,
                .OrderId = Me.OrderId,
                .TrackingNumber = Me.TrackingNumber
                }
        End Function

        ''' <summary>
        ''' Produces "OrderId,Tracking,Method,Capture,codes,Invoice", with codes such as
        ''' "A::2;B::1.5" for two items. ItemList must not be Nothing. Decimals are written with a
        ''' decimal point in every culture, as FromCsv reads them.
        ''' </summary>
        Public Overrides Function ToString() As String
            ' Builds the codes column with each item as code::quantity. The FirstItem flag puts
            ' ";" only between items, so an empty ItemList yields an empty column.
            Dim ProductCodes As New System.Text.StringBuilder
            Dim FirstItem As Boolean = True
            For Each currItem In Me.ItemList
                If FirstItem Then
                    FirstItem = False
                    ProductCodes.Append(currItem.ProductCode & "::" & currItem.Quantity.ToString(Globalization.CultureInfo.InvariantCulture))
                Else
                    ProductCodes.Append(";" & currItem.ProductCode & "::" & currItem.Quantity.ToString(Globalization.CultureInfo.InvariantCulture))
                End If
            Next

            ' No value is quoted, so the line keeps six columns only while no value contains a
            ' comma. OrderId 100, tracking T1, method M, capture 12.5, one item A::2 and invoice
            ' inv.pdf give "100,T1,M,12.5,A::2,inv.pdf".
            Return Me.OrderId & "," & Me.TrackingNumber & "," & Me.Method & "," & Me.CaptureAmount.ToString(Globalization.CultureInfo.InvariantCulture) & "," & ProductCodes.ToString & "," & Me.Invoice_pdf
        End Function
    End Class
    ''' <summary>
    ''' Stock level of one sku, written by ToString as a quoted sku and a quantity.
    ''' </summary>
    Public Class clsMagentoItemStock
        Implements ICloneable
        Public Property sku As String
        Public Property qty As Decimal

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsMagentoItemStock() With {.qty = Me.qty, .sku = Me.sku}
        End Function

        Public Overrides Function ToString() As String
            ' For sku ABC and qty 3 this gives "ABC",3. qty is written with a decimal point in
            ' every culture.
            Return """" & Me.sku & """," & Me.qty.ToString(Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class
    ''' <summary>
    ''' Bundles one article with its base and sales prices, stock info, four extra images, five
    ''' papers and a list of material groups. Every member starts as a new empty instance, so none
    ''' is Nothing unless a caller sets it so.
    ''' </summary>
    Public Class clsArticleFastInput
        Implements ICloneable
        Public clsArticle As New CSStructure.clsArticle
        Public clsArticleBasePrice As New CSStructure.clsArticlePrice
        Public clsArticleSalesPrice As New CSStructure.clsArticlePrice
        Public clsArticleStockInfo As New CSStructure.clsArticleStockInfo
        Public clsArticleImage2 As New CSStructure.clsArticleImage
        Public clsArticleImage3 As New CSStructure.clsArticleImage
        Public clsArticleImage4 As New CSStructure.clsArticleImage
        Public clsArticleImage5 As New CSStructure.clsArticleImage
        Public clsArticlePaper1 As New CSStructure.clsArticlePaper
        Public clsArticlePaper2 As New CSStructure.clsArticlePaper
        Public clsArticlePaper3 As New CSStructure.clsArticlePaper
        Public clsArticlePaper4 As New CSStructure.clsArticlePaper
        Public clsArticlePaper5 As New CSStructure.clsArticlePaper
        Public clsArticleMaterialGroup As New List(Of CSStructure.clsArticleMaterialGroup)


        ''' <summary>
        ''' Each part is cloned through its own Clone and cast back to its type. A part that a
        ''' caller has set to Nothing makes this throw. The fresh parts that New created for Ret are
        ''' replaced one by one.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim Ret As New clsArticleFastInput
            Ret.clsArticle = DirectCast(Me.clsArticle.Clone, CSStructure.clsArticle)
            Ret.clsArticleBasePrice = DirectCast(Me.clsArticleBasePrice.Clone, CSStructure.clsArticlePrice)
            Ret.clsArticleSalesPrice = DirectCast(Me.clsArticleSalesPrice.Clone, CSStructure.clsArticlePrice)
            Ret.clsArticleStockInfo = DirectCast(Me.clsArticleStockInfo.Clone, CSStructure.clsArticleStockInfo)
            Ret.clsArticleImage2 = DirectCast(Me.clsArticleImage2.Clone, CSStructure.clsArticleImage)
            Ret.clsArticleImage3 = DirectCast(Me.clsArticleImage3.Clone, CSStructure.clsArticleImage)
            Ret.clsArticleImage4 = DirectCast(Me.clsArticleImage4.Clone, CSStructure.clsArticleImage)
            Ret.clsArticleImage5 = DirectCast(Me.clsArticleImage5.Clone, CSStructure.clsArticleImage)
            Ret.clsArticlePaper1 = DirectCast(Me.clsArticlePaper1.Clone, CSStructure.clsArticlePaper)
            Ret.clsArticlePaper2 = DirectCast(Me.clsArticlePaper2.Clone, CSStructure.clsArticlePaper)
            Ret.clsArticlePaper3 = DirectCast(Me.clsArticlePaper3.Clone, CSStructure.clsArticlePaper)
            Ret.clsArticlePaper4 = DirectCast(Me.clsArticlePaper4.Clone, CSStructure.clsArticlePaper)
            Ret.clsArticlePaper5 = DirectCast(Me.clsArticlePaper5.Clone, CSStructure.clsArticlePaper)
            ' The material group list is not copied: the clone and the original hold the same list
            ' instance, so changes to its items show in both.
            Ret.clsArticleMaterialGroup = Me.clsArticleMaterialGroup
            Return Ret
        End Function

    End Class


    Partial Public Class clsArticle
        Implements ICloneable
        ''' <summary>
        ''' IdKey and GroupKey start at -1 and the text fields empty. The nested objects are created
        ''' here, so a new article never holds Nothing in them.
        ''' </summary>
        Public Property IdKey As Long = -1
        Public Matchcode As String = ""
        Public Description1 As String = ""
        Public Description2 As String = ""
        Public Description3 As String = ""
        Public Description4 As String = ""
        Public Description5 As String = ""
        Public clsMain_Distributor As New CSStructure.clsMain
        Public ArticleNumber As String = ""
        Public DistributorArticleNumber As String = ""
        Public ArticleCode As String = ""
        Public EAN As String = ""
        Public clsMainType_Article As New CSStructure.clsMainType
        Public clsProductType As New CSStructure.clsProductType
        Public clsArticleAdditionalInfo As New CSStructure.clsArticleAdditionalInfo
        Public clsArticleAdditionalInternetInfo As New CSStructure.clsArticleAdditionalInternetInfo
        Public clsArticleBaseInfo As New CSStructure.clsArticleBaseInfo
        Public clsArticleSalesInfo As New CSStructure.clsArticleSalesInfo
        Public clsArticleLongtext As New CSStructure.clsArticleMemo
        Public clsArticleOfferingText As New CSStructure.clsArticleMemo
        Public clsArticleDetailInfo As New CSStructure.clsArticleMemo
        Public clsArticleProductInfo As New CSStructure.clsArticleMemo
        Public clsArticleCatalogDescription As New CSStructure.clsArticleMemo
        Public clsArticleVariant As New CSStructure.clsArticleVariant
        Public clsArticleImageStandard As New CSStructure.clsArticleImage
        ''' <summary>
        ''' Unlike the other nested members, the set list starts as Nothing and must be assigned
        ''' before any set is added.
        ''' </summary>
        Public Property lstArticleSets As List(Of CSStructure.clsArticleSet) = Nothing
        Public Marking As Boolean = False
        Public GroupKey As Long = -1
        Public IdKeyExtern As String = ""
    End Class
End Class
