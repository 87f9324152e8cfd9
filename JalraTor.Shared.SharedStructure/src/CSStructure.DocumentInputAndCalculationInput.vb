' Plain data containers for business documents: per-block visibility and height settings for the
' printed layout, header fields, desired and expected delivery, numbering codes per document kind,
' contact-evaluation and administration flags, returns, incoming payments and the line-item
' calculation inputs. Each nested class implements ICloneable, and each Clone builds a new
' instance, copies the fields one by one and calls Clone on nested objects, so the copy can be
' edited without touching the source. Nested objects are created by field initializers, and Clone
' relies on them still being set; only the clsSaveInfo fields start as Nothing, and Clone checks
' them before copying. Apart from one ToString and two fixed table-name properties, nothing here
' computes values: callers fill and read the public fields.
Partial Public Class CSStructure

    ''' <summary>
    ''' Layout settings for one document: an overall MainBlockHeight plus one clsBlockShow per
    ''' printable block, each saying whether that block is shown and how tall it is. Every block
    ''' field is created with its own instance, so no two blocks share state unless a caller assigns
    ''' the same object to two fields.
    ''' </summary>
    Public Class clsDocumentMainInput
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 until a caller assigns a key; Clone copies it unchanged, so a clone refers
        ''' to the same stored record.
        ''' </summary>
        Public IdKey As Int64 = -1
        ''' <summary>
        ''' Stored independently of the block heights below; nothing in this class adds the block
        ''' heights up or checks them against this value.
        ''' </summary>
        Public MainBlockHeight As Decimal = 0
        ''' <summary>
        ''' Each block starts hidden with height 0, because that is the clsBlockShow default.
        ''' </summary>
        Public AddressVisitor As New clsBlockShow
        Public AddressShipping As New clsBlockShow
        Public AddressBilling As New clsBlockShow
        Public AddressContactPerson As New clsBlockShow
        Public Header As New clsBlockShow
        Public Footer As New clsBlockShow
        Public DocumentText As New clsBlockShow

        Public Association As New clsBlockShow
        Public Agent2 As New clsBlockShow
        Public Agent3 As New clsBlockShow
        Public Agent4 As New clsBlockShow
        Public Agent5 As New clsBlockShow
        Public Project As New clsBlockShow
        Public [Object] As New clsBlockShow

        Public ExpectedDelivery As New clsBlockShow
        Public Reminder As New clsBlockShow
        Public PaymentPractice As New clsBlockShow
        Public DeliveryCondition As New clsBlockShow
        Public Dispatch As New clsBlockShow
        Public BriefCase As New clsBlockShow
        Public Container As New clsBlockShow

        Public Saison As New clsBlockShow
        Public CostAllocation As New clsBlockShow
        Public DunningInfo As New clsBlockShow
        Public EDI As New clsBlockShow

        Public DocumentLinkDelivery As New clsBlockShow
        Public DocumentLinkBill As New clsBlockShow
        Public DocumentLinkBooking As New clsBlockShow

        Public DocumentRetoure As New clsBlockShow

        ''' <summary>
        ''' A free string copied as is; this class neither parses nor validates it, so its format is
        ''' fixed by whatever code writes and reads it.
        ''' </summary>
        Public BlockSort As String = ""

        ''' <summary>
        ''' Produces a deep copy: all 29 block fields are cloned through clsBlockShow.Clone, which
        ''' copies Show and Height into a new instance, so toggling a block on the clone leaves the
        ''' source untouched. Every block field must be non-Nothing when this runs, because calling
        ''' Clone on a Nothing field raises NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim cls As New clsDocumentMainInput()
            cls.IdKey = Me.IdKey
            cls.MainBlockHeight = Me.MainBlockHeight
            ' The CType cast is needed because ICloneable.Clone returns Object; it cannot fail
            ' here, since clsBlockShow.Clone always returns a clsBlockShow.
            cls.AddressVisitor = CType(Me.AddressVisitor.Clone, clsBlockShow)
            cls.AddressShipping = CType(Me.AddressShipping.Clone, clsBlockShow)
            cls.AddressBilling = CType(Me.AddressBilling.Clone, clsBlockShow)
            cls.AddressContactPerson = CType(Me.AddressContactPerson.Clone, clsBlockShow)
            cls.Header = CType(Me.Header.Clone, clsBlockShow)
            cls.Footer = CType(Me.Footer.Clone, clsBlockShow)
            cls.DocumentText = CType(Me.DocumentText.Clone, clsBlockShow)
            cls.Association = CType(Me.Association.Clone, clsBlockShow)
            cls.Agent2 = CType(Me.Agent2.Clone, clsBlockShow)
            cls.Agent3 = CType(Me.Agent3.Clone, clsBlockShow)
            cls.Agent4 = CType(Me.Agent4.Clone, clsBlockShow)
            cls.Agent5 = CType(Me.Agent5.Clone, clsBlockShow)
            cls.Project = CType(Me.Project.Clone, clsBlockShow)
            cls.Object = CType(Me.Object.Clone, clsBlockShow)
            cls.ExpectedDelivery = CType(Me.ExpectedDelivery.Clone, clsBlockShow)
            cls.Reminder = CType(Me.Reminder.Clone, clsBlockShow)
            cls.PaymentPractice = CType(Me.PaymentPractice.Clone, clsBlockShow)
            cls.DeliveryCondition = CType(Me.DeliveryCondition.Clone, clsBlockShow)
            cls.Dispatch = CType(Me.Dispatch.Clone, clsBlockShow)
            cls.BriefCase = CType(Me.BriefCase.Clone, clsBlockShow)
            cls.Container = CType(Me.Container.Clone, clsBlockShow)
            cls.Saison = CType(Me.Saison.Clone, clsBlockShow)
            cls.CostAllocation = CType(Me.CostAllocation.Clone, clsBlockShow)
            cls.DunningInfo = CType(Me.DunningInfo.Clone, clsBlockShow)
            cls.EDI = CType(Me.EDI.Clone, clsBlockShow)
            cls.DocumentLinkDelivery = CType(Me.DocumentLinkDelivery.Clone, clsBlockShow)
            cls.DocumentLinkBill = CType(Me.DocumentLinkBill.Clone, clsBlockShow)
            cls.DocumentLinkBooking = CType(Me.DocumentLinkBooking.Clone, clsBlockShow)
            cls.DocumentRetoure = CType(Me.DocumentRetoure.Clone, clsBlockShow)
            ' Sharing the string reference is enough for a copy, because .NET strings are
            ' immutable.
            cls.BlockSort = Me.BlockSort
            Return cls
        End Function
    End Class

    ''' <summary>
    ''' Visibility flag and height for a single layout block. Both fields are value types, so a
    ''' clone is fully independent of the source.
    ''' </summary>
    Public Class clsBlockShow
        Implements ICloneable

        Public Show As Boolean = False
        Public Height As Decimal = 0

        ''' <summary>
        ''' Builds the copy with an object initializer. For Show = True and Height = 12.5 it returns
        ''' a new instance with exactly those two values.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return New clsBlockShow With {.Show = Me.Show, .Height = Me.Height}
        End Function

        ''' <summary>
        ''' Gives a readable form for debugging. For Show = True and Height = 12.5 the result is
        ''' "Show: True - Height: 12.5". Interpolation uses the current culture, so a culture with a
        ''' decimal comma writes 12,5.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return $"Show: {Me.Show} - Height: {Me.Height}"
        End Function

    End Class

    ''' <summary>
    ''' Header data of a document: dates, distributor, up to five agents, note, numbers, customer
    ''' references, desired delivery, tax flag, reason, clerk, order type and free info texts. Each
    ''' reference field is created in its initializer, so a fresh instance never holds Nothing in
    ''' them.
    ''' </summary>
    Public Class clsDocumentHeaderInput
        Implements ICloneable

        Public clsCSDate_DocumentDate As New clsCSDate
        Public clsCSDate_CreationDate As New clsCSDate
        Public clsDocumentDistributor As New clsDocumentDistributor
        Public clsDocumentAgent As New clsDocumentAgent
        Public clsDocumentAgent2 As New clsDocumentAgent
        Public clsDocumentAgent3 As New clsDocumentAgent
        Public clsDocumentAgent4 As New clsDocumentAgent
        Public clsDocumentAgent5 As New clsDocumentAgent
        Public clsDocumentDocumentNote As New clsDocumentDocumentNote
        Public DocumentNumber As String = ""
        Public ProcessNumber As String = ""
        Public clsCSDate_CustomerDocumentDate As New clsCSDate
        Public CustomerDocumentNumber As String = ""
        Public CustomerMark As String = ""
        Public clsDocumentDesiredDelivery As New clsDocumentDesiredDelivery 'DesiredDelivery
        ''' <summary>
        ''' Defaults to True, unlike the Boolean flags elsewhere in this file, which start False;
        ''' callers that build a header from scratch get sales tax switched on unless they clear it.
        ''' </summary>
        Public SalesTax As Boolean = True
        Public DocumentReason As String = ""

        ''' <summary>
        ''' Typed as clsMain, the same type clsDocumentMain uses for its main record, rather than a
        ''' dedicated clerk class.
        ''' </summary>
        Public clsDocumentClerk As New clsMain 'DocumentClerk

        ''' <summary>
        ''' Has no initializer, so a new instance holds the enum's zero value; Clone copies it as
        ''' is.
        ''' </summary>
        Public enumOrderType As enumOrderType
        Public OrderInfo As String = ""
        Public clsCSDate_ShippingTransferInfo As New clsCSDate
        Public CreditInfo As String = ""
        Public ShippingInfo As String = ""

        ''' <summary>
        ''' Copies all header fields. Nested dates, agents, note, distributor, desired delivery and
        ''' clerk are each duplicated through their own Clone and cast back to their type, while
        ''' strings, Booleans and the enum are assigned directly. Every nested field must be
        ''' non-Nothing, or the Clone call on it raises NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim e As New clsDocumentHeaderInput
            e.clsCSDate_DocumentDate = CType(Me.clsCSDate_DocumentDate.Clone, clsCSDate)
            e.clsCSDate_CreationDate = CType(Me.clsCSDate_CreationDate.Clone, clsCSDate)
            e.clsDocumentDistributor = CType(Me.clsDocumentDistributor.Clone, clsDocumentDistributor)
            e.clsDocumentAgent = CType(Me.clsDocumentAgent.Clone, clsDocumentAgent)
            e.clsDocumentAgent2 = CType(Me.clsDocumentAgent2.Clone, clsDocumentAgent)
            e.clsDocumentAgent3 = CType(Me.clsDocumentAgent3.Clone, clsDocumentAgent)
            e.clsDocumentAgent4 = CType(Me.clsDocumentAgent4.Clone, clsDocumentAgent)
            e.clsDocumentAgent5 = CType(Me.clsDocumentAgent5.Clone, clsDocumentAgent)
            e.clsDocumentDocumentNote = CType(Me.clsDocumentDocumentNote.Clone, clsDocumentDocumentNote)
            e.DocumentNumber = Me.DocumentNumber
            e.ProcessNumber = Me.ProcessNumber
            e.clsCSDate_CustomerDocumentDate = CType(Me.clsCSDate_CustomerDocumentDate.Clone, clsCSDate)
            e.CustomerDocumentNumber = Me.CustomerDocumentNumber
            e.CustomerMark = Me.CustomerMark
            e.clsDocumentDesiredDelivery = CType(Me.clsDocumentDesiredDelivery.Clone, clsDocumentDesiredDelivery)
            e.SalesTax = Me.SalesTax
            e.DocumentReason = Me.DocumentReason
            e.clsDocumentClerk = CType(Me.clsDocumentClerk.Clone, clsMain)
            e.enumOrderType = Me.enumOrderType
            e.OrderInfo = Me.OrderInfo
            e.CreditInfo = Me.CreditInfo
            e.ShippingInfo = Me.ShippingInfo
            ' Assigned last, out of declaration order; the order has no effect, since every
            ' assignment goes to a separate field of the new instance.
            e.clsCSDate_ShippingTransferInfo = CType(Me.clsCSDate_ShippingTransferInfo.Clone, clsCSDate)
            Return e
        End Function
    End Class

    ''' <summary>
    ''' Desired delivery given as a date, a calendar-week text and a free info text, plus IsFixDate.
    ''' Nothing in this class enforces that only one of date or week is filled.
    ''' </summary>
    Public Class clsDocumentDesiredDelivery
        Implements ICloneable

        Public clsCSDate_Date As New clsCSDate
        Public CalendarWeek As String = ""
        Public Info As String = ""
        ''' <summary>
        ''' Starts False; Clone copies it, so a clone keeps the same fixed-date choice.
        ''' </summary>
        Public IsFixDate As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim cls As New clsDocumentDesiredDelivery
            cls.clsCSDate_Date = CType(Me.clsCSDate_Date.Clone, clsCSDate)
            cls.CalendarWeek = Me.CalendarWeek
            cls.Info = Me.Info
            cls.IsFixDate = Me.IsFixDate
            Return cls
        End Function
    End Class

    ''' <summary>
    ''' Pairs a record key with its main data and optional save information.
    ''' </summary>
    Public Class clsDocumentMain
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public clsMain As New clsMain
        ''' <summary>
        ''' Declared without New, so it stays Nothing until a caller assigns it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim e As New clsDocumentMain
            e.IdKey = Me.IdKey
            e.clsMain = CType(Me.clsMain.Clone, clsMain)
            ' Clones clsSaveInfo only when it is present; a Nothing source gives a Nothing copy
            ' instead of raising NullReferenceException.
            e.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo), Nothing)
            Return e
        End Function
    End Class

    ''' <summary>
    ''' One clsNumbering per document kind, each created in its initializer, so Clone can call Clone
    ''' on all nine without a Nothing check.
    ''' </summary>
    Public Class clsDocumentNumbering
        Implements ICloneable

        Public Request As New clsNumbering
        Public Offering As New clsNumbering
        Public Order As New clsNumbering
        Public Delivery As New clsNumbering
        Public Bill As New clsNumbering
        Public Credit As New clsNumbering
        Public Retoure As New clsNumbering
        Public Booking As New clsNumbering
        Public AAccountBill As New clsNumbering

        ''' <summary>
        ''' Each of the nine entries is copied through clsNumbering.Clone, which copies Code and
        ''' both counters, so changing a counter on the clone never moves the source's numbering.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim cls As New clsDocumentNumbering
            cls.Request = CType(Me.Request.Clone, clsNumbering)
            cls.Offering = CType(Me.Offering.Clone, clsNumbering)
            cls.Order = CType(Me.Order.Clone, clsNumbering)
            cls.Delivery = CType(Me.Delivery.Clone, clsNumbering)
            cls.Bill = CType(Me.Bill.Clone, clsNumbering)
            cls.Credit = CType(Me.Credit.Clone, clsNumbering)
            cls.Retoure = CType(Me.Retoure.Clone, clsNumbering)
            cls.Booking = CType(Me.Booking.Clone, clsNumbering)
            cls.AAccountBill = CType(Me.AAccountBill.Clone, clsNumbering)
            Return cls
        End Function

    End Class

    ''' <summary>
    ''' Numbering settings for one document kind: a code string and two Int64 counters that both
    ''' start at 1.
    ''' </summary>
    Public Class clsNumbering
        Implements ICloneable

        Public Code As String = ""
        Public NumberingStart As Int64 = 1 ' nicht direkt zugreifen
        Public NumberingFollowingYear As Int64 = 1 ' nicht direkt zugreifen

        ''' <summary>
        ''' Copies the code and both counters. All three are immutable or value types, so the copy
        ''' is fully independent of the source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim cls As New clsNumbering()
            cls.Code = Me.Code
            cls.NumberingStart = Me.NumberingStart
            cls.NumberingFollowingYear = Me.NumberingFollowingYear
            Return cls
        End Function
    End Class

    ''' <summary>
    ''' One flag per document kind, including Cash, which has no counterpart in
    ''' clsDocumentNumbering. All flags start False.
    ''' </summary>
    Public Class clsDocumentContactEvaluation
        Implements ICloneable

        Public Request As Boolean = False
        Public Offering As Boolean = False
        Public Order As Boolean = False
        Public Delivery As Boolean = False
        Public Bill As Boolean = False
        Public Credit As Boolean = False
        Public Cash As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Copies all seven Booleans in one object initializer, so the copy is independent of
            ' the source.
            Return New clsDocumentContactEvaluation With {.Request = Me.Request, .Offering = Me.Offering, .Order = Me.Order, .Delivery = Me.Delivery, .Bill = Me.Bill, .Credit = Me.Credit, .Cash = Me.Cash}
        End Function
    End Class

    ''' <summary>
    ''' Administration mode plus four per-kind "WithoutTakeOver" flags, copied together by Clone.
    ''' </summary>
    Public Class clsDocumentAdministration
        Implements ICloneable

        ''' <summary>
        ''' Defaults to enumDocumentAdministration.All, while the four flags below default to False.
        ''' </summary>
        Public enumDocumentAdministration As enumDocumentAdministration = enumDocumentAdministration.All
        Public OrderWithoutTakeOver As Boolean = False
        Public DeliveryWithoutTakeOver As Boolean = False
        Public BillWithoutTakeOver As Boolean = False
        Public CreditWithoutTakeOver As Boolean = False

        ''' <summary>
        ''' All five fields are value types, so this shallow copy is already a full copy.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return New clsDocumentAdministration With {.enumDocumentAdministration = Me.enumDocumentAdministration, .OrderWithoutTakeOver = Me.OrderWithoutTakeOver, .DeliveryWithoutTakeOver = Me.DeliveryWithoutTakeOver, .BillWithoutTakeOver = Me.BillWithoutTakeOver, .CreditWithoutTakeOver = Me.CreditWithoutTakeOver}
        End Function
    End Class

    ''' <summary>
    ''' Same shape as clsDocumentDesiredDelivery without IsFixDate; the two types are not related,
    ''' so code cannot treat one as the other.
    ''' </summary>
    Public Class clsDocumentExpectedDelivery
        Implements ICloneable

        Public clsCSDate_Date As New clsCSDate
        Public CalendarWeek As String = ""
        Public Info As String = ""

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim cls As New clsDocumentExpectedDelivery
            cls.clsCSDate_Date = CType(Me.clsCSDate_Date.Clone, clsCSDate)
            cls.CalendarWeek = Me.CalendarWeek
            cls.Info = Me.Info
            Return cls
        End Function

    End Class


    ''' <summary>
    ''' Return-processing record tied to a document through DocumentIdKey. It exposes its storage
    ''' table and primary-key column names as read-only properties that always return the same
    ''' strings.
    ''' </summary>
    Public Class clsDocumentRetoure
        Implements ICloneable

        ''' <summary>
        ''' Declared As Object although it always returns a String, so callers must convert it
        ''' before using it as text.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "D_BelegRetoure"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "BelRet_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' Both keys start at -1 until a caller assigns them; Clone copies both, so a clone points
        ''' at the same stored row and the same document.
        ''' </summary>
        Public IdKey As Int64 = -1
        Public DocumentIdKey As Int64 = -1
        Public Info As String = ""
        Public enumRetoureProcessing As enumRetoureProcessing = enumRetoureProcessing.None
        Public RefundRate As Decimal = 0
        Public clsCsDate_ReturnsReceipt As New clsCSDate
        Public clsCsDate_ReturnsInspection As New clsCSDate
        Public enumOuterPackingDamage As enumPackingDamage = enumPackingDamage.None
        Public ReturnsClosed As Boolean = False
        ''' <summary>
        ''' Stays Nothing until assigned, like the other clsSaveInfo fields in this file.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies every field. The two receipt and inspection dates go through clsCSDate.Clone, and
        ''' clsSaveInfo is cloned only when present, so a record that has never been saved clones
        ''' without error.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim e As New clsDocumentRetoure
            e.IdKey = Me.IdKey
            e.DocumentIdKey = Me.DocumentIdKey
            ' The unqualified Info resolves to Me.Info, so this assignment copies the same value
            ' as the qualified assignments around it.
            e.Info = Info
            e.enumRetoureProcessing = Me.enumRetoureProcessing
            e.RefundRate = Me.RefundRate
            e.clsCsDate_ReturnsReceipt = CType(Me.clsCsDate_ReturnsReceipt.Clone, clsCSDate)
            e.clsCsDate_ReturnsInspection = CType(Me.clsCsDate_ReturnsInspection.Clone, clsCSDate)
            e.enumOuterPackingDamage = Me.enumOuterPackingDamage
            e.ReturnsClosed = Me.ReturnsClosed
            e.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo), Nothing)
            Return e
        End Function

    End Class

    ''' <summary>
    ''' One incoming payment: its key, a MainIdKey, the linked document, date, amount, cash discount
    ''' as both a percent and a sum, payment character, bank connection and a cancellation block.
    ''' Nothing here ties CashDiscountSum to CashDiscountPercent and Sum; both are stored as given.
    ''' </summary>
    Public Class clsIncomingPayments
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public MainIdKey As Int64 = -1
        Public clsDocument As New clsDocument '' Document IdKey or Manuell
        Public clsCSDate_Date As New clsCSDate
        Public Sum As Decimal = 0
        Public CashDiscountPercent As Decimal = 0
        Public CashDiscountSum As Decimal = 0
        Public Comment As String = ""
        Public PaymentCharacter As enumPaymentCharacter = enumPaymentCharacter.None
        Public clsMainBankConnection As New clsMainBankConnection
        ''' <summary>
        ''' The cancellation fields are separate values; this class does not clear or check them
        ''' when Cancelation is False.
        ''' </summary>
        Public Cancelation As Boolean = False
        Public clsCSDate_CancelationDate As New clsCSDate
        Public CancelationSum As Decimal = 0
        Public CancelationCost As Decimal = 0
        Public CancelationComment As String = ""
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Deep-copies the linked document, both dates and the bank connection through their own
        ''' Clone methods, and clones clsSaveInfo only when present. The remaining fields are values
        ''' or strings and are assigned directly.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim e As New clsIncomingPayments
            e.IdKey = Me.IdKey
            e.MainIdKey = Me.MainIdKey
            e.clsDocument = CType(Me.clsDocument.Clone, clsDocument)
            e.clsCSDate_Date = CType(Me.clsCSDate_Date.Clone, clsCSDate)
            e.Sum = Me.Sum
            e.CashDiscountPercent = Me.CashDiscountPercent
            e.CashDiscountSum = Me.CashDiscountSum
            e.Comment = Me.Comment
            e.PaymentCharacter = Me.PaymentCharacter
            e.clsMainBankConnection = CType(Me.clsMainBankConnection.Clone, clsMainBankConnection)
            e.Cancelation = Me.Cancelation
            e.clsCSDate_CancelationDate = CType(Me.clsCSDate_CancelationDate.Clone, clsCSDate)
            e.CancelationSum = Me.CancelationSum
            e.CancelationCost = Me.CancelationCost
            e.CancelationComment = Me.CancelationComment
            e.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo), Nothing)
            Return e
        End Function


    End Class

    ''' <summary>
    ''' Holds an aggregated payment total and how many payments it covers; both start at 0, and
    ''' nothing here computes them.
    ''' </summary>
    Public Class clsIncomingPaymentsSumInfo
        Implements ICloneable

        Public Sum As Decimal = 0
        Public Count As Int64 = 0

        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Both fields are value types, so this object initializer yields an independent copy.
            Return New clsIncomingPaymentsSumInfo With {.Sum = Me.Sum, .Count = Me.Count}
        End Function
    End Class

    ''' <summary>
    ''' Wraps one calculation input together with a flag that marks it as entered without an
    ''' article. The nested input is created up front, so Clone can call its Clone without a Nothing
    ''' check.
    ''' </summary>
    Public Class clsCalculationInputWithoutArticle
        Implements ICloneable

        Public InputWithoutArticle As Boolean = False
        Public clsCalculationInput As New clsCalculationInput()

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim cls As New clsCalculationInputWithoutArticle
            cls.InputWithoutArticle = Me.InputWithoutArticle
            ' Goes through clsCalculationInput.Clone, which copies every field, so editing amounts
            ' on the copy never changes the source line.
            cls.clsCalculationInput = CType(Me.clsCalculationInput.Clone, clsCalculationInput)
            Return cls
        End Function

    End Class

    ''' <summary>
    ''' Eingabefelder innerhalb der Kalkulation
    ''' </summary>
    Public Class clsCalculationInput
        Implements ICloneable
        ''' <summary>
        ''' Every field of this class is a Decimal, Boolean or enum value, and all start at 0, False
        ''' or None. This class stores the amounts as given; nothing here derives one amount from
        ''' another, such as Sum from Lot and Price.
        ''' </summary>
        Public Lot As Decimal = 0
        Public Price As Decimal = 0
        Public GrossPrice As Decimal = 0
        Public GrossPriceInput As Boolean = False
        Public PriceInput As enumPriceInput = enumPriceInput.None

        Public Sum As Decimal = 0

        Public GrossSum As Decimal = 0
        Public SumNet As Decimal = 0
        Public GrossSumNet As Decimal = 0
        Public SumBase As Decimal = 0
        Public GrossSumBase As Decimal = 0
        Public SumGrossProfit As Decimal = 0
        Public GrossSumGrossProfit As Decimal = 0
        Public SumAddition As Decimal = 0
        Public GrossSumAddition As Decimal = 0
        Public SumReduction As Decimal = 0
        Public GrossSumReduction As Decimal = 0
        Public SumQualifyingForCashDiscount As Decimal = 0
        Public GrossSumQualifyingForCashDiscount As Decimal = 0

        Public WeightArticle As Decimal = 0
        Public SumWeight As Decimal = 0
        Public VolumeArticle As Decimal = 0
        Public SumVolume As Decimal = 0

        Public AdditionPercent As Decimal = 0
        Public AdditionSum As Decimal = 0

        ''' <summary>
        ''' The allowance, provision and input-mode fields come in groups per kind, with net sum,
        ''' gross sum and an enumCalculationInput. Clone copies each group as a unit, so a clone
        ''' keeps the values and the recorded entry mode together.
        ''' </summary>
        Public LicenceAdditionNet As Decimal = 0
        Public LicenceAdditionNetSum As Decimal = 0
        Public AllowancePercent As Decimal = 0
        Public AllowanceSum As Decimal = 0
        Public Allowance2Percent As Decimal = 0
        Public Allowance2Sum As Decimal = 0
        Public GrossAllowanceSum As Decimal = 0
        Public AllowanceInput As enumCalculationInput = enumCalculationInput.None
        Public GrossAllowance2Sum As Decimal = 0
        Public Allowance2Input As enumCalculationInput = enumCalculationInput.None

        Public AgencyProvisionPercent As Decimal = 0
        Public AgencyProvisionSum As Decimal = 0
        Public GrossAgencyProvisionSum As Decimal = 0
        Public AgencyProvisionInput As enumCalculationInput = enumCalculationInput.None
        Public AgentProvisionPercent As Decimal = 0
        Public AgentProvisionSum As Decimal = 0
        Public GrossAgentProvisionSum As Decimal = 0
        Public AgentProvisionInput As enumCalculationInput = enumCalculationInput.None
        Public Agent2ProvisionPercent As Decimal = 0
        Public Agent2ProvisionSum As Decimal = 0
        Public GrossAgent2ProvisionSum As Decimal = 0
        Public Agent2ProvisionInput As enumCalculationInput = enumCalculationInput.None
        Public Agent3ProvisionPercent As Decimal = 0
        Public Agent3ProvisionSum As Decimal = 0
        Public GrossAgent3ProvisionSum As Decimal = 0
        Public Agent3ProvisionInput As enumCalculationInput = enumCalculationInput.None


        ''' <summary>
        ''' Amount and quantity pairs for order, delivery, bill and credit, kept separate from the
        ''' main Sum and Lot above.
        ''' </summary>
        Public Sum_Order As Decimal = 0
        Public SumLot_Order As Decimal = 0
        Public Sum_Delivery As Decimal = 0
        Public SumLot_Delivery As Decimal = 0
        Public Sum_Bill As Decimal = 0
        Public SumLot_Bill As Decimal = 0
        Public Sum_Credit As Decimal = 0
        Public SumLot_Credit As Decimal = 0

        ''' <summary>
        ''' Copies each field in the order of declaration. Since every field is a value type, a
        ''' plain assignment is a full copy and the result shares no state with the source. A new
        ''' field added to this class must also be added here, or clones will silently reset it to
        ''' its default.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim cls As New clsCalculationInput
            cls.Lot = Me.Lot
            cls.Price = Me.Price
            cls.GrossPrice = Me.GrossPrice
            cls.GrossPriceInput = Me.GrossPriceInput
            cls.PriceInput = Me.PriceInput

            cls.Sum = Me.Sum

            cls.GrossSum = Me.GrossSum
            cls.SumNet = Me.SumNet
            cls.GrossSumNet = Me.GrossSumNet
            cls.SumBase = Me.SumBase
            cls.GrossSumBase = Me.GrossSumBase
            cls.SumGrossProfit = Me.SumGrossProfit
            cls.GrossSumGrossProfit = Me.GrossSumGrossProfit
            cls.SumAddition = Me.SumAddition
            cls.GrossSumAddition = Me.GrossSumAddition
            cls.SumReduction = Me.SumReduction
            cls.GrossSumReduction = Me.GrossSumReduction
            cls.SumQualifyingForCashDiscount = Me.SumQualifyingForCashDiscount
            cls.GrossSumQualifyingForCashDiscount = Me.GrossSumQualifyingForCashDiscount

            cls.WeightArticle = Me.WeightArticle
            cls.SumWeight = Me.SumWeight
            cls.VolumeArticle = Me.VolumeArticle
            cls.SumVolume = Me.SumVolume

            cls.AdditionPercent = Me.AdditionPercent
            cls.AdditionSum = Me.AdditionSum

            cls.LicenceAdditionNet = Me.LicenceAdditionNet
            cls.LicenceAdditionNetSum = Me.LicenceAdditionNetSum
            cls.AllowancePercent = Me.AllowancePercent
            cls.AllowanceSum = Me.AllowanceSum
            cls.Allowance2Percent = Me.Allowance2Percent
            cls.Allowance2Sum = Me.Allowance2Sum
            cls.GrossAllowanceSum = Me.GrossAllowanceSum
            cls.AllowanceInput = Me.AllowanceInput
            cls.GrossAllowance2Sum = Me.GrossAllowance2Sum
            cls.Allowance2Input = Me.Allowance2Input
            cls.AgencyProvisionPercent = Me.AgencyProvisionPercent
            cls.AgencyProvisionSum = Me.AgencyProvisionSum
            cls.GrossAgencyProvisionSum = Me.GrossAgencyProvisionSum
            cls.AgencyProvisionInput = Me.AgencyProvisionInput
            cls.AgentProvisionPercent = Me.AgentProvisionPercent
            cls.AgentProvisionSum = Me.AgentProvisionSum
            cls.GrossAgentProvisionSum = Me.GrossAgentProvisionSum
            cls.AgentProvisionInput = Me.AgentProvisionInput
            cls.Agent2ProvisionPercent = Me.Agent2ProvisionPercent
            cls.Agent2ProvisionSum = Me.Agent2ProvisionSum
            cls.GrossAgent2ProvisionSum = Me.GrossAgent2ProvisionSum
            cls.Agent2ProvisionInput = Me.Agent2ProvisionInput
            cls.Agent3ProvisionPercent = Me.Agent3ProvisionPercent
            cls.Agent3ProvisionSum = Me.Agent3ProvisionSum
            cls.GrossAgent3ProvisionSum = Me.GrossAgent3ProvisionSum
            cls.Agent3ProvisionInput = Me.Agent3ProvisionInput
            cls.Sum_Order = Me.Sum_Order
            cls.SumLot_Order = Me.SumLot_Order
            cls.Sum_Delivery = Me.Sum_Delivery
            cls.SumLot_Delivery = Me.SumLot_Delivery
            cls.Sum_Bill = Me.Sum_Bill
            cls.SumLot_Bill = Me.SumLot_Bill
            cls.Sum_Credit = Me.Sum_Credit
            cls.SumLot_Credit = Me.SumLot_Credit
            Return cls
        End Function
    End Class

End Class
