' Turns enumeration members and Boolean flags into display text for this partial class. Each
' function is a Select Case over its input value. Some return fixed German literals written in the
' code, while most read a string or a Text property from the shared MeLanguage object, which must
' be set before those functions run. Only getYesNoStringFromBoolean,
' getDocumentDeliveryStringFromEnum and getClassificationStringFromEnum check MeLanguage for
' Nothing and fall back to a freshly built LanguageOptions instance. Unmatched values fall through
' to a default that differs between functions (empty text, a dash or other words), so callers
' comparing results must know which one applies.
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Shared.SharedStructure

Partial Public Class clsCsSharedFunctionLanguage

    ''' <summary>
    ''' Maps the two schedule modes to their MeLanguage texts. Any other value, including an integer
    ''' cast to the enum that has no member, skips the Select and reaches the empty-string return
    ''' below. MeLanguage is read without a Nothing check.
    ''' </summary>
    Public Function getPaymentSheduleTypeStringFromEnum(tmpValue As enumPaymentSheduleType) As String

        Select Case tmpValue
            Case enumPaymentSheduleType.Automatic
                Return MeLanguage.des_Main_Document_PaymentShedule_Type_Automatic
            Case enumPaymentSheduleType.Manuel
                Return MeLanguage.des_Main_Document_PaymentShedule_Type_Manuel
        End Select

        Return ""
    End Function

    ''' <summary>
    ''' Overload for user work states. The two active states return fixed text whatever InHouse
    ''' holds. Every other state is resolved by the InHouse flag below, so the optional argument
    ''' only matters for states other than AtWorking and InBreack.
    ''' </summary>
    Public Function GetTextFromEnum(EnumValue As SharedStructure.User.enumUserWorkState, Optional InHouse As Boolean? = Nothing) As String

        Select Case EnumValue
            Case SharedStructure.User.enumUserWorkState.AtWorking
                Return "In Arbeit"
            Case SharedStructure.User.enumUserWorkState.InBreack
                Return "In Pause"
        End Select

        ' A Nothing or False InHouse both lead to the logged-out text, and only an explicit True
        ' selects the out-of-house text. Example: any state other than the two above returns
        ' "Außerhaus" with InHouse = True and "Abgemeldet" when InHouse is omitted.
        If InHouse.HasValue AndAlso InHouse.Value Then
            Return "Außerhaus"
        Else
            Return "Abgemeldet"
        End If
    End Function

    ''' <summary>
    ''' Overload for agreement renewal modes, returning fixed lowercase text without consulting
    ''' MeLanguage.
    ''' </summary>
    Public Function GetTextFromEnum(EnumValue As clsMainAgreement.enumAgreementRenewalMode) As String

        Select Case EnumValue
            Case clsMainAgreement.enumAgreementRenewalMode.Origin
                Return "ursprünglich"
            Case clsMainAgreement.enumAgreementRenewalMode.Yearly
                Return "jährlich"
            Case clsMainAgreement.enumAgreementRenewalMode.HalfYearly
                Return "halbjährlich"
            ' Catches every value other than the three named above, so any further renewal mode is
            ' shown as "keine" until it gets its own Case.
            Case Else
                Return "keine"
        End Select
    End Function

    ''' <summary>
    ''' Overload for agent groups, using fixed text for seven groups. NoneAsInactiv decides what
    ''' unlisted values become, so the same value yields either the inactive label or an empty
    ''' string depending on the caller.
    ''' </summary>
    Public Function GetTextFromEnum(EnumValue As clsMainAgentAdditionalInfo.enumAgentGroup, Optional NoneAsInactiv As Boolean = False) As String

        Select Case EnumValue
            Case clsMainAgentAdditionalInfo.enumAgentGroup.CommercialAgent
                Return "Handelsvertreter"
            Case clsMainAgentAdditionalInfo.enumAgentGroup.Employee
                Return "Festangestellte Vertriebsmitarbeiter"
            Case clsMainAgentAdditionalInfo.enumAgentGroup.CollegeStudent_SelfEmployed
                Return "Student freiberuflich"
            Case clsMainAgentAdditionalInfo.enumAgentGroup.CollegeStudent_Employed
                Return "Student festangestellt"
            Case clsMainAgentAdditionalInfo.enumAgentGroup.Employee_WithoiutAccounting
                Return "Festangestellter ohne Abrechnung"
            Case clsMainAgentAdditionalInfo.enumAgentGroup.CommercialAgent_WithoiutAccounting
                Return "Handelsvertreter ohne Abrechnung"
            Case clsMainAgentAdditionalInfo.enumAgentGroup.Employee_MDS_HH
                Return "Festangestellte MDS HH"
            Case Else
                ' With the flag set, every value not listed above is reported as inactive, not
                ' only one particular member. Without it the result is String.Empty, which callers
                ' can test with String.IsNullOrEmpty.
                If NoneAsInactiv Then
                    Return "Inaktive (nicht mehr abzurechnen)"
                Else
                    Return String.Empty
                End If
        End Select
    End Function

    ''' <summary>
    ''' Overload for mail sources. Unlike the other functions, it collects the text in result and
    ''' returns once at the end, and it treats an unlisted member as something to stop for in a
    ''' debug session.
    ''' </summary>
    Public Function GetTextFromEnum(EnumValue As enumMailSource) As String
        Dim result As String = String.Empty

        Select Case EnumValue
            Case enumMailSource.Agreement
                result = "Vertragsbearbeitung"
            Case enumMailSource.Credit
                result = "Gutschriftversand"
            Case enumMailSource.CustomerPortal
                result = "Kundenportal"
            Case enumMailSource.Dunning
                result = "Mahnlauf"
            Case enumMailSource.EDI
                result = "EDI"
            Case enumMailSource.Employee
                result = "Mitarbeiter"
            Case enumMailSource.Calendar
                result = "Kalender"
            Case enumMailSource.Invoicing
                result = "Rechnungsversand"
            Case enumMailSource.More
                result = "MORE"
            Case enumMailSource.MoreSarei
                result = "MORE-Sarei"
            Case enumMailSource.Newsletter
                result = "Newsletter"
            Case enumMailSource.None
                result = "nicht gesetzt"
            Case enumMailSource.Shop
                result = "Shop"
            Case enumMailSource.Shop1
                result = "Shop 1"
            Case enumMailSource.Shop2
                result = "Shop 2"
            Case enumMailSource.Shop3
                result = "Shop 3"
            Case enumMailSource.Shop4
                result = "Shop 4"
            Case enumMailSource.Shop5
                result = "Shop 5"
            Case Else
                ' When a debugger is attached, execution pauses here so that an unlisted member is
                ' noticed during development. Without a debugger the call does nothing and the
                ' fallback text below is still produced.
                If Debugger.IsAttached Then Debugger.Break()
                ' The fallback wraps the member's declared name in brackets, so a member named Foo
                ' yields "[Foo]". For a number with no matching member, Enum.GetName returns
                ' Nothing, which VB concatenation treats as empty, giving "[]".
                result = "[" & [Enum].GetName(EnumValue.GetType(), EnumValue) & "]"
        End Select

        Return result
    End Function

    ''' <summary>
    ''' Maps the two agreement modes to MeLanguage strings, and other values reach the empty-string
    ''' return. MeLanguage is read without a Nothing check, so it must be assigned first.
    ''' </summary>
    Public Function getAgreementModeStringFromEnum(tmpValue As enumAgreementMode) As String

        Select Case tmpValue
            Case enumAgreementMode.SumPerBill
                Return MeLanguage.RadioButton_MainAgreement_AgreementMode_SumPerBill_1Normal
            Case enumAgreementMode.SumOneTime
                Return MeLanguage.RadioButton_MainAgreement_AgreementMode_SumOneTime_1Normal
        End Select

        Return ""
    End Function

    ''' <summary>
    ''' Maps agreement types Software, Internet and Shop to MeLanguage strings and returns an empty
    ''' string for anything else. Like most functions here, it needs MeLanguage to be set.
    ''' </summary>
    Public Function getMainAgreementTypeStringFromEnum(tmpValue As enumCSMainAgreementType) As String

        Select Case tmpValue
            Case enumCSMainAgreementType.Software
                Return MeLanguage.RadioButton_MainAgreementTypeSoftware_1Normal
            Case enumCSMainAgreementType.Internet
                Return MeLanguage.RadioButton_MainAgreementTypeInternet_1Normal
            Case enumCSMainAgreementType.Shop
                Return MeLanguage.RadioButton_MainAgreementTypeShop_1Normal
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Reads the Text property of the matching MeLanguage entry rather than a plain string. Values
    ''' other than Percent and Sum give an empty string.
    ''' </summary>
    Public Function getBonusCharacterStringFromEnum(value As enumBonusCharacter) As String

        Select Case value
            Case enumBonusCharacter.Percent
                Return MeLanguage.rad_Bonus_Character_Percent.Text
            Case enumBonusCharacter.Sum
                Return MeLanguage.rad_Bonus_Character_Sum.Text
        End Select

        Return ""
    End Function

    ''' <summary>
    ''' Maps the three authority levels to the Text of MeLanguage entries, and any other value gives
    ''' an empty string.
    ''' </summary>
    Public Function getSubUserAutorityStringFromEnum(value As enumSubUserAutority) As String

        Select Case value
            Case enumSubUserAutority.Administrator
                Return MeLanguage.rad_Main_Agreement_Internet_SubUser_Authority_Administrator.Text
            Case enumSubUserAutority.WriterAll
                Return MeLanguage.rad_Main_Agreement_Internet_SubUser_Authority_WriterAll.Text
            Case enumSubUserAutority.Writer
                Return MeLanguage.rad_Main_Agreement_Internet_SubUser_Authority_Writer.Text
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Maps log entry kinds Change, Delete and New to MeLanguage strings, with an empty string for
    ''' any other value.
    ''' </summary>
    Public Function getLogTypeStringFromEnum(value As enumLogType) As String

        Select Case value
            Case enumLogType.Change
                Return MeLanguage.lsv_clm_Log_Type_Change
            Case enumLogType.Delete
                Return MeLanguage.lsv_clm_Log_Type_Delete
            Case enumLogType.New
                Return MeLanguage.lsv_clm_Log_Type_New
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Returns the yes or no text from MeLanguage, or from a new LanguageOptions object when
    ''' MeLanguage is Nothing. This lets the function be called before MeLanguage is assigned.
    ''' </summary>
    Public Function getYesNoStringFromBoolean(tmpBool As Boolean) As String

        If MeLanguage IsNot Nothing Then
            If tmpBool Then
                Return MeLanguage.MessageYes
            Else
                Return MeLanguage.MessageNo
            End If
        Else
            ' The fallback object is local to this branch, so repeated calls while MeLanguage is
            ' Nothing build a new instance every time.
            Dim tmpLanguage As New JalraTor.Language.LanguageOptions
            If tmpBool Then
                Return tmpLanguage.MessageYes
            Else
                Return tmpLanguage.MessageNo
            End If
        End If
    End Function

    ''' <summary>
    ''' Reverse of getYesNoStringFromBoolean, but it compares against a fixed literal instead of
    ''' MeLanguage.MessageYes. A yes text therefore only maps back to True when it lowercases and
    ''' trims to "ja". Example: " JA " gives True, while "Nein" or "yes" gives False. Nothing raises
    ''' a NullReferenceException at ToLower, so callers must pass a string.
    ''' </summary>
    Public Function getYesNoBooleanFromString(tmpString As String) As Boolean
        Return tmpString.ToLower().Trim() = "ja"
    End Function

    ''' <summary>
    ''' Maps delivery channels to the Text of MeLanguage entries, falling back to a new
    ''' LanguageOptions instance when MeLanguage is Nothing. Both branches list the same five cases,
    ''' so a channel must be added to both to be shown either way.
    ''' </summary>
    Public Function getDocumentDeliveryStringFromEnum(value As enumDocumentDelivery) As String
        ' Stays empty when the value matches none of the five cases in whichever branch runs.
        Dim result As String = ""

        If MeLanguage IsNot Nothing Then
            Select Case value
                Case enumDocumentDelivery.None
                    result = MeLanguage.rad_Main_Address_BillingAddress_Invoicing_None.Text
                Case enumDocumentDelivery.Post
                    result = MeLanguage.rad_Main_Address_BillingAddress_Invoicing_Post.Text
                Case enumDocumentDelivery.ePost
                    result = MeLanguage.rad_Main_Address_BillingAddress_Invoicing_ePost.Text
                Case enumDocumentDelivery.Mail
                    result = MeLanguage.rad_Main_Address_BillingAddress_Invoicing_Mail.Text
                Case enumDocumentDelivery.EDI
                    result = MeLanguage.rad_Main_Address_BillingAddress_Invoicing_EDI.Text
            End Select
        Else
            Dim tmpLanguage As New JalraTor.Language.LanguageOptions
            Select Case value
                Case enumDocumentDelivery.None
                    result = tmpLanguage.rad_Main_Address_BillingAddress_Invoicing_None.Text
                Case enumDocumentDelivery.Post
                    result = tmpLanguage.rad_Main_Address_BillingAddress_Invoicing_Post.Text
                Case enumDocumentDelivery.ePost
                    result = tmpLanguage.rad_Main_Address_BillingAddress_Invoicing_ePost.Text
                Case enumDocumentDelivery.Mail
                    result = tmpLanguage.rad_Main_Address_BillingAddress_Invoicing_Mail.Text
                Case enumDocumentDelivery.EDI
                    result = tmpLanguage.rad_Main_Address_BillingAddress_Invoicing_EDI.Text
            End Select
        End If

        Return result
    End Function

    ''' <summary>
    ''' Uses the same structure as getDocumentDeliveryStringFromEnum, here for password strength
    ''' classes. It reads MeLanguage when set and otherwise a new LanguageOptions, and returns an
    ''' empty string for any unlisted class. A class must appear in both Select blocks to be shown
    ''' in both situations.
    ''' </summary>
    Public Function getClassificationStringFromEnum(value As enumClassification) As String
        Dim result As String = ""

        If MeLanguage IsNot Nothing Then
            Select Case value
                Case enumClassification.VeryWeak
                    result = MeLanguage.lbl_Login_PasswordChange_PasswordClassification_VeryWeak.Text
                Case enumClassification.Weak
                    result = MeLanguage.lbl_Login_PasswordChange_PasswordClassification_Weak.Text
                Case enumClassification.Medium
                    result = MeLanguage.lbl_Login_PasswordChange_PasswordClassification_Medium.Text
                Case enumClassification.Strong
                    result = MeLanguage.lbl_Login_PasswordChange_PasswordClassification_Strong.Text
                Case enumClassification.VeryStrong
                    result = MeLanguage.lbl_Login_PasswordChange_PasswordClassification_VeryStrong.Text
            End Select
        Else
            Dim tmpLanguage As New JalraTor.Language.LanguageOptions
            Select Case value
                Case enumClassification.VeryWeak
                    result = tmpLanguage.lbl_Login_PasswordChange_PasswordClassification_VeryWeak.Text
                Case enumClassification.Weak
                    result = tmpLanguage.lbl_Login_PasswordChange_PasswordClassification_Weak.Text
                Case enumClassification.Medium
                    result = tmpLanguage.lbl_Login_PasswordChange_PasswordClassification_Medium.Text
                Case enumClassification.Strong
                    result = tmpLanguage.lbl_Login_PasswordChange_PasswordClassification_Strong.Text
                Case enumClassification.VeryStrong
                    result = tmpLanguage.lbl_Login_PasswordChange_PasswordClassification_VeryStrong.Text
            End Select
        End If

        Return result
    End Function

    ''' <summary>
    ''' True selects the external identifier text and False the internal one. Both read MeLanguage
    ''' without a Nothing check.
    ''' </summary>
    Public Function getTicketIdentifierStringFromBoolean(tmpBool As Boolean) As String
        If tmpBool Then
            Return MeLanguage.lsv_itm_Ticket_SubText_Identifier_Extern.Text
        Else
            Return MeLanguage.lsv_itm_Ticket_SubText_Identifier_Intern.Text
        End If
    End Function

    ''' <summary>
    ''' Maps the seven construction kinds to MeLanguage strings and returns a dash for anything
    ''' else, so an unknown value still shows a visible placeholder.
    ''' </summary>
    Public Function getConstructedByStringFromEnum(value As enumConstructedBy) As String

        Select Case value
            Case enumConstructedBy.Cs
                Return MeLanguage.ListViewItem_MainAgreementCsInternetConstructedByCs_1Normal
            Case enumConstructedBy.AdvertisingAgency
                Return MeLanguage.ListViewItem_MainAgreementCsInternetConstructedByAdvertisingAgency_1Normal
            Case enumConstructedBy.Typo3
                Return MeLanguage.ListViewItem_MainAgreementCsInternetConstructedByTypo3_1Normal
            Case enumConstructedBy.Typo3Admin
                Return MeLanguage.ListViewItem_MainAgreementCsInternetConstructedByTypo3Admin_1Normal
            Case enumConstructedBy.CMS
                Return MeLanguage.ListViewItem_MainAgreementCsInternetConstructedByCMS_1Normal
            Case enumConstructedBy.WordPress
                Return MeLanguage.ListViewItem_MainAgreementCsInternetConstructedByWordPress_1Normal
            Case enumConstructedBy.CMSNew
                Return MeLanguage.ListViewItem_MainAgreementCsInternetConstructedByCMSNew_1Normal
            Case Else
                Return "-"
        End Select
    End Function

    ''' <summary>
    ''' Maps twelve EDI order types to the Text of MeLanguage entries. Values outside them fall
    ''' through to the dash returned at the end.
    ''' </summary>
    Public Function getEDIOrderTypeStringFromEnum(value As enumEDIOrderType) As String

        Select Case value
            Case enumEDIOrderType.OrderStock
                Return MeLanguage.rad_Main_Document_EDI_OrderType_OrderStock.Text
            Case enumEDIOrderType.CustomerOrder
                Return MeLanguage.rad_Main_Document_EDI_OrderType_CustomerOrder.Text
            Case enumEDIOrderType.CallOffOrder
                Return MeLanguage.rad_Main_Document_EDI_OrderType_CallOffOrder.Text
            Case enumEDIOrderType.PartFromCallOffOrder
                Return MeLanguage.rad_Main_Document_EDI_OrderType_PartFromCallOffOrder.Text
            Case enumEDIOrderType.OrderCommission
                Return MeLanguage.rad_Main_Document_EDI_OrderType_OrderCommission.Text
            Case enumEDIOrderType.OrderExhibition
                Return MeLanguage.rad_Main_Document_EDI_OrderType_OrderExhibition.Text
            Case enumEDIOrderType.ThirdPartyOrder
                Return MeLanguage.rad_Main_Document_EDI_OrderType_ThirdPartyOrder.Text
            Case enumEDIOrderType.OpenPurchaseOrderQuantity
                Return MeLanguage.rad_Main_Document_EDI_OrderType_OpenPurchaseOrderQuantity.Text
            Case enumEDIOrderType.CentralisedBuying
                Return MeLanguage.rad_Main_Document_EDI_OrderType_CentralisedBuying.Text
            Case enumEDIOrderType.ExceptionOrderStock
                Return MeLanguage.rad_Main_Document_EDI_OrderType_ExceptionOrderStock.Text
            Case enumEDIOrderType.ExceptionOrderCentralisedBuying
                Return MeLanguage.rad_Main_Document_EDI_OrderType_ExceptionOrderCentralisedBuying.Text
            Case enumEDIOrderType.ExceptionOrderCommission
                Return MeLanguage.rad_Main_Document_EDI_OrderType_ExceptionOrderCommission.Text
        End Select

        Return "-"
    End Function

    ''' <summary>
    ''' Follows the same pattern for twelve EDI transport types, again returning a dash for
    ''' unmatched values.
    ''' </summary>
    Public Function getEDITransportTypeStringFromEnum(value As enumEDITransportType) As String

        Select Case value
            Case enumEDITransportType.SeaFreight
                Return MeLanguage.rad_Main_Document_EDI_TransportType_SeaFreight.Text
            Case enumEDITransportType.RailFreight
                Return MeLanguage.rad_Main_Document_EDI_TransportType_RailFreight.Text
            Case enumEDITransportType.RailExpress
                Return MeLanguage.rad_Main_Document_EDI_TransportType_RailExpress.Text
            Case enumEDITransportType.RailWagon
                Return MeLanguage.rad_Main_Document_EDI_TransportType_RailWagon.Text
            Case enumEDITransportType.Street
                Return MeLanguage.rad_Main_Document_EDI_TransportType_Street.Text
            Case enumEDITransportType.Dispatch
                Return MeLanguage.rad_Main_Document_EDI_TransportType_Dispatch.Text
            Case enumEDITransportType.AirFreight
                Return MeLanguage.rad_Main_Document_EDI_TransportType_AirFreight.Text
            Case enumEDITransportType.PostalItem
                Return MeLanguage.rad_Main_Document_EDI_TransportType_PostalItem.Text
            Case enumEDITransportType.ParcelService
                Return MeLanguage.rad_Main_Document_EDI_TransportType_ParcelService.Text
            Case enumEDITransportType.ParcelServiceExpress
                Return MeLanguage.rad_Main_Document_EDI_TransportType_ParcelServiceExpress.Text
            Case enumEDITransportType.PickUp
                Return MeLanguage.rad_Main_Document_EDI_TransportType_PickUp.Text
            Case enumEDITransportType.Mixed
                Return MeLanguage.rad_Main_Document_EDI_TransportType_Mixed.Text
        End Select

        Return "-"
    End Function

    ''' <summary>
    ''' Maps Price and Allowance to MeLanguage texts, and anything else gives a dash.
    ''' </summary>
    Public Function getSpecialConditionTypeStringFromEnum(value As enumSpecialConditionType) As String

        Select Case value
            Case enumSpecialConditionType.Price
                Return MeLanguage.rad_Main_Customer_SpecialCondition_ConditionType_Price.Text
            Case enumSpecialConditionType.Allowance
                Return MeLanguage.rad_Main_Customer_SpecialCondition_ConditionType_Allowance.Text
        End Select

        Return "-"
    End Function

    ''' <summary>
    ''' Maps Ill, Holiday and Telephony to MeLanguage texts, and other values give a dash.
    ''' </summary>
    Public Function getSpecialDayTypeStringFromEnum(value As enumSpecialDayType) As String

        Select Case value
            Case enumSpecialDayType.Ill
                Return MeLanguage.rad_HolidayGroup_HolidayType_Ill.Text
            Case enumSpecialDayType.Holiday
                Return MeLanguage.rad_HolidayGroup_HolidayType_Holiday.Text
            Case enumSpecialDayType.Telephony
                Return MeLanguage.rad_HolidayGroup_HolidayType_Telephony.Text
            Case Else
                Return "-"
        End Select
    End Function

    ''' <summary>
    ''' True gives the locked message and False the not-locked message. MeLanguage must be set
    ''' before the call.
    ''' </summary>
    Public Function getLockedStringFromBoolean(tmpBool As Boolean) As String
        If tmpBool Then
            Return MeLanguage.MessageLocked
        Else
            Return MeLanguage.MessageLockedNot
        End If
    End Function

    ''' <summary>
    ''' Applies the same two-way mapping to the marked flag, reading MeLanguage without a Nothing
    ''' check.
    ''' </summary>
    Public Function getMarkedInfoStringFromBoolean(tmpBool As Boolean) As String
        If tmpBool Then
            Return MeLanguage.MessageMarked
        Else
            Return MeLanguage.MessageMarkedNot
        End If
    End Function

    ''' <summary>
    ''' Maps Packet and Transport to MeLanguage texts. Unlike most neighbouring functions, other
    ''' values give an empty string rather than a dash.
    ''' </summary>
    Public Function getDeliveryCharacterFromEnum(value As enumDeliveryCharacter) As String

        Select Case value
            Case enumDeliveryCharacter.Packet
                Return MeLanguage.rad_Article_AdditionalInfo_DeliveryService_Packet.Text
            Case enumDeliveryCharacter.Transport
                Return MeLanguage.rad_Article_AdditionalInfo_DeliveryService_Transport.Text
        End Select

        Return ""
    End Function

    ''' <summary>
    ''' Maps the incoming-payments flag to its OK or not-OK message from MeLanguage.
    ''' </summary>
    Public Function getIncomingPaymentsStatusStringFromBoolean(tmpBool As Boolean) As String
        If tmpBool Then
            Return MeLanguage.MessageIncomingPaymentsOK
        Else
            Return MeLanguage.MessageIncomingPaymentsOKNot
        End If
    End Function

    ''' <summary>
    ''' Maps fifteen payment types to the Text of MeLanguage entries with every ampersand removed,
    ''' and anything else gives a dash.
    ''' </summary>
    Public Function getPaymentCharacterStringFromEnum(tmpEnum As enumPaymentCharacter) As String

        Select Case tmpEnum
            Case enumPaymentCharacter.Bank
                ' Replace drops every "&" in the text, not just the first. For example, "&Bank"
                ' becomes "Bank", and a text containing a literal ampersand loses it too.
                Return MeLanguage.rad_PaymentPractice_PaymentType_Bank.Text.Replace("&", "")
            Case enumPaymentCharacter.Cash
                Return MeLanguage.rad_PaymentPractice_PaymentType_Cash.Text.Replace("&", "")
            Case enumPaymentCharacter.CashInAdvance
                Return MeLanguage.rad_PaymentPractice_PaymentType_CashInAdvance.Text.Replace("&", "")
            Case enumPaymentCharacter.CashOnDelivery
                Return MeLanguage.rad_PaymentPractice_PaymentType_CashOnDelivery.Text.Replace("&", "")
            Case enumPaymentCharacter.Cheque
                Return MeLanguage.rad_PaymentPractice_PaymentType_Cheque.Text.Replace("&", "")
            Case enumPaymentCharacter.ChequeOrder
                Return MeLanguage.rad_PaymentPractice_PaymentType_ChequeOrder.Text.Replace("&", "")
            Case enumPaymentCharacter.Clearing
                Return MeLanguage.rad_PaymentPractice_PaymentType_Clearing.Text.Replace("&", "")
            Case enumPaymentCharacter.Collection
                Return MeLanguage.rad_PaymentPractice_PaymentType_Collection.Text.Replace("&", "")
            Case enumPaymentCharacter.DebitEntry
                Return MeLanguage.rad_PaymentPractice_PaymentType_DebitEntry.Text.Replace("&", "")
            Case enumPaymentCharacter.Exchange
                Return MeLanguage.rad_PaymentPractice_PaymentType_Exchange.Text.Replace("&", "")
            Case enumPaymentCharacter.ECCard
                Return MeLanguage.rad_PaymentPractice_PaymentType_ECCard.Text.Replace("&", "")
            Case enumPaymentCharacter.CreditCard
                Return MeLanguage.rad_PaymentPractice_PaymentType_CreditCard.Text.Replace("&", "")
            Case enumPaymentCharacter.PayPal
                Return MeLanguage.rad_PaymentPractice_PaymentType_PayPal.Text.Replace("&", "")
            Case enumPaymentCharacter.Bonus
                Return MeLanguage.rad_PaymentPractice_PaymentType_Bonus.Text.Replace("&", "")
            Case enumPaymentCharacter.DirectBankTransfer
                Return MeLanguage.rad_PaymentPractice_PaymentType_DirectBankTransfer.Text.Replace("&", "")
            Case Else
                Return "-"
        End Select
    End Function

    ''' <summary>
    ''' Maps Plus and Minus to the addition and reduction texts from MeLanguage, and other values
    ''' give a dash.
    ''' </summary>
    Public Function getCostAllocationPlusMinusStringFromEnum(tmpEnum As enumPlusMinus) As String

        Select Case tmpEnum
            Case enumPlusMinus.Plus
                Return MeLanguage.Description_WorkflowProgramBillingCostAllocationAddition_1Normal
            Case enumPlusMinus.Minus
                Return MeLanguage.Description_WorkflowProgramBillingCostAllocationReduction_1Normal
        End Select

        Return "-"
    End Function

    ''' <summary>
    ''' Maps Percent and Sum to MeLanguage descriptions, and other values give a dash. Compare
    ''' getBonusCharacterStringFromEnum, which returns an empty string for its unmatched values.
    ''' </summary>
    Public Function getInputCharacterStringFromEnum(tmpEnum As enumInputCharacter) As String

        Select Case tmpEnum
            Case enumInputCharacter.Percent
                Return MeLanguage.des_Percent
            Case enumInputCharacter.Sum
                Return MeLanguage.des_Sum
        End Select

        Return "-"
    End Function

    ''' <summary>
    ''' Maps the Extern and Intern call kinds to MeLanguage strings, and other values give a dash.
    ''' </summary>
    Public Function getCti_RedirectionCharacterStringFromEnum(tmpEnum As enumCallCharacter) As String

        Select Case tmpEnum
            Case enumCallCharacter.Extern
                Return MeLanguage.RadioButton_Cti_RedirectionCharacterExtern_1Normal
            Case enumCallCharacter.Intern
                Return MeLanguage.RadioButton_Cti_RedirectionCharacterIntern_1Normal
        End Select

        Return "-"
    End Function

    ''' <summary>
    ''' Maps the three group types to the Text of MeLanguage entries, and other values give a dash.
    ''' </summary>
    Public Function getTelephonyGroupTypeStringFromEnum(tmpEnum As enumTelephonyGroupType) As String

        Select Case tmpEnum
            Case enumTelephonyGroupType.DirectDial
                Return MeLanguage.rad_Telephony_GroupType_DirectDail.Text
            Case enumTelephonyGroupType.Group
                Return MeLanguage.rad_Telephony_GroupType_Group.Text
            Case enumTelephonyGroupType.PhoneTransfer
                Return MeLanguage.rad_Telephony_GroupType_PhoneTransfer.Text
            Case Else
                Return "-"
        End Select
    End Function

End Class
