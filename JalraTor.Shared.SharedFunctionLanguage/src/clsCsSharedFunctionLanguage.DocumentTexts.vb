' Turns enumeration values, special ids and a few fixed captions into display texts, with one
' reverse lookup from a document type text back to its enumeration value. Almost every text is
' read from MeLanguage at call time, so the wording follows whatever that member holds when a
' method runs. The methods keep no state of their own and can be called in any order. They only
' read MeLanguage, MeCurrentYear and the licence number. Most of them give an empty text for a
' value they do not list. The bill status, price unit, cashing ground, price category and document
' note methods each have their own fallback, described at those methods.
Imports JalraTor.Shared.SharedStructure
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class clsCsSharedFunctionLanguage

    ''' <summary>
    ''' Maps each document type to its language text. getDocumentTypeEnumFromString is the inverse,
    ''' so a new document type has to be added to both methods, or the text it produces will not map
    ''' back. None and any unlisted value give an empty text.
    ''' </summary>
    Public Function getDocumentTypeFromEnum(enumDocumentType As CSStructure.enumDocumentType) As String
        Select Case enumDocumentType
            Case CSStructure.enumDocumentType.Request
                Return MeLanguage.des_Main_Document_Type_Request
            Case CSStructure.enumDocumentType.Booking
                Return MeLanguage.des_Main_Document_Type_Booking

            Case CSStructure.enumDocumentType.Offering
                Return MeLanguage.des_Main_Document_Type_Offering
            Case CSStructure.enumDocumentType.Order
                Return MeLanguage.des_Main_Document_Type_Order
            Case CSStructure.enumDocumentType.Delivery
                Return MeLanguage.des_Main_Document_Type_Delivery
            Case CSStructure.enumDocumentType.Bill
                Return MeLanguage.des_Main_Document_Type_Bill
            Case CSStructure.enumDocumentType.AAccountBill
                Return MeLanguage.des_Main_Document_Type_AAccountBill
            Case CSStructure.enumDocumentType.Retoure
                Return MeLanguage.des_Main_Document_Type_Retoure
            Case CSStructure.enumDocumentType.Credit
                Return MeLanguage.des_Main_Document_Type_Credit
            Case CSStructure.enumDocumentType.Cash
                Return MeLanguage.des_Main_Document_Type_Cash
            ' CashRetoure takes the cash cancellation text, and the reverse lookup maps that same
            ' text back to CashRetoure.
            Case CSStructure.enumDocumentType.CashRetoure
                Return MeLanguage.des_Main_Document_Type_CashCancellation
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Returns fixed literal application names that do not go through MeLanguage, so they stay the
    ''' same whatever language is loaded.
    ''' </summary>
    Public Function getActivityLogTypeApplicationFromEnum(enumTypeApplication As CSStructure.enumActivityLogApplication) As String
        Select Case enumTypeApplication
            Case CSStructure.enumActivityLogApplication.More_WebSite
                Return "MORE-Web"
            Case CSStructure.enumActivityLogApplication.OfficePortale_Client
                Return "OfficePortale.net - Client"
            Case CSStructure.enumActivityLogApplication.OffciePortale_Server
                Return "OfficePortale.net - Server"
            ' None has no statement of its own, so it leaves the Select and reaches the empty text
            ' below, just as any unlisted value does.
            Case CSStructure.enumActivityLogApplication.None

        End Select
        Return ""
    End Function


    ''' <summary>
    ''' Only the distributor login activity has a text, a fixed literal that does not depend on
    ''' MeLanguage. None and every other value of the enumeration end at the empty text after the
    ''' Select.
    ''' </summary>
    Public Function getActivityLogTypeActivityFromEnum(enumTypeActivity As CSStructure.enumActivityLog_More_WebSite) As String
        Select Case enumTypeActivity
            Case CSStructure.enumActivityLog_More_WebSite.Login_Distributer
                Return "Lieferant-Login"

            Case CSStructure.enumActivityLog_More_WebSite.None
        End Select
        Return ""
    End Function


    ''' <summary>
    ''' Reads the Text property of the language object's order type members rather than a plain
    ''' string member. None and unlisted values fall out of the Select to the empty text.
    ''' </summary>
    Public Function getOrderTypeFromEnum(enumOrderType As CSStructure.enumOrderType) As String
        Select Case enumOrderType
            Case CSStructure.enumOrderType.Normal
                Return MeLanguage.rad_Main_Document_OrderType_Normal.Text
            Case CSStructure.enumOrderType.Day
                Return MeLanguage.rad_Main_Document_OrderType_Day.Text
            Case CSStructure.enumOrderType.None
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Select Case compares the input with each language text in turn, and the first equal one
    ''' wins. If two types ever shared a wording, the upper case would hide the lower one; for
    ''' example, Credit is tested before Retoure here, although the forward method lists them the
    ''' other way round. In Visual Basic a Nothing string compares equal to an empty string, so
    ''' Nothing behaves like "" here.
    ''' </summary>
    Public Function getDocumentTypeEnumFromString(DocumentType As String) As CSStructure.enumDocumentType

        Select Case DocumentType
            Case MeLanguage.des_Main_Document_Type_Request
                Return CSStructure.enumDocumentType.Request
            Case MeLanguage.des_Main_Document_Type_Booking
                Return CSStructure.enumDocumentType.Booking
            Case MeLanguage.des_Main_Document_Type_Offering
                Return CSStructure.enumDocumentType.Offering
            Case MeLanguage.des_Main_Document_Type_Order
                Return CSStructure.enumDocumentType.Order
            Case MeLanguage.des_Main_Document_Type_Delivery
                Return CSStructure.enumDocumentType.Delivery
            Case MeLanguage.des_Main_Document_Type_Bill
                Return CSStructure.enumDocumentType.Bill
            Case MeLanguage.des_Main_Document_Type_AAccountBill
                Return CSStructure.enumDocumentType.AAccountBill
            Case MeLanguage.des_Main_Document_Type_Credit
                Return CSStructure.enumDocumentType.Credit
            Case MeLanguage.des_Main_Document_Type_Retoure
                Return CSStructure.enumDocumentType.Retoure
            Case MeLanguage.des_Main_Document_Type_Cash
                Return CSStructure.enumDocumentType.Cash
            Case MeLanguage.des_Main_Document_Type_CashCancellation
                Return CSStructure.enumDocumentType.CashRetoure
            ' Any text that equals none of the current language texts gives None, including a text
            ' stored while a different language was loaded. An empty input also gives None, unless
            ' one of the language texts is itself empty.
            Case Else
                Return CSStructure.enumDocumentType.None
        End Select
    End Function

    ''' <summary>
    ''' Maps stock booking kinds to the Text property of the matching language members.
    ''' </summary>
    Public Function getArticleBookingTypeFromEnum(enumArticleBookingType As CSStructure.enumArticleBookingType) As String
        Select Case enumArticleBookingType
            Case CSStructure.enumArticleBookingType.Difference
                Return MeLanguage.rad_Article_Inventory_ArticleBookingType_Difference.Text
            Case CSStructure.enumArticleBookingType.Inventory
                Return MeLanguage.rad_Article_Inventory_ArticleBookingType_Inventory.Text
            Case CSStructure.enumArticleBookingType.Rebooking
                Return MeLanguage.rad_Article_Inventory_ArticleBookingType_Rebooking.Text
            Case CSStructure.enumArticleBookingType.RebookingCommission
                Return MeLanguage.rad_Article_Inventory_ArticleBookingType_RebookingCommission.Text
            Case CSStructure.enumArticleBookingType.BackpostingCommission
                Return MeLanguage.rad_Article_Inventory_ArticleBookingType_BackpostingCommission.Text
            ' The plain, back and pre production variants share one text, so a list cannot tell
            ' them apart by this label.
            Case CSStructure.enumArticleBookingType.RebookingProduction,
                    CSStructure.enumArticleBookingType.RebookingProduction_Back,
                    CSStructure.enumArticleBookingType.RebookingProduction_Pre
                Return MeLanguage.rad_Article_Inventory_ArticleBookingType_RebookingProduction.Text

            ' Other gives a fixed literal text instead of the language text when the licence
            ' number starts with a fixed prefix. The licence number must be set before this case
            ' runs, as calling StartsWith on Nothing throws a NullReferenceException.
            Case CSStructure.enumArticleBookingType.Other
                If clsLicenceData.LicenceNumber.StartsWith("0001952") Then
                    Return "Entwicklung"
                End If
                Return MeLanguage.rad_Article_Inventory_ArticleBookingType_Other.Text

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Returns the text for a bill's payment state. PercentagePayment is only consulted for the OK
    ''' state and is ignored for every other state.
    ''' </summary>
    Public Function getDocumentBillStatusFromEnum(enumDocumentStatus As CSStructure.enumDocumentBillStatus, PercentagePayment As Long) As String
        Select Case enumDocumentStatus
            ' None shows a dash rather than an empty text, so the column is visibly filled.
            ' Values that are not listed below fall through to the empty text after the Select.
            Case enumDocumentBillStatus.None
                Return "-"
            Case enumDocumentBillStatus.OK
                ' Only a payment above 100 percent turns OK into overpaid: 100 gives the ordinary
                ' OK text, while 101 gives the overpaid text.
                If PercentagePayment > 100 Then Return MeLanguage.des_Main_Document_Status_Overpaid
                Return MeLanguage.des_Main_Document_Status_Ok
            Case enumDocumentBillStatus.Outstanding
                Return MeLanguage.des_Main_Document_Status_Outstanding
            ' The statement of account state is shown with the language member for dunning status
            ' 0, so it has no text of its own.
            Case enumDocumentBillStatus.OutstandingStatementOfAccount
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatus0
            Case enumDocumentBillStatus.OutstandingDunningStatus1
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatus1
            Case enumDocumentBillStatus.OutstandingDunningStatus2
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatus2
            Case enumDocumentBillStatus.OutstandingDunningStatus3
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatus3
            Case enumDocumentBillStatus.OutstandingDunningInstallmentPayer
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatusInstallmentPayer

            Case enumDocumentBillStatus.OutstandingDunningStatusAdvocat
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatusAdvocat
            Case enumDocumentBillStatus.OutstandingDunningStatusSection
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatusSection
            Case enumDocumentBillStatus.OutstandingDunningStatusAdjust
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatusAdjust
            Case enumDocumentBillStatus.OutstandingDunningCashing
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatusCashing
            Case enumDocumentBillStatus.OutstandingDunningClarificationCase
                Return MeLanguage.des_Main_Document_Status_OutstandingDunningStatusClarificationCase

        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Unlike most mappings here, None has its own language text, so an unset cashing reason still
    ''' shows a label. Only values outside the four listed give an empty text.
    ''' </summary>
    Public Function getCashingGroundFromEnum(enumCashingGround As clsDocumentDunningInfo.enumCashingGround) As String
        Select Case enumCashingGround
            Case clsDocumentDunningInfo.enumCashingGround.Insolvency
                Return MeLanguage.des_Main_CashingGround_Insolvency
            Case clsDocumentDunningInfo.enumCashingGround.NotPayer
                Return MeLanguage.des_Main_CashingGround_NotPayer
            Case clsDocumentDunningInfo.enumCashingGround.GetBack
                Return MeLanguage.des_Main_CashingGround_GetBack
            Case clsDocumentDunningInfo.enumCashingGround.None
                Return MeLanguage.des_Main_CashingGround_None
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Unlisted position kinds give an empty text after the Select.
    ''' </summary>
    Public Function getPositionCharacterFromEnum(enumPositionCharacter As CSStructure.enumPositionCharacter) As String
        ' Each set kind has separate texts for the set itself and its display form, and the same
        ' holds for set positions. A new set variant therefore needs its own case here.
        Select Case enumPositionCharacter
            Case CSStructure.enumPositionCharacter.Position
                Return MeLanguage.des_Main_Document_Position_Character_Position
            Case CSStructure.enumPositionCharacter.ContingencyItem
                Return MeLanguage.des_Main_Document_Position_Character_EventualPosition
            Case CSStructure.enumPositionCharacter.Comment
                Return MeLanguage.des_Main_Document_Position_Character_Comment
            Case CSStructure.enumPositionCharacter.SubTotal
                Return MeLanguage.des_Main_Document_Position_Character_SubTotal
            Case CSStructure.enumPositionCharacter.FormFeed
                Return MeLanguage.des_Main_Document_Position_Character_FormFeed

            Case CSStructure.enumPositionCharacter.Set
                Return MeLanguage.des_Main_Document_Position_Character_Set
            Case CSStructure.enumPositionCharacter.Set_Display
                Return MeLanguage.des_Main_Document_Position_Character_SetDisplay
            Case CSStructure.enumPositionCharacter.SetPosition
                Return MeLanguage.des_Main_Document_Position_Character_SetPosition
            Case CSStructure.enumPositionCharacter.SetPosition_Display
                Return MeLanguage.des_Main_Document_Position_Character_SetPositionDisplay

            ' The plus forms of a set and of a set position have their own texts, separate from
            ' the display forms above.
            Case CSStructure.enumPositionCharacter.Set_Plus
                Return MeLanguage.des_Main_Document_Position_Character_Set_Plus
            Case CSStructure.enumPositionCharacter.SetPosition_Plus
                Return MeLanguage.des_Main_Document_Position_Character_SetPosition_Plus
            ' (no unset member: SharedStructure's enumPositionCharacter starts at Position = 0)
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Maps address identifiers to the same four texts that getAddressCharacterFromEnum uses for
    ''' the additional info display enumeration. If a new address kind is added to one enumeration,
    ''' the other method needs the matching case to show the same label.
    ''' </summary>
    Public Function GetTextFromEnum(enumAddressCharacter As CSStructure.enumAddressIdentifier) As String
        Select Case enumAddressCharacter
            Case CSStructure.enumAddressIdentifier.AddressVisitor
                Return MeLanguage.ListViewItem_AddressCharacterVisitorAddress_1Normal
            Case CSStructure.enumAddressIdentifier.AddressBilling
                Return MeLanguage.ListViewItem_AddressCharacterBillingAddress_1Normal
            Case CSStructure.enumAddressIdentifier.AddressShipping
                Return MeLanguage.ListViewItem_AddressCharacterShippingAddress_1Normal
            Case CSStructure.enumAddressIdentifier.AddressContactPerson
                Return MeLanguage.ListViewItem_AddressCharacterContactPersonAddress_1Normal
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Uses the same texts as GetTextFromEnum but is keyed by a different enumeration. Values of
    ''' that enumeration other than the four address kinds give an empty text.
    ''' </summary>
    Public Function getAddressCharacterFromEnum(enumAddressCharacter As CSStructure.enumAdditionalInfoDisplay) As String
        Select Case enumAddressCharacter
            Case CSStructure.enumAdditionalInfoDisplay.AddressVisitor
                Return MeLanguage.ListViewItem_AddressCharacterVisitorAddress_1Normal
            Case CSStructure.enumAdditionalInfoDisplay.AddressBilling
                Return MeLanguage.ListViewItem_AddressCharacterBillingAddress_1Normal
            Case CSStructure.enumAdditionalInfoDisplay.AddressShipping
                Return MeLanguage.ListViewItem_AddressCharacterShippingAddress_1Normal
            Case CSStructure.enumAdditionalInfoDisplay.AddressContactPerson
                Return MeLanguage.ListViewItem_AddressCharacterContactPersonAddress_1Normal
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Memo kinds map to headline texts. Reliability reads the Text property of a label member,
    ''' while the other three read plain string members.
    ''' </summary>
    Public Function getMemoCharacterFromEnum(enumMemoCharacter As CSStructure.enumMemoCharacter) As String
        Select Case enumMemoCharacter
            Case CSStructure.enumMemoCharacter.Notice
                Return MeLanguage.LabelHeadline_MainNotice_1Normal
            Case CSStructure.enumMemoCharacter.Info
                Return MeLanguage.LabelHeadline_MainInfo_1Normal
            Case CSStructure.enumMemoCharacter.PopUp
                Return MeLanguage.LabelHeadlinePopUp_1Normal
            Case CSStructure.enumMemoCharacter.Reliability
                Return MeLanguage.lbl_Main_Reliability_Headline.Text
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Only the commission and model sales kinds have a text; any other value gives an empty text.
    ''' </summary>
    Public Function getSalesTypeFromEnum(value As CSStructure.enumSalesCharacter) As String

        Select Case value
            Case enumSalesCharacter.Commission
                Return MeLanguage.lsv_itm_SalesType_Character_Commission
            Case enumSalesCharacter.Model
                Return MeLanguage.lsv_itm_SalesType_Character_Model
            Case Else
                Return ""
        End Select


    End Function

    ''' <summary>
    ''' The Telephony kind uses the language member named for Cti. Unlisted special day kinds give
    ''' an empty text.
    ''' </summary>
    Public Function getHolydayTypeFromEnum(enumHolidayType As CSStructure.enumSpecialDayType) As String
        Select Case enumHolidayType
            Case CSStructure.enumSpecialDayType.Telephony
                Return MeLanguage.lsv_itm_HolidayGroup_HolidayType_Cti
            Case CSStructure.enumSpecialDayType.Holiday
                Return MeLanguage.lsv_itm_HolidayGroup_HolidayType_Holiday
            Case CSStructure.enumSpecialDayType.Ill
                Return MeLanguage.lsv_itm_HolidayGroup_HolidayType_Ill

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Each of the five schemas maps to the language member with the same number; any other value
    ''' gives an empty text.
    ''' </summary>
    Public Function getShopSchemaFromEnum(enumShopSchema As CSStructure.enumShopSchema) As String

        Select Case enumShopSchema
            Case CSStructure.enumShopSchema.Schema1
                Return MeLanguage.ListViewItem_WorkflowProgramShopSchema1_1Normal
            Case CSStructure.enumShopSchema.Schema2
                Return MeLanguage.ListViewItem_WorkflowProgramShopSchema2_1Normal
            Case CSStructure.enumShopSchema.Schema3
                Return MeLanguage.ListViewItem_WorkflowProgramShopSchema3_1Normal
            Case CSStructure.enumShopSchema.Schema4
                Return MeLanguage.ListViewItem_WorkflowProgramShopSchema4_1Normal
            Case CSStructure.enumShopSchema.Schema5
                Return MeLanguage.ListViewItem_WorkflowProgramShopSchema5_1Normal
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Trader and Consumer read the Text property of the matching language members. Any other value
    ''' leaves the Select and ends at the empty text.
    ''' </summary>
    Public Function getCustomerIdentifierFromEnum(tmpValue As CSStructure.enumSalesIdentifier) As String
        Select Case tmpValue
            Case enumSalesIdentifier.Trader
                Return MeLanguage.rad_Main_Customer_AdditionalInfo_CustomerIdentifier_Trader.Text
            Case enumSalesIdentifier.Consumer
                Return MeLanguage.rad_Main_Customer_AdditionalInfo_CustomerIdentifier_Consumer.Text
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' One case per credit reason, each reading the language member with the same suffix. A reason
    ''' added to the enumeration shows an empty text until a case is added here.
    ''' </summary>
    Public Function getDocumentCreditReason_DORLAZAFromEnum(tmpValue As CSStructure.enumDocumentCreditReason_DORLAZA) As String
        Select Case tmpValue

            Case enumDocumentCreditReason_DORLAZA.LocationElimination
                Return MeLanguage.def_CreditReason_DORLAZA_LocationElimination
            Case enumDocumentCreditReason_DORLAZA.SiteSelection
                Return MeLanguage.def_CreditReason_DORLAZA_SiteSelection
            Case enumDocumentCreditReason_DORLAZA.PerformanceIssue
                Return MeLanguage.def_CreditReason_DORLAZA_PerformanceIssue
            Case enumDocumentCreditReason_DORLAZA.ChangeOfInvoice
                Return MeLanguage.def_CreditReason_DORLAZA_ChangeOfInvoice
            Case enumDocumentCreditReason_DORLAZA.LocationProblem
                Return MeLanguage.def_CreditReason_DORLAZA_LocationProblem
            Case enumDocumentCreditReason_DORLAZA.InvalidBill
                Return MeLanguage.def_CreditReason_DORLAZA_InvalidBill
            Case enumDocumentCreditReason_DORLAZA.WishReclassification
                Return MeLanguage.def_CreditReason_DORLAZA_WishReclassification
            Case enumDocumentCreditReason_DORLAZA.FinalSettlement
                Return MeLanguage.def_CreditReason_DORLAZA_FinalSettlement
            Case enumDocumentCreditReason_DORLAZA.KulanzCredit
                Return MeLanguage.def_CreditReason_DORLAZA_KulanzCredit
            Case enumDocumentCreditReason_DORLAZA.SpecialRight
                Return MeLanguage.def_CreditReason_DORLAZA_SpecialRight
            Case enumDocumentCreditReason_DORLAZA.VirusCorona
                Return MeLanguage.def_CreditReason_DORLAZA_VirusCorona
            Case enumDocumentCreditReason_DORLAZA.Insolvency
                Return MeLanguage.def_CreditReason_DORLAZA_Insolvency
            Case enumDocumentCreditReason_DORLAZA.SalesTaxChanged
                Return MeLanguage.def_CreditReason_DORLAZA_SalesTaxChanged
            Case enumDocumentCreditReason_DORLAZA.UpSelling
                Return MeLanguage.def_CreditReason_DORLAZA_UpSelling
            Case enumDocumentCreditReason_DORLAZA.ReplacementReceipt
                Return MeLanguage.def_CreditReason_DORLAZA_ReplacementReceipt
            Case enumDocumentCreditReason_DORLAZA.SpecialAgentRemuneration
                Return MeLanguage.def_CreditReason_DORLAZA_SpecialAgentRemuneration
            Case enumDocumentCreditReason_DORLAZA.AgencyDiscount
                Return MeLanguage.def_CreditReason_DORLAZA_AgencyDiscount
            Case enumDocumentCreditReason_DORLAZA.BusinessDeregistration
                Return MeLanguage.def_CreditReason_DORLAZA_BusinessDeregistration
            Case enumDocumentCreditReason_DORLAZA.CancellationTheFinalAccount
                Return MeLanguage.def_CreditReason_DORLAZA_CancellationTheFinalAccount
            Case enumDocumentCreditReason_DORLAZA.EnergySavingMeasures
                Return MeLanguage.def_CreditReason_DORLAZA_EnergySavingMeasures
            Case enumDocumentCreditReason_DORLAZA.CancellationAfterTermination
                Return MeLanguage.def_CreditReason_DORLAZA_CancellationAfterTermination
            Case enumDocumentCreditReason_DORLAZA.ComparisonAccordingToLawyerDebtCollection
                Return MeLanguage.def_CreditReason_DORLAZA_ComparisonAccordingToLawyerDebtCollection
            Case enumDocumentCreditReason_DORLAZA.NonPayerDebtCollectionLawyer
                Return MeLanguage.def_CreditReason_DORLAZA_NonPayerDebtCollectionLawyer
            Case enumDocumentCreditReason_DORLAZA.RejectionByThePartner
                Return MeLanguage.def_CreditReason_DORLAZA_RejectionByThePartner
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Only the exact values 10, 100 and 1000 get their own unit texts. Every other value, such as
    ''' 1, 0, 50 or a negative number, is shown as the single unit, so this method never gives an
    ''' empty text.
    ''' </summary>
    Public Function getPriceUnitFromLong(PriceUnit As Long) As String
        Select Case PriceUnit
            Case 10
                Return MeLanguage.rad_PriceUnit_Tenner.Text
            Case 100
                Return MeLanguage.rad_PriceUnit_Hundred.Text
            Case 1000
                Return MeLanguage.rad_PriceUnit_Thousand.Text
            Case Else
                Return MeLanguage.rad_PriceUnit_Single.Text
        End Select
    End Function

    ''' <summary>
    ''' Returns the stored MeCurrentYear value as it is, not the year read from the system clock.
    ''' </summary>
    Public Function getCurrentYear() As Integer
        Return MeCurrentYear
    End Function

    ''' <summary>
    ''' These getters each return one language text unchanged, so callers can read a caption without
    ''' going through MeLanguage themselves.
    ''' </summary>
    Public Function getEventDescription() As String
        Return MeLanguage.des_Event
    End Function

    Public Function getTicketDescription() As String
        Return MeLanguage.des_Ticket
    End Function

    Public Function getAdminName() As String
        Return MeLanguage.CaptionAdmin
    End Function

    ''' <summary>
    ''' Captions for a missing or deleted distributor, agent or association, each read from
    ''' MeLanguage on every call.
    ''' </summary>
    Public Function getCaptionDistributorOverArticle() As String
        Return MeLanguage.CaptionDistributorOverArticle
    End Function
    Public Function getCaptionNoAgent() As String
        Return MeLanguage.CaptionNoAgent
    End Function
    Public Function getCaptionNoAssociation() As String
        Return MeLanguage.CaptionNoAssociation
    End Function

    Public Function getCaptionDistributorDeleted() As String
        Return MeLanguage.CaptionDistributorDeleted
    End Function
    Public Function getCaptionAgentDeleted() As String
        Return MeLanguage.CaptionAgentDeleted
    End Function
    Public Function getCaptionAssociationDeleted() As String
        Return MeLanguage.CaptionAssociationDeleted
    End Function



    ''' <summary>
    ''' Plain descriptions for incoming payments, cash out and cancellation, read from MeLanguage on
    ''' every call.
    ''' </summary>
    Public Function getIncomingPaymentsDescription() As String
        Return MeLanguage.des_IncomingPayments
    End Function

    Public Function getCashOutDescription() As String
        Return MeLanguage.des_CashOut
    End Function

    Public Function getCancelationDescription() As String
        Return MeLanguage.des_Cancelation
    End Function


    ''' <summary>
    ''' The Long value is compared with the special price group ids by their numeric values.
    ''' WithoutPriceCategory gives an empty text and ForAllGroups gives the all-categories text.
    ''' Every other id is shown as its number; for example, 42 gives "42".
    ''' </summary>
    Public Function getPriceCategoryMoreInfoFromId(value As Long) As String
        Select Case value
            Case clsProgramPriceCategory_dat.enumSpecialPriceGroupIdNumbers.WithoutPriceCategory
                Return ""
            Case clsProgramPriceCategory_dat.enumSpecialPriceGroupIdNumbers.ForAllGroups
                Return MeLanguage.ListViewItem_PriceCategoryValidForAllPriceCategorys_1Normal
            Case Else
                Return value.ToString
        End Select
    End Function

    ''' <summary>
    ''' Returns cls.DocumentNote for ordinary notes, and a special text or an empty text for the
    ''' special group ids. cls must not be Nothing, since reading IdKey on Nothing throws.
    ''' </summary>
    Public Function getDocumentNoteMoreInfoFromCls(cls As clsDocumentNote) As String
        Select Case cls.IdKey
            Case clsDocumentNote_DAT.enumSpecialDocumentNoteGroupIdNumber.NotSet
                Return ""
            Case clsDocumentNote_DAT.enumSpecialDocumentNoteGroupIdNumber.WithoutDocumentNotes
                Return MeLanguage.lsv_itm_DocumentNote_Valid_WithoutDocumentNotes
            Case clsDocumentNote_DAT.enumSpecialDocumentNoteGroupIdNumber.ForAllDocumentNotes
                Return MeLanguage.lsv_itm_DocumentNote_Valid_ForAllDocumentNotes
            ' NotSet and Most both give an empty text rather than the note itself.
            Case clsDocumentNote_DAT.enumSpecialDocumentNoteGroupIdNumber.Most
                Return ""
        End Select
        Return cls.DocumentNote
    End Function

    ''' <summary>
    ''' Works like getDocumentNoteMoreInfoFromCls but takes the id and the note separately. It has
    ''' no NotSet case, so an IdKey equal to NotSet returns the DocumentNote argument, while the
    ''' class version returns an empty text for it.
    ''' </summary>
    Public Function getDocumentNoteMoreInfoFromIdKey(IdKey As Long, DocumentNote As String) As String
        Select Case IdKey
            Case clsDocumentNote_DAT.enumSpecialDocumentNoteGroupIdNumber.WithoutDocumentNotes
                Return MeLanguage.lsv_itm_DocumentNote_Valid_WithoutDocumentNotes
            Case clsDocumentNote_DAT.enumSpecialDocumentNoteGroupIdNumber.ForAllDocumentNotes
                Return MeLanguage.lsv_itm_DocumentNote_Valid_ForAllDocumentNotes
            Case clsDocumentNote_DAT.enumSpecialDocumentNoteGroupIdNumber.Most
                Return ""
        End Select
        ' Every id that is not one of the special values returns the note text passed in,
        ' unchanged, whether it is empty or Nothing.
        Return DocumentNote
    End Function


End Class
