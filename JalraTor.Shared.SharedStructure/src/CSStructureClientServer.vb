' Holds program-wide settings objects that can each be copied with Clone, and the central
' clsWorkflowProgram aggregates dozens of them. Most sub-settings fields are created with New at
' declaration, so a fresh instance is fully populated and Clone can call Clone on each member
' without a Nothing check. clsWorkflowProgram.Clone builds a new instance and then replaces every
' default sub-object with a clone of the source's, so the copy can be edited without touching the
' original. There are two exceptions: the Postman setting is assigned directly, and clsSaveInfo is
' copied through a null-conditional call. The two customer-portal classes follow the same pattern,
' and one of them also exposes fixed table and primary-key names through iTableSettings.
Partial Public Class CSStructure

    Partial Public Class clsWorkflowProgramNumDigits
        Implements ICloneable

        ''' <summary>
        ''' An Integer, so the copy made in Clone is independent of the source's value.
        ''' </summary>
        Public Property NumDigitsAfterDecimalForDimensions As Integer

        ''' <summary>
        ''' Copies each digit count one by one into a new instance. Any setting added to this class
        ''' but not listed here would silently keep its default value in the copy.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsWorkflowProgramNumDigits

            objClone.NumDigitsAfterDecimalForCurrency = NumDigitsAfterDecimalForCurrency
            objClone.NumDigitsAfterDecimalForProvisions = NumDigitsAfterDecimalForProvisions
            objClone.NumDigitsAfterDecimalForAllowance = NumDigitsAfterDecimalForAllowance
            objClone.NumDigitsAfterDecimalForAddition = NumDigitsAfterDecimalForAddition
            objClone.NumDigitsAfterDecimalForSalesTax = NumDigitsAfterDecimalForSalesTax
            objClone.NumDigitsAfterDecimalForLot = NumDigitsAfterDecimalForLot
            objClone.NumDigitsAfterDecimalForWeight = NumDigitsAfterDecimalForWeight
            objClone.NumDigitsAfterDecimalForVolume = NumDigitsAfterDecimalForVolume
            objClone.NumDigitsAfterDecimalForDimensions = NumDigitsAfterDecimalForDimensions

            Return objClone
        End Function

    End Class

    ''' <summary>
    ''' AWIN
    ''' </summary>
    Public Class clsWorkflowProgram
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 until a key is assigned. Clone carries the same key value over, so the
        ''' original and the copy report the same IdKey.
        ''' </summary>
        Public IdKey As Long = -1

        ''' <summary>
        ''' This sub-object and those below are created with New so that Clone can call .Clone() on
        ''' them directly. If any of them is set to Nothing, Clone throws a NullReferenceException
        ''' on that line.
        ''' </summary>
        Public clsSalesTax_DefaultGeneral As New clsSalesTax
        Public clsCSFont_RTF As New clsCSFont
        Public clsCSFont_HTML As New clsCSFont
        Public clsQuantityUnit_DefaultGeneral As New clsQuantityUnit

        Public clsWorkflowProgramPhone As New clsWorkflowProgramPhone

        'Kunde
        Public clsDefaultInput_Customer As New clsDefaultInput
        ''' <summary>
        ''' A customer has both a general input default and a billing input default, plus a
        ''' customer-specific one. The distributor fields below mirror the first two.
        ''' </summary>
        Public clsDefaultBillingInput_Customer As New clsDefaultBillingInput
        Public clsDefaultCustomerInput As New clsDefaultCustomerInput
        'LF
        Public cslDefaultInput_Distributor As New clsDefaultInput
        Public clsDefaultBillingInput_Distributor As New clsDefaultBillingInput
        'Agent
        Public clsDefaultInput_Agent As New clsDefaultInput
        'Verband
        Public clsDefaultInput_Association As New clsDefaultInput
        'Mitarbeiiter
        Public clsDefaultInput_User As New clsDefaultInput
        'Erzeuger
        Public clsDefaultInput_Producer As New clsDefaultInput
        'Object
        Public clsDefaultInput_Object As New clsDefaultInput
        'Artikel
        Public clsDefaultInputArticle As New clsDefaultInputArticle

        ''' <summary>
        ''' An auto-property with a New initializer, so it is never Nothing on a fresh instance.
        ''' Clone relies on that when it calls its Clone.
        ''' </summary>
        Public Property clsWorkflowProgramNumDigits As New clsWorkflowProgramNumDigits

        ''' <summary>
        ''' These plain Boolean flags are copied by value in Clone; they hold no shared reference.
        ''' </summary>
        Public GrossInput As Boolean = False
        Public AdditionSum_Discountable As Boolean = False

        ''' <summary>
        ''' Like the other settings objects, this is replaced in Clone by its own clone rather than
        ''' shared.
        ''' </summary>
        Public clsProgramWorkflowPrintBackGroundImageReport As New clsProgramWorkflowPrintBackGroundImageReport

        Public clsWorkflowProgramShop As New clsWorkflowProgramShop
        Public clsWorkflowProgram_Billing As New clsWorkflowProgram_Billing
        Public clsWorkflowProgram_CommercialAgency As New clsWorkflowProgram_CommercialAgency

        'Vorbele
        Public clsDefaultInternetShopInput As New clsDefaultInternetShopInput
        ''' <summary>
        ''' Paired with clsDefaultInternetShopInput under the same heading, and cloned together with
        ''' it in Clone.
        ''' </summary>
        Public clsDefaultNewsletterInput As New clsDefaultNewsletterInput

        'Auftragsbestätigung
        ''' <summary>
        ''' Rechnung
        ''' </summary>
        Public clsWorkflowProgram_ReceiptShipping_DefaultInvoicing As New clsWorkflowProgram_ReceiptShipping
        ''' <summary>
        ''' Gutschrift
        ''' </summary>
        Public clsWorkflowProgram_ReceiptShipping_DefaultCredit As New clsWorkflowProgram_ReceiptShipping

        'Mahnung
        Public clsDefaultDunning As New clsWorkflowProgram_Default_Dunning

        'EDI
        Public clsDefaultEDI As New clsWorkflowProgram_Default_EDI

        ''' <summary>
        ''' AWIN
        ''' </summary>
        Public clsWorkflowProgram_ReportDocumentCopy As New clsDefaultReportDocumentCopy

        ''' <summary>
        ''' Calendar, agreement, auto-reminder, KanBan and Savety settings are each cloned
        ''' separately in Clone, in an order unrelated to their declaration order.
        ''' </summary>
        Public clsWorkflowProgram_Calendar As New clsWorkflowProgram_Calendar

        'Agreement
        Public clsWorkflowProgram_Agreement As New clsWorkflowProgram_Agreement

        Public clsWorkflowProgram_AutoReminder As New clsWorkflowProgram_AutoReminder

        Public clsWorkflowProgram_KanBan As New clsWorkflowProgram_KanBan

        Public clsWorkflowProgram_Savety As New clsWorkflowProgram_Savety

        ''' <summary>
        ''' Declared as clsDefaultMoreInput and cloned with a CType to that exact type name.
        ''' </summary>
        Public clsDefaultMOREInput As New clsDefaultMoreInput

        ''' <summary>
        ''' Cloned like the others; Clone casts the result back to clsEbayConstant.
        ''' </summary>
        Public clsEbayConstant As New clsEbayConstant

        ''' <summary>
        ''' Holds the default communication types defined in clsWorkflowProgram_Import below, and is
        ''' deep-copied through that class's Clone.
        ''' </summary>
        Public clsWorkflowProgram_Import As New clsWorkflowProgram_Import

        ''' <summary>
        ''' Has no initializer, so it is Nothing until assigned. Unlike the other settings objects,
        ''' Clone assigns it directly instead of calling Clone on it, so an unset value simply stays
        ''' Nothing in the copy.
        ''' </summary>
        Public Property clsWorkflowProgram_Postman As clsWorkflowProgram_Postman

        ''' <summary>
        ''' Has no initializer and may be Nothing. Clone handles this with a null-conditional call.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' The New constructor already creates default sub-objects, and each of them is then
        ''' overwritten with a clone of the source's. The assignments are independent of each other,
        ''' so their order does not matter.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsWorkflowProgram

            objClone.IdKey = IdKey

            ' ICloneable.Clone returns Object, so each result is narrowed back to its concrete
            ' type with CType; under Option Strict an implicit narrowing would not compile.
            objClone.clsSalesTax_DefaultGeneral = CType(clsSalesTax_DefaultGeneral.Clone(), CSStructure.clsSalesTax)

            objClone.clsCSFont_RTF = CType(clsCSFont_RTF.Clone(), CSStructure.clsCSFont)
            objClone.clsCSFont_HTML = CType(clsCSFont_HTML.Clone(), CSStructure.clsCSFont)

            objClone.clsQuantityUnit_DefaultGeneral = CType(clsQuantityUnit_DefaultGeneral.Clone(), CSStructure.clsQuantityUnit)

            objClone.clsWorkflowProgramPhone = CType(clsWorkflowProgramPhone.Clone(), CSStructure.clsWorkflowProgramPhone)

            'Kunde
            objClone.clsDefaultInput_Customer = CType(clsDefaultInput_Customer.Clone(), CSStructure.clsDefaultInput)
            objClone.clsDefaultBillingInput_Customer = CType(clsDefaultBillingInput_Customer.Clone(), CSStructure.clsDefaultBillingInput)
            objClone.clsDefaultCustomerInput = CType(clsDefaultCustomerInput.Clone(), CSStructure.clsDefaultCustomerInput)
            'Verteiler
            objClone.cslDefaultInput_Distributor = CType(cslDefaultInput_Distributor.Clone(), CSStructure.clsDefaultInput)
            objClone.clsDefaultBillingInput_Distributor = CType(clsDefaultBillingInput_Distributor.Clone(), CSStructure.clsDefaultBillingInput)
            'Agent
            objClone.clsDefaultInput_Agent = CType(clsDefaultInput_Agent.Clone(), CSStructure.clsDefaultInput)
            'Verband
            objClone.clsDefaultInput_Association = CType(clsDefaultInput_Association.Clone(), CSStructure.clsDefaultInput)
            'User
            objClone.clsDefaultInput_User = CType(clsDefaultInput_User.Clone(), CSStructure.clsDefaultInput)
            'Producer
            objClone.clsDefaultInput_Producer = CType(clsDefaultInput_Producer.Clone(), CSStructure.clsDefaultInput)
            'Object
            objClone.clsDefaultInput_Object = CType(clsDefaultInput_Object.Clone(), CSStructure.clsDefaultInput)
            'Artikel
            objClone.clsDefaultInputArticle = CType(clsDefaultInputArticle.Clone(), CSStructure.clsDefaultInputArticle)

            ' Uses clsWorkflowProgramNumDigits.Clone defined above, so only the digit counts that
            ' method lists carry over.
            objClone.clsWorkflowProgramNumDigits = CType(clsWorkflowProgramNumDigits.Clone(), CSStructure.clsWorkflowProgramNumDigits)

            objClone.GrossInput = GrossInput
            objClone.AdditionSum_Discountable = AdditionSum_Discountable

            ' Each settings object from here down is cloned individually, so the copy shares no
            ' instance with the original.
            objClone.clsProgramWorkflowPrintBackGroundImageReport = CType(clsProgramWorkflowPrintBackGroundImageReport.Clone(), CSStructure.clsProgramWorkflowPrintBackGroundImageReport)

            objClone.clsWorkflowProgramShop = CType(clsWorkflowProgramShop.Clone(), CSStructure.clsWorkflowProgramShop)
            objClone.clsWorkflowProgram_Billing = CType(clsWorkflowProgram_Billing.Clone(), CSStructure.clsWorkflowProgram_Billing)
            objClone.clsWorkflowProgram_CommercialAgency = CType(clsWorkflowProgram_CommercialAgency.Clone(), CSStructure.clsWorkflowProgram_CommercialAgency)

            'Vorabgeschäfte
            objClone.clsDefaultInternetShopInput = CType(clsDefaultInternetShopInput.Clone(), CSStructure.clsDefaultInternetShopInput)
            objClone.clsDefaultNewsletterInput = CType(clsDefaultNewsletterInput.Clone(), CSStructure.clsDefaultNewsletterInput)

            'Bestätigung Rechnung
            objClone.clsWorkflowProgram_ReceiptShipping_DefaultInvoicing = CType(clsWorkflowProgram_ReceiptShipping_DefaultInvoicing.Clone(), CSStructure.clsWorkflowProgram_ReceiptShipping)
            objClone.clsWorkflowProgram_ReceiptShipping_DefaultCredit = CType(clsWorkflowProgram_ReceiptShipping_DefaultCredit.Clone(), CSStructure.clsWorkflowProgram_ReceiptShipping)

            'Mahnung
            objClone.clsDefaultDunning = CType(clsDefaultDunning.Clone(), CSStructure.clsWorkflowProgram_Default_Dunning)

            'EDI
            objClone.clsDefaultEDI = CType(clsDefaultEDI.Clone(), CSStructure.clsWorkflowProgram_Default_EDI)

            objClone.clsWorkflowProgram_Agreement = CType(clsWorkflowProgram_Agreement.Clone(), CSStructure.clsWorkflowProgram_Agreement)

            objClone.clsWorkflowProgram_ReportDocumentCopy = CType(clsWorkflowProgram_ReportDocumentCopy.Clone(), CSStructure.clsDefaultReportDocumentCopy)

            objClone.clsWorkflowProgram_Calendar = CType(clsWorkflowProgram_Calendar.Clone(), CSStructure.clsWorkflowProgram_Calendar)

            objClone.clsWorkflowProgram_Savety = CType(clsWorkflowProgram_Savety.Clone(), CSStructure.clsWorkflowProgram_Savety)

            objClone.clsDefaultMOREInput = CType(clsDefaultMOREInput.Clone(), CSStructure.clsDefaultMoreInput)

            objClone.clsEbayConstant = CType(clsEbayConstant.Clone(), CSStructure.clsEbayConstant)

            ' A direct assignment with no Clone and no Nothing check, so the same value is kept as
            ' is. If it is a reference type, both objects share one instance afterwards.
            objClone.clsWorkflowProgram_Postman = clsWorkflowProgram_Postman

            objClone.clsWorkflowProgram_AutoReminder = CType(clsWorkflowProgram_AutoReminder.Clone(), CSStructure.clsWorkflowProgram_AutoReminder)

            objClone.clsWorkflowProgram_KanBan = CType(clsWorkflowProgram_KanBan.Clone(), CSStructure.clsWorkflowProgram_KanBan)

            objClone.clsWorkflowProgram_Import = CType(clsWorkflowProgram_Import.Clone(), CSStructure.clsWorkflowProgram_Import)

            ' If clsSaveInfo is Nothing, ?. yields Nothing and CType(Nothing, ...) also gives
            ' Nothing, so the copy stays Nothing instead of throwing.
            objClone.clsSaveInfo = CType(clsSaveInfo?.Clone(), CSStructure.clsSaveInfo)

            Return objClone
        End Function

        ''' <summary>
        ''' Returns a fixed string typed as Object; callers that need a String must convert it.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_KonstantenProgramm"
            End Get
        End Property
        ''' <summary>
        ''' Paired with dbTableName above: a fixed column name returned as Object.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "KonProg_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Ten default communication types: five channels, and the same five again with the CP suffix.
    ''' Clone copies each one into a new instance.
    ''' </summary>
    Public Class clsWorkflowProgram_Import
        Implements ICloneable

        ''' <summary>
        ''' These are created with New, so Clone can call their Clone without a Nothing check.
        ''' </summary>
        Public clsDefault_CommunicationType_Phone As New clsCommunicationType
        Public clsDefault_CommunicationType_Handy As New clsCommunicationType
        Public clsDefault_CommunicationType_Fax As New clsCommunicationType
        Public clsDefault_CommunicationType_Mail As New clsCommunicationType
        Public clsDefault_CommunicationType_Internet As New clsCommunicationType

        ''' <summary>
        ''' The CP set mirrors the five fields above one to one, and Clone copies it in the same
        ''' order.
        ''' </summary>
        Public clsDefault_CommunicationType_PhoneCP As New clsCommunicationType
        Public clsDefault_CommunicationType_HandyCP As New clsCommunicationType
        Public clsDefault_CommunicationType_FaxCP As New clsCommunicationType
        Public clsDefault_CommunicationType_MailCP As New clsCommunicationType
        Public clsDefault_CommunicationType_InternetCP As New clsCommunicationType

        ''' <summary>
        ''' Each field is cloned and cast back to clsCommunicationType. A field set to Nothing would
        ''' make this throw.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsWorkflowProgram_Import
            objClone.clsDefault_CommunicationType_Phone = CType(clsDefault_CommunicationType_Phone.Clone(), clsCommunicationType)
            objClone.clsDefault_CommunicationType_Handy = CType(clsDefault_CommunicationType_Handy.Clone(), clsCommunicationType)
            objClone.clsDefault_CommunicationType_Fax = CType(clsDefault_CommunicationType_Fax.Clone(), clsCommunicationType)
            objClone.clsDefault_CommunicationType_Mail = CType(clsDefault_CommunicationType_Mail.Clone(), clsCommunicationType)
            objClone.clsDefault_CommunicationType_Internet = CType(clsDefault_CommunicationType_Internet.Clone(), clsCommunicationType)

            objClone.clsDefault_CommunicationType_PhoneCP = CType(clsDefault_CommunicationType_PhoneCP.Clone(), clsCommunicationType)
            objClone.clsDefault_CommunicationType_HandyCP = CType(clsDefault_CommunicationType_HandyCP.Clone(), clsCommunicationType)
            objClone.clsDefault_CommunicationType_FaxCP = CType(clsDefault_CommunicationType_FaxCP.Clone(), clsCommunicationType)
            objClone.clsDefault_CommunicationType_MailCP = CType(clsDefault_CommunicationType_MailCP.Clone(), clsCommunicationType)
            objClone.clsDefault_CommunicationType_InternetCP = CType(clsDefault_CommunicationType_InternetCP.Clone(), clsCommunicationType)

            Return objClone
        End Function

    End Class

    ''' <summary>
    ''' Marked Serializable, so for binary serialization every field's type must also be
    ''' serializable. The class carries a subset of clsWorkflowProgram_CustomerPortal's settings: no
    ''' general input and no save info, but it does add table metadata through iTableSettings.
    ''' </summary>
    <Serializable>
    Public Class clsWorkflowProgram_CustomerPortal_ShortForCustomerPortal
        Implements ICloneable, iTableSettings

        ''' <summary>
        ''' An auto-property with no initializer, so it defaults to 0. The full portal class below
        ''' uses -1 instead.
        ''' </summary>
        Public Property IdKey As Long

        Public Property clsDefaultCustomerPortale_DocumentInput As New clsDefaultCustomerPortale_DocumentInput
        Public Property clsDefaultCustomerPortale_AgreementInput As New clsDefaultCustomerPortale_AgreementInput
        Public Property clsDefaultCustomerPortale_OrderInput As New clsDefaultCustomerPortale_OrderInput
        Public Property clsSMTP As New clsSMTPMailAdjustment
        Public Property clsDefaultCustomerPortale_Access As New clsDefaultCustomerPortale_Access
        Public Property clsDefaultCustomerPortale_TicketInput As New clsDefaultCustomerPortale_TicketInput

        ''' <summary>
        ''' Read-only auto-properties with initializers. Clone does not copy them, because every new
        ''' instance gets the same fixed values.
        ''' </summary>
        Public ReadOnly Property PrimaryFieldName As String = "KonProgKdPort_IdKey" Implements iTableSettings.PrimaryFieldName
        Public ReadOnly Property TableName As String = "B_KonstantenProgramm_KdPortal" Implements iTableSettings.TableName

        ''' <summary>
        ''' Copies IdKey and clones each portal sub-setting. clsSMTP is cloned too, so the mail
        ''' settings are not shared with the original.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsWorkflowProgram_CustomerPortal_ShortForCustomerPortal

            objClone.IdKey = IdKey
            objClone.clsDefaultCustomerPortale_DocumentInput = CType(clsDefaultCustomerPortale_DocumentInput.Clone(), CSStructure.clsDefaultCustomerPortale_DocumentInput)
            objClone.clsDefaultCustomerPortale_AgreementInput = CType(clsDefaultCustomerPortale_AgreementInput.Clone(), CSStructure.clsDefaultCustomerPortale_AgreementInput)
            objClone.clsDefaultCustomerPortale_OrderInput = CType(clsDefaultCustomerPortale_OrderInput.Clone(), CSStructure.clsDefaultCustomerPortale_OrderInput)
            objClone.clsSMTP = CType(clsSMTP.Clone(), CSStructure.clsSMTPMailAdjustment)
            objClone.clsDefaultCustomerPortale_Access = CType(clsDefaultCustomerPortale_Access.Clone(), CSStructure.clsDefaultCustomerPortale_Access)
            objClone.clsDefaultCustomerPortale_TicketInput = CType(clsDefaultCustomerPortale_TicketInput.Clone(), CSStructure.clsDefaultCustomerPortale_TicketInput)

            Return objClone
        End Function

    End Class

    <Serializable>
    Partial Public Class clsWorkflowProgram_CustomerPortal
        Implements ICloneable

        ''' <summary>
        ''' Defaults to -1, unlike the 0 default of the short class's IdKey.
        ''' </summary>
        Public IdKey As Long = -1

        Public clsDefaultCustomerPortale_GeneralInput As New clsDefaultCustomerPortale_GeneralInput
        Public clsDefaultCustomerPortale_TicketInput As New clsDefaultCustomerPortale_TicketInput
        Public clsDefaultCustomerPortale_DocumentInput As New clsDefaultCustomerPortale_DocumentInput
        Public clsDefaultCustomerPortale_AgreementInput As New clsDefaultCustomerPortale_AgreementInput
        Public clsDefaultCustomerPortale_OrderInput As New clsDefaultCustomerPortale_OrderInput
        ''' <summary>
        ''' Cloned in Clone like the portal input settings, so changing the copy's mail settings
        ''' leaves the original untouched.
        ''' </summary>
        Public clsSMTP As New clsSMTPMailAdjustment
        Public clsDefaultCustomerPortale_Access As New clsDefaultCustomerPortale_Access

        ''' <summary>
        ''' Not initialized and may be Nothing; Clone copies it with a null-conditional call.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clones all seven portal sub-settings and then copies clsSaveInfo. Only clsSaveInfo may
        ''' be Nothing without throwing.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsWorkflowProgram_CustomerPortal

            objClone.IdKey = IdKey
            objClone.clsDefaultCustomerPortale_GeneralInput = CType(clsDefaultCustomerPortale_GeneralInput.Clone(), CSStructure.clsDefaultCustomerPortale_GeneralInput)
            objClone.clsDefaultCustomerPortale_TicketInput = CType(clsDefaultCustomerPortale_TicketInput.Clone(), CSStructure.clsDefaultCustomerPortale_TicketInput)
            objClone.clsDefaultCustomerPortale_DocumentInput = CType(clsDefaultCustomerPortale_DocumentInput.Clone(), CSStructure.clsDefaultCustomerPortale_DocumentInput)
            objClone.clsDefaultCustomerPortale_AgreementInput = CType(clsDefaultCustomerPortale_AgreementInput.Clone(), CSStructure.clsDefaultCustomerPortale_AgreementInput)
            objClone.clsDefaultCustomerPortale_OrderInput = CType(clsDefaultCustomerPortale_OrderInput.Clone(), CSStructure.clsDefaultCustomerPortale_OrderInput)
            objClone.clsSMTP = CType(clsSMTP.Clone(), CSStructure.clsSMTPMailAdjustment)
            objClone.clsDefaultCustomerPortale_Access = CType(clsDefaultCustomerPortale_Access.Clone(), CSStructure.clsDefaultCustomerPortale_Access)
            ' A Nothing clsSaveInfo stays Nothing in the copy, because ?. short-circuits before
            ' Clone is called.
            objClone.clsSaveInfo = CType(clsSaveInfo?.Clone(), CSStructure.clsSaveInfo)

            Return objClone
        End Function

    End Class

End Class
