' Holds two data classes for business documents: a settings record for automatic EDI mailing, and
' clsDocument, the full document record with header, addresses, payment, delivery, positions,
' links and payment schedules. clsDocument exposes its parts as public fields and creates most
' nested objects when it is constructed, so callers can write into nested members straight away.
' MatchCode and IsCustomerPortalOrder are computed on each read from other fields rather than
' stored. Clone builds a copy of the document by calling Clone on each nested object and CloneList
' on each array, so the copy can be edited apart from the source.
Imports Newtonsoft.Json
Imports JalraTor.[Shared].SharedStructure.CSConverterPackage
Imports JalraTor.[Shared].SharedStructure.KanBan


Partial Public Class CSStructure

    ''' <summary>
    ''' A plain settings record with no logic of its own; the None enum values, the empty RunTime
    ''' and the Nothing date are its defaults until a caller fills them.
    ''' </summary>
    Public Class clsEdiAutomaticSettings
        Implements iEdiAutomaticSettings


        Property EdiVersion As enumEdiDocument = enumEdiDocument.None Implements iEdiAutomaticSettings.EdiVersion
        Property AutomaticMode As enumEdiAutomaticMailMode = enumEdiAutomaticMailMode.None Implements iEdiAutomaticSettings.AutomaticMode
        ''' <summary>
        ''' RunTime is kept as free text; nothing here checks or parses its format.
        ''' </summary>
        Property RunTime As String = "" Implements iEdiAutomaticSettings.RunTime
        Property LastChangeDate As Date? = Nothing Implements iEdiAutomaticSettings.LastChangeDate

    End Class


    Partial Public Class clsDocument
        Implements ICloneable, iKanbanMainInfo


        ''' <summary>
        ''' Defaults to -1. Clone copies it unchanged, so a clone carries the same IdKey as its
        ''' source.
        ''' </summary>
        Property IdKey As Long = -1 Implements iKanbanMainInfo.IdKey


        ''' <summary>
        ''' Built on each read from DocumentKeyPrefix followed by DocumentKey, e.g. prefix "ANR"
        ''' with key 1042 gives "ANR1042". An empty prefix gives only the digits "1042", and a
        ''' Nothing prefix gives an empty string. The setter discards the value, so assigning
        ''' MatchCode has no effect.
        ''' </summary>
        Public Property MatchCode As String Implements iKanbanMainInfo.MatchCode
            Get
                Dim tmp As String = String.Empty
                If Me.DocumentKeyPrefix IsNot Nothing Then
                    tmp &= Me.DocumentKeyPrefix & CStr(Me.DocumentKey)
                End If
                Return tmp
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' AndAlso short-circuits, so a missing clsSaveInfo or an empty NewUserIdKey returns False
        ''' without an exception. Example: NewUserIdKey 57 and clsMain.IdKey 57 give True, while 57
        ''' against 58 gives False.
        ''' </summary>
        Public ReadOnly Property IsCustomerPortalOrder As Boolean
            Get
                Return Me.clsSaveInfo IsNot Nothing AndAlso Me.clsSaveInfo.NewUserIdKey.HasValue AndAlso Me.clsSaveInfo.NewUserIdKey.Value = Me.clsMain.IdKey
            End Get
        End Property

        ''' <summary>
        ''' These nested objects are created with the document. Clone relies on that, because it
        ''' calls Clone on them directly; a field a caller has set to Nothing would throw there.
        ''' </summary>
        Public clsTicket As New clsTicket
        Public clsMain As New clsMain
        Public clsMainCustomerAdditionalInfo As New clsMainCustomerAdditionalInfo
        ''' <summary>
        ''' Die Herkunft des Datensatzes
        ''' </summary>
        Public DocumentSource As enumDocumentSource = enumDocumentSource.None
        ''' <summary>
        ''' Documenttype, enum_Documentart
        ''' </summary>
        Public DocumentType As enumDocumentType = enumDocumentType.None
        ''' <summary>
        ''' Der MatchCode für die besdere identifizierung des Belegs
        ''' z.b. 'ANR' für ein Angebot
        ''' </summary>
        Public DocumentKeyPrefix As String = ""
        ''' <summary>
        ''' Laufende Sequenz innerhalb des Documenttyps
        ''' </summary>
        Public DocumentKey As Long = Nothing
        ''' <summary>
        ''' Both default to 0 and are copied as plain values by Clone.
        ''' </summary>
        Public tmpNumberStart As Long = 0
        Public tmpNumberFollowingYear As Long = 0
        Public clsDocumentHeaderInput As New clsDocumentHeaderInput
        ''' <summary>
        ''' Decimal is a value type, so = Nothing makes these 0D. An unset amount therefore cannot
        ''' be told apart from a real zero.
        ''' </summary>
        Public AutomaticPosting As Decimal = Nothing
        Public AutomaticCashDiscountPercent As Decimal = Nothing
        Public AutomaticCashDiscountSum As Decimal = Nothing
        ''' <summary>
        '''  Besuchsadresse
        ''' </summary>
        Public clsMainAddressVisitor As New clsDocumentAddress
        ''' <summary>
        '''  Versandadresse
        ''' </summary>
        Public clsMainAddressShipping As New clsDocumentAddress
        ''' <summary>
        '''  Rechnungsadresse
        ''' </summary>
        Public clsMainAddressBilling As New clsDocumentAddress
        ''' <summary>
        '''  Ansprechpartner/Kontakt
        ''' </summary>
        Public clsMainAddressContactPerson As New clsDocumentAddress
        Public clsDocumentPaymentPractice As New clsDocumentPaymentPractice
        Public clsDocumentDeliveryCondition As New clsDocumentDeliveryCondition
        Public clsDocumentDispatch As New clsDocumentDispatch
        Public clsDocumentBriefCase As New clsBriefcase
        Public clsDocumentContainer As New clsDocumentContainer
        Public clsDocumentAssociation As New clsDocumentAssociation
        Public clsDocumentProject As New clsDocumentProject
        Public clsDocumentObject As New clsDocumentObject
        Public clsDocumentSaison As New clsDocumentSaison
        Public clsDocumentExpectedDelivery As New clsDocumentExpectedDelivery
        Public clsReminderData As New clsReminderData
        Public clsDocumentCostAllocation As New clsDocumentCostAllocation
        ''' <summary>
        ''' Header
        ''' </summary>
        Public clsDocumentHeaderFooter_Header As New clsDocumentHeaderFooter
        ''' <summary>
        ''' Footer
        ''' </summary>
        Public clsDocumentHeaderFooter_Footer As New clsDocumentHeaderFooter
        ''' <summary>
        ''' Text
        ''' </summary>
        Public clsDocumentHeaderFooter_Text As New clsDocumentHeaderFooter
        Public clsCalculation As New clsCalculation
        ''' <summary>
        ''' Defaults to -1, like IdKey and AddressBillingIdKey, and is copied unchanged by Clone.
        ''' </summary>
        Public QIdKey As Long = -1
        Public clsCalculationInputWithoutArticle As New clsCalculationInputWithoutArticle
        Public clsDocumentDunningInfo As New clsDocumentDunningInfo

        Public clsDocumentEDI As New clsDocumentEDI

        Public clsCSDate_InPrintDate As New clsCSDate


        Public DocumentBillStatus As enumDocumentBillStatus = enumDocumentBillStatus.None

        ''' <summary>
        ''' Kept as a plain Long rather than an enum, so any number is accepted; it defaults to 0.
        ''' </summary>
        Public DocumentStatus As Long = 0
        Public clsCSDate_DocumentAccredited As New clsCSDate
        ''' <summary>
        ''' Positionsdaten
        ''' </summary>
        Public clsPosition() As clsPosition

        ''' <summary>
        ''' Unlike the nested objects above, the arrays in this class start as Nothing rather than
        ''' empty. Callers must check for Nothing before they read a length or loop.
        ''' </summary>
        Public PositionKilled() As Long = Nothing
        ''' <summary>
        ''' Starts as Nothing; Clone keeps Nothing as Nothing and otherwise builds a new array of
        ''' cloned links.
        ''' </summary>
        Public clsDocumentLink() As clsDocumentLink
        Public clsDocumentLinkInDocument_Delivery As New clsDocumentLinkInDocument
        Public clsDocumentLinkInDocument_Bill As New clsDocumentLinkInDocument
        Public clsDocumentLinkInDocument_Booking As New clsDocumentLinkInDocument
        ''' <summary>
        ''' Dokumentenverlinkung vorwärts - Gibt es nachfolgende Dokumente?
        ''' </summary>
        Public DocumentLinkExists_Forward As Boolean = Nothing
        ''' <summary>
        ''' Dokumentenverlinkung rückwärts - Gibt es vorhergehende Dokumente?
        ''' </summary>
        Public DocumentLinkExists_Backward As Boolean = Nothing
        Public clsDocumentShopInput As New clsDocumentShopInput
        Public clsWorkflowComputer As New clsWorkflowComputer
        Public clsControlBilling As New clsControlBilling
        ''' <summary>
        ''' Starts as Nothing. CountPaymentShedule further down is a separate field that nothing
        ''' here derives from this array's length, so callers must keep the two in step.
        ''' </summary>
        Public clsPaymentShedule() As clsPaymentShedule
        Public clsDocumentRetoure As New clsDocumentRetoure

        Public CreditCard_ContactId As String = ""
        Public CreditCard_PromotionCode As String = ""
        Public CreditCard_BookingId As String = ""
        Public CreditCard_BookingCharacter As String = ""
        ''' <summary>
        ''' For a Boolean, = Nothing means False, so the default reads as payment not confirmed.
        ''' </summary>
        Public CreditCard_PaymentOK As Boolean = Nothing

        Public EbayOrderID As String = ""
        Public CollectiveBillNumber As String = ""

        Public AutoPeriod As String = ""
        Public CountBriefCase As Long = 0
        ''' <summary>
        ''' Like CountPaymentShedule, CountBriefCase is stored and copied as given, not computed
        ''' from another field.
        ''' </summary>
        Public CountPaymentShedule As Long = 0

        Public enumSourceOfDocument As enumSourceOfDocument = enumSourceOfDocument.Normal
        ''' <summary>
        ''' Angabe eines Gutschriftbrief, ob automatisch ersetzt werden kann (z.B. bei Versand mit Signatur)
        ''' </summary>
        ''' <remarks>Bei Reklamation auf False gesetzt -> kein automatisches ersetzten!</remarks>
        Public Credit_AutoRelevant As Boolean = True

        Public MatchcodeAccepted As String = ""

        Public SalesTaxCut As String = ""

        ''' <summary>
        ''' Starts as Nothing and is cloned element by element through CloneList when present.
        ''' </summary>
        Public clsParcelInformation() As clsDocumentParcelInformation

        Public clsCSDate_EDIRelease As New clsCSDate
        Public clsCSDate_EDISended As New clsCSDate


        Public AddressBillingIdKey As Long = -1


        ''' <summary>
        ''' Copies scalars and strings directly, calls Clone on each nested object, and passes each
        ''' array through CloneList. The result is returned as Object, so callers need to cast it
        ''' back to clsDocument.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsDocument
            tmp.IdKey = IdKey
            ' Each nested Clone is called without a null check, so this line and the similar ones
            ' below throw if the field has been set to Nothing.
            tmp.clsTicket = Me.clsTicket.Clone
            tmp.clsMain = Me.clsMain.Clone
            tmp.clsMainCustomerAdditionalInfo = Me.clsMainCustomerAdditionalInfo.Clone
            tmp.DocumentSource = Me.DocumentSource
            tmp.DocumentType = Me.DocumentType
            tmp.DocumentKeyPrefix = Me.DocumentKeyPrefix
            tmp.DocumentKey = Me.DocumentKey
            tmp.tmpNumberStart = Me.tmpNumberStart
            tmp.tmpNumberFollowingYear = Me.tmpNumberFollowingYear
            tmp.clsDocumentHeaderInput = Me.clsDocumentHeaderInput.Clone
            tmp.AutomaticPosting = Me.AutomaticPosting
            tmp.AutomaticCashDiscountPercent = Me.AutomaticCashDiscountPercent
            tmp.AutomaticCashDiscountSum = Me.AutomaticCashDiscountSum
            tmp.clsMainAddressVisitor = Me.clsMainAddressVisitor.Clone
            tmp.clsMainAddressShipping = Me.clsMainAddressShipping.Clone
            tmp.clsMainAddressBilling = Me.clsMainAddressBilling.Clone
            tmp.clsMainAddressContactPerson = Me.clsMainAddressContactPerson.Clone
            tmp.clsDocumentPaymentPractice = Me.clsDocumentPaymentPractice.Clone
            tmp.clsDocumentDeliveryCondition = Me.clsDocumentDeliveryCondition.Clone
            tmp.clsDocumentDispatch = Me.clsDocumentDispatch.Clone
            tmp.clsDocumentBriefCase = Me.clsDocumentBriefCase.Clone
            tmp.clsDocumentContainer = Me.clsDocumentContainer.Clone
            tmp.clsDocumentAssociation = Me.clsDocumentAssociation.Clone
            tmp.clsDocumentProject = Me.clsDocumentProject.Clone
            tmp.clsDocumentObject = Me.clsDocumentObject.Clone
            tmp.clsDocumentSaison = Me.clsDocumentSaison.Clone
            tmp.clsDocumentExpectedDelivery = Me.clsDocumentExpectedDelivery.Clone
            tmp.clsReminderData = Me.clsReminderData.Clone
            tmp.clsDocumentCostAllocation = Me.clsDocumentCostAllocation.Clone
            tmp.clsDocumentHeaderFooter_Header = Me.clsDocumentHeaderFooter_Header.Clone
            tmp.clsDocumentHeaderFooter_Footer = Me.clsDocumentHeaderFooter_Footer.Clone
            tmp.clsDocumentHeaderFooter_Text = Me.clsDocumentHeaderFooter_Text.Clone
            tmp.clsDocumentEDI = Me.clsDocumentEDI.Clone
            tmp.clsDocumentRetoure = Me.clsDocumentRetoure.Clone
            tmp.clsCalculation = Me.clsCalculation.Clone
            tmp.QIdKey = Me.QIdKey
            tmp.clsCalculationInputWithoutArticle = Me.clsCalculationInputWithoutArticle.Clone
            tmp.clsDocumentDunningInfo = Me.clsDocumentDunningInfo.Clone
            tmp.clsCSDate_InPrintDate = Me.clsCSDate_InPrintDate.Clone
            tmp.DocumentBillStatus = Me.DocumentBillStatus
            tmp.DocumentStatus = Me.DocumentStatus
            tmp.clsCSDate_DocumentAccredited = Me.clsCSDate_DocumentAccredited.Clone
            ' The If keeps a Nothing array as Nothing in the copy. Otherwise ToArray turns the
            ' cloned list into a new array, so adding or replacing positions in the copy leaves
            ' the source array unchanged.
            tmp.clsPosition = If(Me.clsPosition IsNot Nothing, CloneList(Me.clsPosition).ToArray, Nothing)
            tmp.clsPaymentShedule = If(Me.clsPaymentShedule IsNot Nothing, CloneList(Me.clsPaymentShedule).ToArray, Nothing)
            ' Unlike the other arrays, PositionKilled is assigned as the same array reference.
            ' Writing into its elements through the copy also changes what the source sees.
            tmp.PositionKilled = Me.PositionKilled
            tmp.clsDocumentLink = If(Me.clsDocumentLink IsNot Nothing, CloneList(Me.clsDocumentLink).ToArray, Nothing)
            tmp.clsDocumentLinkInDocument_Delivery = Me.clsDocumentLinkInDocument_Delivery.Clone
            tmp.clsDocumentLinkInDocument_Bill = Me.clsDocumentLinkInDocument_Bill.Clone
            tmp.clsDocumentLinkInDocument_Booking = Me.clsDocumentLinkInDocument_Booking.Clone
            tmp.DocumentLinkExists_Forward = Me.DocumentLinkExists_Forward
            tmp.DocumentLinkExists_Backward = Me.DocumentLinkExists_Backward
            tmp.clsDocumentShopInput = Me.clsDocumentShopInput.Clone
            tmp.clsWorkflowComputer = Me.clsWorkflowComputer.Clone
            tmp.clsControlBilling = Me.clsControlBilling.Clone
            tmp.CreditCard_ContactId = Me.CreditCard_ContactId
            tmp.CreditCard_PromotionCode = Me.CreditCard_PromotionCode
            tmp.CreditCard_BookingId = Me.CreditCard_BookingId
            tmp.CreditCard_BookingCharacter = Me.CreditCard_BookingCharacter
            tmp.CreditCard_PaymentOK = Me.CreditCard_PaymentOK
            tmp.enumSourceOfDocument = Me.enumSourceOfDocument
            tmp.EbayOrderID = Me.EbayOrderID
            tmp.CollectiveBillNumber = Me.CollectiveBillNumber
            tmp.AutoPeriod = Me.AutoPeriod
            tmp.CountBriefCase = Me.CountBriefCase
            tmp.CountPaymentShedule = Me.CountPaymentShedule
            tmp.Credit_AutoRelevant = Me.Credit_AutoRelevant
            tmp.MatchcodeAccepted = Me.MatchcodeAccepted
            tmp.SalesTaxCut = Me.SalesTaxCut
            ' Same Nothing-preserving pattern as the position, payment schedule and link arrays.
            tmp.clsParcelInformation = If(Me.clsParcelInformation IsNot Nothing, CloneList(Me.clsParcelInformation).ToArray, Nothing)
            tmp.clsCSDate_EDIRelease = Me.clsCSDate_EDIRelease.Clone
            tmp.clsCSDate_EDISended = Me.clsCSDate_EDISended.Clone
            tmp.AddressBillingIdKey = Me.AddressBillingIdKey
            ' The null-conditional operator leaves the copy's clsSaveInfo as Nothing when the
            ' source has none. That is the only nested member here copied without assuming it
            ' exists.
            tmp.clsSaveInfo = Me.clsSaveInfo?.Clone
            Return tmp
        End Function

    End Class



End Class
