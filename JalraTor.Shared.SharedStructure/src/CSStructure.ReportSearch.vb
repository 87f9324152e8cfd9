' Defines cloneable settings objects for report searches: a root search description holding many
' nested filter objects and on/off switches, plus a few smaller print-selection classes. Each
' nested class implements ICloneable in the same way. Its Clone creates a fresh instance with New,
' assigns value fields directly, and fills each nested object field with that object's own Clone
' result. Copying the root therefore walks down the whole tree of filters. The field initializers
' shown here create every nested object with New, so a freshly constructed instance can be cloned
' at once; a nested member later set to Nothing makes the Clone call on it throw.
Imports System.Xml.Serialization
Imports CSDB
Imports CSEnumeration
Imports CSEvent
Imports CSMail
Imports CSUserControl_Module
Imports CSStyle
Imports System.Security

Partial Public Class CSStructure

    Partial Public Class clsWorkflowUserSearchFilter
        Implements System.ICloneable

        ''' <summary>
        ''' Builds the copy field by field. The key and group values are assigned directly. Each
        ''' nested filter object is replaced by whatever its own Clone returns, so the copy gets
        ''' separate nested filters wherever those Clone methods return new instances. A nested
        ''' member that is Nothing makes its Clone call throw NullReferenceException, so every one
        ''' of these members must be set before copying.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim Value As New clsWorkflowUserSearchFilter

            Value.IdKey = Me.IdKey
            Value.MainDisplayKey = Me.MainDisplayKey
            Value.SearchGroup = Me.SearchGroup

            ' Clone returns Object. Assigning it to a typed member relies on Visual Basic
            ' converting it implicitly at run time, which requires Option Strict Off. A Clone that
            ' returned an incompatible type would fail here with InvalidCastException.
            Value.clsWorkflowUserSearchFilterAddress = Me.clsWorkflowUserSearchFilterAddress.Clone
            Value.clsWorkflowUserSearchFilterAdditionalInfo = Me.clsWorkflowUserSearchFilterAdditionalInfo.Clone
            Value.clsWorkflowUserSearchFilterCustomerAdditionalInfo = Me.clsWorkflowUserSearchFilterCustomerAdditionalInfo.Clone
            Value.clsWorkflowUserSearchFilterDistributorAdditionalInfo = Me.clsWorkflowUserSearchFilterDistributorAdditionalInfo.Clone
            Value.clsWorkflowUserSearchFilterObjectAdditionalInfo = Me.clsWorkflowUserSearchFilterObjectAdditionalInfo.Clone
            Value.clsWorkflowUserSearchFilterBillingAdditionalInfo = Me.clsWorkflowUserSearchFilterBillingAdditionalInfo.Clone
            Value.clsWorkflowUserSearchFilterCommunication = Me.clsWorkflowUserSearchFilterCommunication.Clone
            Value.clsWorkflowUserSearchFilterReminder = Me.clsWorkflowUserSearchFilterReminder.Clone
            Value.clsWorkflowUserSearchFilterDocument = Me.clsWorkflowUserSearchFilterDocument.Clone
            Value.clsWorkflowUserSearchFilterCustomerDistributorInfo = Me.clsWorkflowUserSearchFilterCustomerDistributorInfo.Clone
            Value.clsWorkflowUserSearchFilterCustomerAgentInfo = Me.clsWorkflowUserSearchFilterCustomerAgentInfo.Clone
            Value.clsWorkflowUserSearchFilterCustomerAssociationInfo = Me.clsWorkflowUserSearchFilterCustomerAssociationInfo.Clone
            Value.clsWorkflowUserSearchFilterMainAgreement = Me.clsWorkflowUserSearchFilterMainAgreement.Clone
            Value.clsWorkflowUserSearchFilterTicket = Me.clsWorkflowUserSearchFilterTicket.Clone
            Value.clsWorkflowUserSearchFilterArticle = Me.clsWorkflowUserSearchFilterArticle.Clone
            Value.clsWorkflowUserSearchFilterArticleSerialNumber = Me.clsWorkflowUserSearchFilterArticleSerialNumber.Clone

            ' Copying Changed keeps the copy's change state equal to the original's. A copy taken
            ' from an edited filter therefore still reports Changed = True.
            Value.Changed = Me.Changed

            Return Value
        End Function

        ''' <summary>
        ''' Declared without an As clause, so the property is typed Object and callers receive the
        ''' fixed table name as Object. Together with dbPrimaryFieldName it gives a constant table
        ''' name and key column name for this filter.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptUserSubKonstantenSucheFilter"
            End Get
        End Property

        ''' <summary>
        ''' Also implicitly typed Object. It returns the same constant key column name on every
        ''' call, paired with the table name above.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptUserSubKon_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Top-level search criteria: a match code and key, two marking flags, an address-type
    ''' selection and article criteria. The two marking booleans are independent fields, so nothing
    ''' here stops both from being True or both False at once.
    ''' </summary>
    Public Class clsSearchMainFilter
        Implements System.ICloneable

        ''' <summary>
        ''' String criteria start as empty strings rather than Nothing, so string operations on a
        ''' new instance need no null check.
        ''' </summary>
        Public MatchCode As String = ""
        Public IdKey As String = ""
        Public MarkingTrue As Boolean = False
        Public MarkingFalse As Boolean = False
        ''' <summary>
        ''' Both nested objects are created at construction so Clone can call Clone on them
        ''' directly. Replacing either with Nothing makes Clone throw.
        ''' </summary>
        Public clsSearchMainFilterAddress As New clsSearchMainFilterAddress
        Public clsSearchFilterArticle As New clsSearchFilterArticle
        Public Changed As Boolean = False

        ''' <summary>
        ''' Returns a new clsSearchMainFilter with the scalar fields copied and both nested objects
        ''' replaced by their Clone results, which are new instances. For example, a filter with
        ''' MatchCode "ABC" and SelectCustomer True yields a copy with the same values held in
        ''' separate nested objects.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim Value As New clsSearchMainFilter

            Value.MatchCode = Me.MatchCode

            Value.IdKey = Me.IdKey
            Value.MarkingTrue = Me.MarkingTrue
            Value.MarkingFalse = Me.MarkingFalse
            ' The nested Clone methods return New instances. Editing the copy's address or article
            ' criteria therefore leaves the original's untouched.
            Value.clsSearchMainFilterAddress = Me.clsSearchMainFilterAddress.Clone
            Value.clsSearchFilterArticle = Me.clsSearchFilterArticle.Clone

            Value.Changed = Me.Changed

            Return Value
        End Function

    End Class

    ''' <summary>
    ''' Seven independent address-type switches, all False by default. Nothing here limits how many
    ''' are on at once, so any combination may be set.
    ''' </summary>
    Public Class clsSearchMainFilterAddress
        Implements System.ICloneable

        Public SelectCustomer As Boolean = False
        Public SelectDistributor As Boolean = False
        Public SelectAgent As Boolean = False
        Public SelectAssociation As Boolean = False
        Public SelectUser As Boolean = False
        Public SelectProducer As Boolean = False
        Public SelectObject As Boolean = False

        ''' <summary>
        ''' Copies all seven booleans one by one. Boolean is a value type, so the copy is fully
        ''' independent: if the original has SelectCustomer True and the copy then sets it to False,
        ''' the original still reads True.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim Value As New clsSearchMainFilterAddress

            Value.SelectCustomer = Me.SelectCustomer
            Value.SelectDistributor = Me.SelectDistributor
            Value.SelectAgent = Me.SelectAgent
            Value.SelectAssociation = Me.SelectAssociation
            Value.SelectUser = Me.SelectUser
            Value.SelectProducer = Me.SelectProducer
            Value.SelectObject = Me.SelectObject

            Return Value
        End Function
    End Class

    ''' <summary>
    ''' Text criteria for articles: five description lines plus article number, distributor article
    ''' number and article code, all defaulting to empty strings.
    ''' </summary>
    Public Class clsSearchFilterArticle
        Implements System.ICloneable

        Public ArticleDescription1 As String = ""
        Public ArticleDescription2 As String = ""
        Public ArticleDescription3 As String = ""
        Public ArticleDescription4 As String = ""
        Public ArticleDescription5 As String = ""
        Public ArticleNumber As String = ""
        Public DistributorArticleNumber As String = ""
        Public ArticleCode As String = ""

        ''' <summary>
        ''' Strings are immutable, so copying the references yields a copy whose fields can be
        ''' reassigned without touching the original. The result shares no mutable state with it.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim Value As New clsSearchFilterArticle
            Value.ArticleDescription1 = Me.ArticleDescription1
            Value.ArticleDescription2 = Me.ArticleDescription2
            Value.ArticleDescription3 = Me.ArticleDescription3
            Value.ArticleDescription4 = Me.ArticleDescription4
            Value.ArticleDescription5 = Me.ArticleDescription5
            Value.ArticleNumber = Me.ArticleNumber
            Value.DistributorArticleNumber = Me.DistributorArticleNumber
            Value.ArticleCode = Me.ArticleCode
            Return Value
        End Function
    End Class

    ''' <summary>
    ''' Root description of one report search. It records the kind of record listed, how results are
    ''' sorted and limited, and which report and mail template are used. It also holds a filter
    ''' object for each searchable area, plus RecordSearch switches and clsReportSearchMain
    ''' selections that pick which related record groups are included. Every nested object is
    ''' created with New at construction, so a new instance can be filled or cloned without null
    ''' checks.
    ''' </summary>
    Public Class clsReportSearch
        Implements ICloneable

        'Wird benötigt um unterscheiden zu können ob es sich um eine Newsletter Suche handelt, um den enumador die passenden Abfragen zu liefern.
        Public isNewsletter As Boolean = False
        ''' <summary>
        ''' Defaults to None, so a search that never sets a newsletter filter carries none. Clone
        ''' copies it together with isNewsletter.
        ''' </summary>
        Public NewsletterFilter As enumMailFilter = enumMailFilter.None
        Public MainType As enumMainDisplayKey = enumMainDisplayKey.None

        Public SortOrder1 As CSClass.clsReportSortOrder.enumSortOrder = CSClass.clsReportSortOrder.enumSortOrder.None
        Public SortOrder2 As CSClass.clsReportSortOrder.enumSortOrder = CSClass.clsReportSortOrder.enumSortOrder.None
        ''' <summary>
        ''' -1 marks that no user key has been set. Clone copies the value as it stands.
        ''' </summary>
        Public UserIdKey As Long = -1
        ''' <summary>
        ''' Defaults to All, so a new search is not capped until a caller picks another
        ''' enumSqlStatementReturn value.
        ''' </summary>
        Public MaxRecordCount As enumSqlStatementReturn = enumSqlStatementReturn.All
        ''' <summary>
        ''' Starts at 0 and is copied by Clone. A copy taken after a search therefore keeps the
        ''' original's count rather than resetting it.
        ''' </summary>
        Public RecordCount As Long = 0

        ''' <summary>
        ''' Report and mail template belong to each search. Clone assigns their Clone results, so
        ''' the copy receives the objects those methods return instead of the original's references.
        ''' </summary>
        Public clsReport As New clsReport
        Public clsMailTemplate As New clsMailTemplate

        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None
        Public MainAddressKey As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.None
        Public clsSearchSerialFunction As New clsSearchSerialFunction
        Public clsSearchMainFilter As New clsSearchMainFilter

        ''' <summary>
        ''' Two instances of the same filter class, kept apart by their suffixes. Clone copies each
        ''' one separately, so criteria set on one never appear on the other.
        ''' </summary>
        Public clsSearchAddressFilter_Address As New clsSearchAddressFilter
        Public clsSearchAddressFilter_CP As New clsSearchAddressFilter

        Public clsSearchMainDocumentFilter As New clsSearchMainDocumentFilter 'Documente: Globale Filter
        Public clsSearchMainDocumentPositionFilter As New clsSearchMainDocumentPositionFilter 'Documente: Position

        Public clsSearchMainDocumentBookingFilter As New clsSearchMainDocumentBookingFilter 'Booking Filter

        Public clsSearchMainDocumentIncomingPaymentsFilter As New clsSearchMainDocumentIncomingPaymentsFilter    'Auszug Eingangsrechnungen Filter

        Public clsSearchAccountMovementFilter As New clsSearchAccountMovementFilter 'Kontobewegungen Filter

        Public clsSearchMainDocumentOpenItemListFilter As New clsSearchMainDocumentOpenItemListFilter 'Open Item List Filter

        Public clsSearchCashRegisterFilter As New clsSearchCashRegisterFilter 'Kassenlade Global Filter

        Public clsSearchSalesVolumeFilter As New clsSearchSalesVolumeFilter 'Umsatzerlös Filter

        Public clsSearchCommunicationFilter As New clsSearchCommunicationFilter 'Kommunikation Filter Global

        Public clsSearchCustomerAdditionalInfo As New clsSearchCustomerAdditionalInfo 'KundenZusatzInfo
        Public clsSearchCustomerSubDistributorInfo As New clsSearchCustomerSubDistributorInfo 'KundenZusatzInfo
        Public clsSearchCustomerSubAgentInfo As New clsSearchCustomerSubAgentInfo 'KundenZusatzInfo
        Public clsSearchCustomerSubAssociationInfo As New clsSearchCustomerSubAssociationInfo 'KundenZusatzInfo
        Public clsSearchContactpersonAdditionalInfo As New clsSearchContactpersonAdditionalInfo 'Ansprechpartner AdditionalInfo
        Public clsSearchObjectAdditionalInfo As New clsSearchObjectAdditionalInfo 'Objekt Additionalinfo
        Public clsSearchEventFilter As New clsSearchEventFilter 'Termin Filter
        Public clsSearchReminderFilter As New clsSearchReminderFilter 'Erinnerungen Filter

        Public clsSearchProvisionFilter As New clsSearchProvisionFilter 'Provision Filter

        Public clsSearchDunningLetter As New clsSearchDunningLetter 'Mahnungen Filter

        Public clsSearchFilterArticleAdditionalInfo As New clsSearchFilterArticleAdditionalInfo 'Artikel Additionalinfo
        Public clsSearchFilterArticleStock As New clsSearchFilterArticleStock 'Artikel Lagerbestand
        Public clsSearchMainAgreementFilter As New clsSearchMainAgreementFilter 'Vertrag Filter
        Public clsSearchMeetingFilter As New clsSearchMeetingFilter 'Besprechungen Filter
        Public clsSearchArticleBookingFilter As New clsSearchArticleBookingFilter 'Artikelbuchungen Filter
        Public clsSearchArticleSerialNumberFilter As New clsSearchArticleSerialNumberFilter 'Seriennummer Filter
        Public clsSearchDataMediumExchangeFilter As New clsSearchDataMediumExchangeFilter 'Datenträgeraustausch Filter
        Public clsSearchArticleProductionFilter As New clsSearchArticleProductionFilter 'Produktion Suche
        Public clsSearchBonusBoilerPlateFilter As New clsSearchBonusBoilerPlateFilter 'Bonus Bausteine
        Public clsSearchStockFilter As New clsSearchStockFilter 'Lager Filter

        Public clsWorkflowImageShow As New clsWorkflowImageShow 'Workflow Bilder anzeigenFilter

        ''' <summary>
        ''' The RecordSearch booleans all default to False. A new search therefore includes none of
        ''' these extra record groups until a caller switches them on.
        ''' </summary>
        Public RecordSearch_MasterData As Boolean = False
        Public RecordSearch_Legend As Boolean = False

        ''' <summary>
        ''' clsReportSearchMain also appears below with suffixes such as _EventDistributor and
        ''' _CommercialAgencyAgent. Each starts as its own New object, so a selection made for one
        ''' group is not shared with another.
        ''' </summary>
        Public clsReportSearchMain As New clsReportSearchMain
        Public clsReportSearchArticle As New clsReportSearchArticle
        Public clsReportSearchMainAddress_CP As New clsReportSearchMainAddress

        ''' <summary>
        ''' These flags are plain booleans copied directly by Clone. No check here ties a set flag
        ''' to criteria in any filter object.
        ''' </summary>
        Public RecordSearchBankConnection As Boolean = False
        Public RecordSearchCustomerDistributorInfo As Boolean = False
        Public RecordSearchCustomerAgentInfo As Boolean = False
        Public RecordSearchCustomerAssociationInfo As Boolean = False

        Public RecordSearchEvent As Boolean = False
        Public clsReportSearchMain_EventDistributor As New clsReportSearchMain
        Public clsReportSearchMain_EventAgent As New clsReportSearchMain
        Public RecordSearchEventProject As Boolean = False

        Public clsReportSearchMainAddress_EventCP As New clsReportSearchMainAddress
        Public RecordSearchReminder As Boolean = False

        Public RecordSearchMainAgreement As Boolean = False 'Vertragsdatei
        Public RecordSearchMeeting As Boolean = False  'Besprechungen 

        Public RecordSearchArticleBooking As Boolean = False

        Public RecordSearchDocumentGlobal As Boolean = False 'Global Suche
        Public RecordSearchDocumentGlobalPosition As Boolean = False 'Position Suche

        Public RecordSearchDocumentBilling As Boolean = False 'Global Rechnung
        Public RecordSearchDocumentBillingPosition As Boolean = False 'Position Rechnung

        Public clsReportSearchMain_DocumentBillingDistributor As New clsReportSearchMain
        Public clsReportSearchMain_DocumentBillingAgent As New clsReportSearchMain

        Public RecordSearchDocumentCommercialAgency As Boolean = False 'Global Faktura
        Public RecordSearchDocumentCommercialAgencyPosition As Boolean = False 'Position Faktura

        Public clsReportSearchMain_CommercialAgencyDistributor As New clsReportSearchMain
        Public clsReportSearchMain_CommercialAgencyAgent As New clsReportSearchMain

        Public RecordSearchDocumentIncomingPayments As Boolean = False  'Auszug Eingangsrechnungen

        Public RecordSearch_Constant_Bonus As Boolean = False
        Public RecordSearch_Constant_Stock As Boolean = False
        Public RecordSearchCashRegisterGlobal As Boolean = False

        'Option für Anzahl der Ausdrucke
        Public NumberOfCopies As Integer = 1

        Public clsUsedTables As New clsUsedTables


        ''' <summary>
        ''' Produces a copy by assigning each copied scalar and enum field directly and each copied
        ''' nested object from its own Clone. Every assignment targets a different field of the
        ''' fresh instance, so the order of the lines does not change the result. If any cloned
        ''' nested member is Nothing on the original, the whole call throws and the caller gets no
        ''' copy.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim Value As New clsReportSearch

            Value.isNewsletter = Me.isNewsletter
            Value.NewsletterFilter = Me.NewsletterFilter
            Value.SortOrder1 = Me.SortOrder1
            Value.SortOrder2 = Me.SortOrder2
            Value.UserIdKey = Me.UserIdKey
            Value.MaxRecordCount = Me.MaxRecordCount
            Value.RecordCount = Me.RecordCount
            ' The fresh instance already holds default nested objects from its field initializers.
            ' These lines replace them with the clones and discard the defaults.
            Value.clsReport = Me.clsReport.Clone
            Value.clsMailTemplate = Me.clsMailTemplate.Clone
            Value.MainDisplayKey = Me.MainDisplayKey
            Value.MainAddressKey = Me.MainAddressKey
            Value.clsSearchSerialFunction = Me.clsSearchSerialFunction.Clone
            Value.clsSearchMainFilter = Me.clsSearchMainFilter.Clone
            Value.clsSearchAddressFilter_Address = Me.clsSearchAddressFilter_Address.Clone
            Value.clsSearchAddressFilter_CP = Me.clsSearchAddressFilter_CP.Clone
            Value.clsSearchMainDocumentFilter = Me.clsSearchMainDocumentFilter.Clone
            Value.clsSearchMainDocumentBookingFilter = Me.clsSearchMainDocumentBookingFilter.Clone
            Value.clsSearchMainDocumentIncomingPaymentsFilter = Me.clsSearchMainDocumentIncomingPaymentsFilter.Clone
            Value.clsSearchAccountMovementFilter = Me.clsSearchAccountMovementFilter.Clone
            Value.clsSearchMainDocumentOpenItemListFilter = Me.clsSearchMainDocumentOpenItemListFilter.Clone
            Value.clsSearchCashRegisterFilter = Me.clsSearchCashRegisterFilter.Clone
            Value.clsSearchSalesVolumeFilter = Me.clsSearchSalesVolumeFilter.Clone
            Value.clsSearchCommunicationFilter = Me.clsSearchCommunicationFilter.Clone
            Value.clsSearchCustomerAdditionalInfo = Me.clsSearchCustomerAdditionalInfo.Clone
            Value.clsSearchCustomerSubDistributorInfo = Me.clsSearchCustomerSubDistributorInfo.Clone
            Value.clsSearchCustomerSubAgentInfo = Me.clsSearchCustomerSubAgentInfo.Clone
            Value.clsSearchCustomerSubAssociationInfo = Me.clsSearchCustomerSubAssociationInfo.Clone
            Value.clsSearchContactpersonAdditionalInfo = Me.clsSearchContactpersonAdditionalInfo.Clone
            Value.clsSearchObjectAdditionalInfo = Me.clsSearchObjectAdditionalInfo.Clone
            Value.clsSearchEventFilter = Me.clsSearchEventFilter.Clone
            Value.clsSearchReminderFilter = Me.clsSearchReminderFilter.Clone
            Value.clsSearchProvisionFilter = Me.clsSearchProvisionFilter.Clone
            Value.clsSearchDunningLetter = Me.clsSearchDunningLetter.Clone
            Value.clsSearchFilterArticleAdditionalInfo = Me.clsSearchFilterArticleAdditionalInfo.Clone
            Value.clsSearchFilterArticleStock = Me.clsSearchFilterArticleStock.Clone
            Value.clsSearchMainAgreementFilter = Me.clsSearchMainAgreementFilter.Clone
            Value.clsSearchMeetingFilter = Me.clsSearchMeetingFilter.Clone
            Value.clsSearchArticleBookingFilter = Me.clsSearchArticleBookingFilter.Clone
            Value.clsSearchArticleSerialNumberFilter = Me.clsSearchArticleSerialNumberFilter.Clone
            Value.clsSearchBonusBoilerPlateFilter = Me.clsSearchBonusBoilerPlateFilter.Clone
            Value.clsSearchStockFilter = Me.clsSearchStockFilter.Clone

            Value.clsWorkflowImageShow = Me.clsWorkflowImageShow.Clone

            ' Switch values are copied as they stand, so the copy includes exactly the record
            ' groups the original had turned on.
            Value.RecordSearch_MasterData = Me.RecordSearch_MasterData
            Value.RecordSearch_Legend = Me.RecordSearch_Legend

            ' Each clsReportSearchMain and clsReportSearchMainAddress is cloned separately. The
            ' copy thus keeps one selection object per group, just as the original does.
            Value.clsReportSearchMain = Me.clsReportSearchMain.Clone
            Value.clsReportSearchArticle = Me.clsReportSearchArticle.Clone
            Value.clsReportSearchMainAddress_CP = Me.clsReportSearchMainAddress_CP.Clone
            Value.RecordSearchBankConnection = Me.RecordSearchBankConnection
            Value.RecordSearchCustomerDistributorInfo = Me.RecordSearchCustomerDistributorInfo
            Value.RecordSearchCustomerAgentInfo = Me.RecordSearchCustomerAgentInfo
            Value.RecordSearchCustomerAssociationInfo = Me.RecordSearchCustomerAssociationInfo
            Value.RecordSearchEvent = Me.RecordSearchEvent
            Value.clsReportSearchMain_EventDistributor = Me.clsReportSearchMain_EventDistributor.Clone
            Value.clsReportSearchMain_EventAgent = Me.clsReportSearchMain_EventAgent.Clone
            Value.RecordSearchEventProject = Me.RecordSearchEventProject
            Value.clsReportSearchMainAddress_EventCP = Me.clsReportSearchMainAddress_EventCP.Clone
            Value.RecordSearchReminder = Me.RecordSearchReminder
            Value.RecordSearchMainAgreement = Me.RecordSearchMainAgreement
            Value.RecordSearchMeeting = Me.RecordSearchMeeting
            Value.RecordSearchArticleBooking = Me.RecordSearchArticleBooking

            Value.RecordSearchDocumentGlobal = Me.RecordSearchDocumentGlobal
            Value.RecordSearchDocumentGlobalPosition = Me.RecordSearchDocumentGlobalPosition
            Value.RecordSearchDocumentBilling = Me.RecordSearchDocumentBilling
            Value.RecordSearchDocumentBillingPosition = Me.RecordSearchDocumentBillingPosition
            Value.clsReportSearchMain_DocumentBillingDistributor = Me.clsReportSearchMain_DocumentBillingDistributor.Clone
            Value.clsReportSearchMain_DocumentBillingAgent = Me.clsReportSearchMain_DocumentBillingAgent.Clone
            Value.RecordSearchDocumentCommercialAgency = Me.RecordSearchDocumentCommercialAgency
            Value.RecordSearchDocumentCommercialAgencyPosition = Me.RecordSearchDocumentCommercialAgencyPosition
            Value.clsReportSearchMain_CommercialAgencyDistributor = Me.clsReportSearchMain_CommercialAgencyDistributor.Clone
            Value.clsReportSearchMain_CommercialAgencyAgent = Me.clsReportSearchMain_CommercialAgencyAgent.Clone
            Value.RecordSearchDocumentIncomingPayments = Me.RecordSearchDocumentIncomingPayments
            Value.RecordSearch_Constant_Bonus = Me.RecordSearch_Constant_Bonus
            Value.RecordSearch_Constant_Stock = Me.RecordSearch_Constant_Stock
            Value.RecordSearchCashRegisterGlobal = Me.RecordSearchCashRegisterGlobal

            ' Copied last and without a range check, so a value of 0 or a negative count reaches
            ' the copy unchanged.
            Value.NumberOfCopies = Me.NumberOfCopies

            Return Value
        End Function
    End Class

    ''' <summary>
    ''' Options for serial output: a communication group plus six booleans in three pairs, one pair
    ''' each for letter, fax and e-mail, and a Changed flag.
    ''' </summary>
    Public Class clsSearchSerialFunction
        Implements ICloneable

        ''' <summary>
        ''' Defaults to None. Clone copies the enum value directly.
        ''' </summary>
        Public SerialCommunicationGroup As enumCommunicationGroup = enumCommunicationGroup.None

        Public SerialLetterWithoutFax As Boolean = False
        Public SerialLetterWithoutEMail As Boolean = False

        Public SerialFaxStandard As Boolean = False
        Public SerialFaxWithoutEMail As Boolean = False

        Public SerialEMailStandard As Boolean = False
        Public SerialEMailWithoutFax As Boolean = False

        ''' <summary>
        ''' Clone copies this like the other fields, so a copy keeps the original's change state.
        ''' </summary>
        Public Changed As Boolean = False

        ''' <summary>
        ''' All members are value types, so the returned copy is fully independent of the original
        ''' once it is built.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim Value As New clsSearchSerialFunction

            Value.SerialCommunicationGroup = Me.SerialCommunicationGroup
            Value.SerialLetterWithoutFax = Me.SerialLetterWithoutFax
            Value.SerialLetterWithoutEMail = Me.SerialLetterWithoutEMail
            Value.SerialFaxStandard = Me.SerialFaxStandard
            Value.SerialFaxWithoutEMail = Me.SerialFaxWithoutEMail
            Value.SerialEMailStandard = Me.SerialEMailStandard
            Value.SerialEMailWithoutFax = Me.SerialEMailWithoutFax
            Value.Changed = Me.Changed

            Return Value
        End Function
    End Class
    ''' <summary>
    ''' Print-selection settings for documents: a report named _Mail, a mail template, a report
    ''' selection, and four switches for auto-print dates and for label or serial printing.
    ''' </summary>
    Public Class clsReportDocumentSelection
        Implements ICloneable

        Public clsReport_Mail As New clsReport
        Public clsMailTemplate As New clsMailTemplate

        Public clsReportSelection As New clsReportSelection

        Public AutoPrintDateFirst As Boolean = False
        Public AutoPrintDateNext As Boolean = False

        Public ReportDocument_LabelPrint As Boolean = False
        Public ReportDocument_SerialPrint As Boolean = False

        ''' <summary>
        ''' Clones the three nested objects and copies the four booleans. If any nested member is
        ''' Nothing, the Clone call on it throws before a copy is returned.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim Value As New clsReportDocumentSelection

            Value.clsReport_Mail = Me.clsReport_Mail.Clone
            Value.clsMailTemplate = Me.clsMailTemplate.Clone
            Value.clsReportSelection = Me.clsReportSelection.Clone

            Value.AutoPrintDateFirst = Me.AutoPrintDateFirst
            Value.AutoPrintDateNext = Me.AutoPrintDateNext
            Value.ReportDocument_LabelPrint = Me.ReportDocument_LabelPrint
            Value.ReportDocument_SerialPrint = Me.ReportDocument_SerialPrint

            Return Value
        End Function
    End Class

    'Hinzugefügt am 02.03.2013 für die Druckauswahl der Wiederkehrenden zusammengefassten Rechnungen
    Public Class clsReportDocumentSelection_SerialAddIn
        Implements ICloneable

        ''' <summary>
        ''' The two flags default to False, the document type to an empty string and the report to a
        ''' new instance. Clone can therefore run on a freshly constructed object without null
        ''' errors.
        ''' </summary>
        Public PositionSerialAutomatic As Boolean = False
        Public Query As Boolean = False
        Public PositionSerialAutomatic_DocumentType As String = ""  'Dokumenttyp des Seriendrucks
        Public clsReport_PositionSerialAutomatic As New clsReport 'Druck der Documetnenposition

        ''' <summary>
        ''' Copies the two flags and the document type string directly, then takes the report from
        ''' its own Clone. The copy thus holds whatever that Clone returns, not the original's
        ''' clsReport reference.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim Value As New clsReportDocumentSelection_SerialAddIn
            Value.PositionSerialAutomatic = Me.PositionSerialAutomatic
            Value.Query = Me.Query
            Value.PositionSerialAutomatic_DocumentType = Me.PositionSerialAutomatic_DocumentType
            Value.clsReport_PositionSerialAutomatic = Me.clsReport_PositionSerialAutomatic.Clone


            Return Value
        End Function
    End Class
End Class
