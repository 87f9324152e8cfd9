Partial Public Class CSStructure

#Region "Included Classes"

#Region " clsMainStatistic "

    ''' <summary>
    ''' Beinhaltete Informationen zur Statistik eines Hauptdatensatzes
    ''' - Auftragswert
    ''' </summary>
    Partial Public Class clsMainStatistic
        Implements ICloneable

        ''' <summary>
        ''' Both links are created with New so that Clone can call their Clone without a null check.
        ''' Setting either link to Nothing makes Clone throw.
        ''' </summary>
        Public clsLink_LastContact As New clsLink
        Public clsLink_Reminder As New clsLink

        ''' <summary>
        ''' The CY, PY1 and PY2 suffixes give three parallel slots per sum kind. Clone copies each
        ''' slot individually.
        ''' </summary>
        Public SumCommercialAgency_OrderSumCY As Decimal = 0
        Public SumCommercialAgency_OrderSumPY1 As Decimal = 0
        Public SumCommercialAgency_OrderSumPY2 As Decimal = 0

        Public SumCommercialAgency_BillingSumCY As Decimal = 0
        Public SumCommercialAgency_BillingSumPY1 As Decimal = 0
        Public SumCommercialAgency_BillingSumPY2 As Decimal = 0

        Public SumBilling_BillingSumCY As Decimal = 0
        Public SumBilling_BillingSumPY1 As Decimal = 0
        Public SumBilling_BillingSumPY2 As Decimal = 0

        ''' <summary>
        ''' The year numbers are stored separately from the sums. Nothing in this class ties them to
        ''' each other or to the CY, PY1 and PY2 fields.
        ''' </summary>
        Public CurrentYear As Long = 0
        Public PreviousYear1 As Long = 0
        Public PreviousYear2 As Long = 0

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' The two links are cloned, and the sums and years are value types, so the copy shares
            ' no mutable object with this instance.
            Dim tmp As New clsMainStatistic
            tmp.clsLink_LastContact = CType(clsLink_LastContact.Clone, clsLink)
            tmp.clsLink_Reminder = CType(clsLink_Reminder.Clone, clsLink)

            tmp.SumCommercialAgency_OrderSumCY = SumCommercialAgency_OrderSumCY
            tmp.SumCommercialAgency_OrderSumPY1 = SumCommercialAgency_OrderSumPY1
            tmp.SumCommercialAgency_OrderSumPY2 = SumCommercialAgency_OrderSumPY2

            tmp.SumCommercialAgency_BillingSumCY = SumCommercialAgency_BillingSumCY
            tmp.SumCommercialAgency_BillingSumPY1 = SumCommercialAgency_BillingSumPY1
            tmp.SumCommercialAgency_BillingSumPY2 = SumCommercialAgency_BillingSumPY2

            tmp.SumBilling_BillingSumCY = SumBilling_BillingSumCY
            tmp.SumBilling_BillingSumPY1 = SumBilling_BillingSumPY1
            tmp.SumBilling_BillingSumPY2 = SumBilling_BillingSumPY2

            tmp.CurrentYear = CurrentYear
            tmp.PreviousYear1 = PreviousYear1
            tmp.PreviousYear2 = PreviousYear2

            Return tmp

        End Function

    End Class

#End Region

#Region " clsLink "

    Public Class clsLink
        Implements ICloneable

        ''' <summary>
        ''' PlaceHolder link information
        ''' </summary>
        Public clsPlaceHolderLink As New clsPlaceHolderLink

        ''' <summary>
        ''' Datum
        ''' </summary>
        Public clsCSDate_DateTime As New clsCSDate

        Public GroundCharacter As String = cEmpty
        Public Character As String = cEmpty

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp As New clsLink
            ' The placeholder link and the date are cloned, and the strings are immutable, so the
            ' copy is independent of this instance.
            tmp.clsPlaceHolderLink = CType(clsPlaceHolderLink.Clone, clsPlaceHolderLink)
            tmp.clsCSDate_DateTime = CType(clsCSDate_DateTime.Clone, clsCSDate)
            tmp.GroundCharacter = GroundCharacter
            tmp.Character = Character

            Return tmp

        End Function

    End Class

#End Region

#Region " clsPlaceHolderLink "

    Public Class clsPlaceHolderLink
        Implements ICloneable

        ''' <summary>
        ''' A new link starts at cNewRecord with Source None until it is assigned to a record.
        ''' </summary>
        Public IdKey As Long = cNewRecord
        Public Source As enumPlaceHolderSource = enumPlaceHolderSource.None

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Both fields are value types, so a plain assignment already gives an independent
            ' copy.
            Dim tmp As New clsPlaceHolderLink
            tmp.IdKey = IdKey
            tmp.Source = Source

            Return tmp

        End Function

    End Class

#End Region

#Region " clsCommunication "
    ''' <summary>
    ''' A clsCommunication contains of the communication key information:
    ''' - State and PLZ
    ''' - Telefon or Facsimile
    ''' </summary>

    Public Class clsCommunication
        Implements ICloneable
        Implements iHookupNumbers

        ''' <summary>
        ''' State
        ''' </summary>
        Public clsState As New clsState

        ''' <summary>
        ''' Communication description, i. e. "Phone" or "Facsimile".
        ''' </summary>
        Public Description As String = cEmpty

        ''' <summary>
        ''' State prefix like "+1"
        ''' </summary>
        Public Property StatePrefix As String = cEmpty Implements iHookupNumbers.StatePrefix

        ''' <summary>
        ''' Prefix i. e. "0"
        ''' </summary>
        Public Property Prefix As String = cEmpty Implements iHookupNumbers.Prefix

        ''' <summary>
        ''' Contact i. e. the local number
        ''' </summary>
        Public Property Contact As String = cEmpty Implements iHookupNumbers.Contact

        ''' <summary>
        ''' Hookup number without non number characters of entire hookup number.
        ''' </summary>
        Public Hookup As String = cEmpty

        ''' <summary>
        ''' Searchfield with statecode + areacode + contact (without spaces + characters)
        ''' </summary>
        Public HookupSearch As String = cEmpty

        ''' <summary>
        ''' Searchfield with areacode + contact (without spaces + characters)
        ''' </summary>
        Public HookupSearchLocal As String = cEmpty

        ''' <summary>
        ''' Let this communication one time subscribe for EMail newsletter.
        ''' </summary>
        Public EMailNewsletter As Boolean = False

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' The search fields are copied as stored and not rebuilt from StatePrefix, Prefix and
            ' Contact. The copy is therefore only as consistent as the source.
            Dim tmp As New clsCommunication

            ' The state object is cloned, so changing the copy's state leaves this instance
            ' untouched.
            tmp.clsState = CType(clsState.Clone, clsState)
            tmp.Description = Description
            tmp.StatePrefix = StatePrefix
            tmp.Prefix = Prefix
            tmp.Contact = Contact
            tmp.Hookup = Hookup
            tmp.HookupSearch = HookupSearch
            tmp.HookupSearchLocal = HookupSearchLocal
            tmp.EMailNewsletter = EMailNewsletter

            Return tmp

        End Function

    End Class

#End Region

#Region " clsSoftware "

    ''' <summary>
    ''' Enthält die Informationen für eine Softwarelizenz.
    ''' </summary>
    Public Class clsSoftware
        Implements ICloneable

        ''' <summary>
        ''' Schlüssel
        ''' </summary>
        Public IdKey As Long = cNewRecord

        ''' <summary>
        ''' Entspricht einem könstruierten Anmeldepasswort.
        ''' </summary>
        Public LicencePassword As String = cEmpty

        ''' <summary>
        ''' Informationen zu dem Besitzer der Lizenz.
        ''' </summary>
        Public clsAddress_Licence As New clsAddress

        ''' <summary>
        ''' Programm
        ''' </summary>
        Public Product As enumProduct = enumProduct.None

        ''' <summary>
        ''' Version des Programms.
        ''' </summary>
        Public ProgramVersion As enumProgramVersion = enumProgramVersion.None

        ''' <summary>
        ''' Anzahl erlaubter Benutzer.
        ''' </summary>
        Public CountUser As Long = 0

        ''' <summary>
        ''' Anzahl erlaubter Benutzer Extern.
        ''' </summary>
        Public CountUserExtern As Long = 0

        ''' <summary>
        ''' Anzahl erlaubter Benutzer Mobile.
        ''' </summary>
        Public CountUserMobile As Long = 0
        Public CountCashLicence As Long = 0

        ''' <summary>
        ''' Telefoniefunktionalität vorhanden.
        ''' </summary>
        Public PhoneLicence As Boolean = False

        ''' <summary>
        ''' Computer Telephony Integration vorhanden
        ''' </summary>
        Public CTILicence As Boolean = False

        ''' <summary>
        ''' EDI Licence
        ''' </summary>
        Public EDILicence As Boolean = False

        ''' <summary>
        ''' XBill Licence
        ''' </summary>
        Public XBillLicence As Boolean = False

        ''' <summary>
        ''' Newsletter
        ''' </summary>
        Public NewsletterLicence As Boolean = False

        ''' <summary>
        ''' SerialNumberManagementLicence
        ''' </summary>
        Public SerialNumberManagementLicence As Boolean = False
        Public LanguageGermanLicence As Boolean = False

        ''' <summary>
        ''' Shop 1
        ''' </summary>
        Public Shop1Licence As Boolean = False

        ''' <summary>
        ''' Shop 2
        ''' </summary>
        Public Shop2Licence As Boolean = False

        ''' <summary>
        ''' Shop 3
        ''' </summary>
        Public Shop3Licence As Boolean = False

        ''' <summary>
        ''' Shop 4
        ''' </summary>
        Public Shop4Licence As Boolean = False

        ''' <summary>
        ''' Shop 5
        ''' </summary>
        Public Shop5Licence As Boolean = False

        ''' <summary>
        ''' Multi Stock
        ''' </summary>
        Public MultiStock As Boolean = False

        ''' <summary>
        ''' Mander mit Ebay gekoppelt
        ''' </summary>
        Public Ebay As Boolean = False

        Public CustomerPortal_Agreement As Boolean = False
        Public CustomerPortal_Document As Boolean = False
        Public CustomerPortal_Ticket As Boolean = False
        Public CustomerPortal_URL As String = cEmpty
        Public CustomerPortal_Server As String = cEmpty
        Public CustomerPortal_Port As Integer = 0

        Public Property IsModuleCalendar As Boolean = False
        Public Property IsModuleTimeTracking As Boolean = False
        Public Property IsModuleAgent3 As Boolean = False
        Public Property IsModuleDatanorm As Boolean = False
        Public Property IsModuleStatisticMap As Boolean = False
        Public Property IsModuleKanBan As Boolean = False
        Public Property IsArticleStockMovement_OnlyDelivery As Boolean = False
        Public Property IsCollectiveBillPrint As Boolean = False

        ''' <summary>
        ''' Datum Lizenz
        ''' </summary>
        Public clsCSDate_LicenceDate As New clsCSDate

        ''' <summary>
        ''' This field has no initializer, unlike the other object fields, so new instances start
        ''' with Nothing.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Every field must be listed here by hand. A field added to the class but not to this
            ' method comes back with its declared default in the copy.
            Dim tmp As New clsSoftware
            tmp.IdKey = IdKey
            tmp.LicencePassword = LicencePassword
            tmp.clsAddress_Licence = CType(clsAddress_Licence.Clone, clsAddress)
            tmp.Product = Product
            tmp.ProgramVersion = ProgramVersion
            tmp.CountUser = CountUser
            tmp.CountUserExtern = CountUserExtern
            tmp.CountUserMobile = CountUserMobile
            tmp.CountCashLicence = CountCashLicence
            tmp.PhoneLicence = PhoneLicence
            tmp.CTILicence = CTILicence
            tmp.EDILicence = EDILicence
            tmp.XBillLicence = XBillLicence
            tmp.NewsletterLicence = NewsletterLicence
            tmp.SerialNumberManagementLicence = SerialNumberManagementLicence
            tmp.LanguageGermanLicence = LanguageGermanLicence
            tmp.Shop1Licence = Shop1Licence
            tmp.Shop2Licence = Shop2Licence
            tmp.Shop3Licence = Shop3Licence
            tmp.Shop4Licence = Shop4Licence
            tmp.Shop5Licence = Shop5Licence
            tmp.MultiStock = MultiStock
            tmp.Ebay = Ebay
            tmp.CustomerPortal_Agreement = CustomerPortal_Agreement
            tmp.CustomerPortal_Document = CustomerPortal_Document
            tmp.CustomerPortal_Ticket = CustomerPortal_Ticket
            tmp.CustomerPortal_URL = CustomerPortal_URL
            tmp.CustomerPortal_Server = CustomerPortal_Server
            tmp.CustomerPortal_Port = CustomerPortal_Port
            tmp.clsCSDate_LicenceDate = CType(clsCSDate_LicenceDate.Clone, clsCSDate)
            ' clsSaveInfo is the only reference field here without New, so it may be Nothing and
            ' is guarded. All other nested objects are dereferenced directly and would throw
            ' NullReferenceException if set to Nothing.
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, CType(clsSaveInfo.Clone, clsSaveInfo))

            ' The module properties are copied after the nested objects. The order has no effect,
            ' because each assignment is independent.
            tmp.IsArticleStockMovement_OnlyDelivery = IsArticleStockMovement_OnlyDelivery
            tmp.IsCollectiveBillPrint = IsCollectiveBillPrint
            tmp.IsModuleAgent3 = IsModuleAgent3
            tmp.IsModuleCalendar = IsModuleCalendar
            tmp.IsModuleTimeTracking = IsModuleTimeTracking
            tmp.IsModuleStatisticMap = IsModuleStatisticMap
            tmp.IsModuleKanBan = IsModuleKanBan
            tmp.IsModuleDatanorm = IsModuleDatanorm

            Return tmp

        End Function

    End Class

#End Region

#Region " clsMainAgreementMedia "

    ''' <summary>
    ''' Three fixed article slots, each holding an id, a matchcode and a price. Each slot is copied
    ''' field by field.
    ''' </summary>
    Public Class clsMainAgreementMedia
        Implements ICloneable

        Public ArticleId1 As Long = cNewRecord
        Public ArticleMatchcode1 As String = cEmpty
        Public Price1 As Decimal = 0.0

        Public ArticleId2 As Long = cNewRecord
        Public ArticleMatchcode2 As String = cEmpty
        Public Price2 As Decimal = 0.0

        Public ArticleId3 As Long = cNewRecord
        Public ArticleMatchcode3 As String = cEmpty
        Public Price3 As Decimal = 0.0

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp As New clsMainAgreementMedia
            tmp.ArticleId1 = ArticleId1
            tmp.ArticleMatchcode1 = ArticleMatchcode1
            tmp.Price1 = Price1

            tmp.ArticleId2 = ArticleId2
            tmp.ArticleMatchcode2 = ArticleMatchcode2
            tmp.Price2 = Price2

            tmp.ArticleId3 = ArticleId3
            tmp.ArticleMatchcode3 = ArticleMatchcode3
            tmp.Price3 = Price3

            Return tmp

        End Function

    End Class

#End Region

#Region " clsMainAgreementShopInfo "

    Public Class clsMainAgreementShopInfo
        Implements ICloneable

        Public MainAgreementIdKey As Long = cNewRecord
        Public clsShop As New clsShop

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' The shop is cloned, while the agreement key is copied as a number.
            Dim tmp As New clsMainAgreementShopInfo
            tmp.MainAgreementIdKey = MainAgreementIdKey
            tmp.clsShop = CType(clsShop.Clone, clsShop)

            Return tmp

        End Function

    End Class

#End Region

#Region " clsMainDisplayKeyActive "

    ''' <summary>
    ''' In generierte Eigenschaften wird die Zuweisung des erlaubten Typs aufgenommen
    ''' </summary>
    Public Class clsMainDisplayKeyActive
        Implements ICloneable

        Public Customer As Boolean = False
        Public Distributor As Boolean = False
        Public Agent As Boolean = False
        Public Association As Boolean = False
        Public User As Boolean = False
        Public Producer As Boolean = False
        Public [Object] As Boolean = False
        Public Article As Boolean = False

        ''' <summary>
        ''' True only when exactly one of Customer, Distributor, Agent, Association, User, Producer
        ''' and Object is set; Article is not part of the count. With no flag set the count is 0,
        ''' and with Customer and Agent set it is 2, so both cases give False.
        ''' </summary>
        Public ReadOnly Property MustSelect As Boolean
            Get
                Dim i As Short = 0
                If Customer Then i += 1
                If Distributor Then i += 1
                If Agent Then i += 1
                If Association Then i += 1
                If User Then i += 1
                If Producer Then i += 1
                If [Object] Then i += 1

                Return i = 1
            End Get
        End Property

        Public ReadOnly Property onlyCustomerSelect As Boolean
            Get
                ' And does not short-circuit, so MustSelect is evaluated even when Customer is
                ' False. The result is True only when Customer is the single flag set among the
                ' counted ones. The other only…Select properties follow the same rule.
                Return Customer And MustSelect
            End Get
        End Property

        Public ReadOnly Property onlyDistributorSelect As Boolean
            Get
                Return Distributor And MustSelect
            End Get
        End Property

        Public ReadOnly Property onlyAgentSelect As Boolean
            Get
                Return Agent And MustSelect
            End Get
        End Property

        Public ReadOnly Property onlyAssociationSelect As Boolean
            Get
                Return Association And MustSelect
            End Get
        End Property

        Public ReadOnly Property onlyUserSelect As Boolean
            Get
                Return User And MustSelect
            End Get
        End Property

        Public ReadOnly Property onlyProducerSelect As Boolean
            Get
                Return Producer And MustSelect
            End Get
        End Property

        Public ReadOnly Property onlyObjectSelect As Boolean
            Get
                Return [Object] And MustSelect
            End Get
        End Property

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' The Object field is written without brackets here. That works because it is accessed
            ' as a member, while the declaration needs [Object].
            Dim tmp As New clsMainDisplayKeyActive
            tmp.Customer = Customer
            tmp.Distributor = Distributor
            tmp.Agent = Agent
            tmp.Association = Association
            tmp.User = User
            tmp.Producer = Producer
            tmp.Object = [Object]
            tmp.Article = Article

            Return tmp

        End Function

    End Class
#End Region

#Region " clsPositionArticle "

    ''' <summary>
    ''' Beinhaltet die Informationen zu einem Artikel innerhalb eines Dokumentes
    ''' </summary>
    Public Class clsPositionArticle
        Implements ICloneable

        ''' <summary>
        ''' All nested objects start with New. Clone dereferences them without a check, so none of
        ''' them may be set to Nothing.
        ''' </summary>
        Public clsArticle As New clsArticle
        Public clsArticleCalculation As New clsArticleCalculation

        Public ArticleTextTransfer As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.None
        Public ArticleTextTransferIsArticle As Boolean = False

        Public ArticleTextTransferMemo As String = cEmpty

        ''' <summary>
        ''' Description von clsArticleVariant
        ''' </summary>
        Public ArticleVariantDescription As String = cEmpty

        ''' <summary>
        ''' Beschreibung für den Kunden
        ''' </summary>
        Public CustomerArticleDescription1 As String = cEmpty

        ''' <summary>
        ''' Beschreibung für den Kunden
        ''' </summary>
        Public CustomerArticleDescription2 As String = cEmpty

        ''' <summary>
        ''' Beschreibung für den Kunden
        ''' </summary>
        Public CustomerArticleDescription3 As String = cEmpty

        ''' <summary>
        ''' Beschreibung für den Kunden
        ''' </summary>
        Public CustomerArticleDescription4 As String = cEmpty

        ''' <summary>
        ''' Beschreibung für den Kunden
        ''' </summary>
        Public CustomerArticleDescription5 As String = cEmpty

        ''' <summary>
        ''' Kundenartikelnummer
        ''' </summary>
        Public CustomerArticleNumber As String = cEmpty

        ''' <summary>
        ''' Kundenartikelcode
        ''' </summary>
        Public CustomerArticleCode As String = cEmpty

        ''' <summary>
        ''' Voraussichtliches Lieferdatum, erwartet
        ''' </summary>
        Public clsCSDate_ExpectedDeliveryDate As New clsCSDate

        Public ExpectedDeliveryCalendarWeek As String = cEmpty
        Public PositionInfo As String = cEmpty
        Public Commission As String = cEmpty

        Public clsModelInput As New clsModelInput            ' Inputfelder für Bestellmengenberechung
        ''' <summary>
        ''' Nothing assigned to a Decimal yields 0, so an unset tax rate cannot be told apart from a
        ''' rate of 0.
        ''' </summary>
        Public TaxPercent As Decimal = Nothing
        Public clsCalculationInput As New clsCalculationInput
        ''' <summary>
        ''' The base input is a second, separate clsCalculationInput and is cloned on its own, so
        ''' the two inputs never share an instance.
        ''' </summary>
        Public clsCalculationInput_Base As New clsCalculationInput

        ''' <summary>
        ''' Aufteilung von Waren auf Warengruppen
        ''' MaterialGroupIdKey = cNewRecord = Default
        ''' </summary>
        Public clsArticleMaterialGroup() As clsArticleMaterialGroup

        ''' <summary>
        ''' Initialised explicitly to Nothing. ArticleSerialCheckedCount and Clone both handle that
        ''' state.
        ''' </summary>
        Public clsPositionArticleSerial() As clsPositionArticleSerial = Nothing

        ''' <summary>
        ''' Verkaufsart
        ''' </summary>
        Public clsSalesType As New clsSalesType

        ''' <summary>
        ''' Artikel-Lagerinfos
        ''' </summary>
        Public clsArticleStockInfo As New clsArticleStockInfo

        ''' <summary>
        ''' Anzahl geprüfter Seraiennummern
        ''' </summary>
        Public ReadOnly Property ArticleSerialCheckedCount As Long
            Get
                ' A position without a serial array counts 0 rather than throwing. Only entries
                ' whose Checked is True are counted, and the Integer Count is widened to Long.
                If clsPositionArticleSerial IsNot Nothing Then
                    Return (From obj In clsPositionArticleSerial Where obj.Checked).Count
                Else
                    Return 0
                End If
            End Get
        End Property

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp As New clsPositionArticle
            tmp.clsArticle = CType(clsArticle.Clone, clsArticle)
            tmp.clsArticleCalculation = CType(clsArticleCalculation.Clone, clsArticleCalculation)
            tmp.ArticleTextTransfer = ArticleTextTransfer
            tmp.ArticleTextTransferIsArticle = ArticleTextTransferIsArticle
            tmp.ArticleTextTransferMemo = ArticleTextTransferMemo
            tmp.ArticleVariantDescription = ArticleVariantDescription
            tmp.CustomerArticleDescription1 = CustomerArticleDescription1
            tmp.CustomerArticleDescription2 = CustomerArticleDescription2
            tmp.CustomerArticleDescription3 = CustomerArticleDescription3
            tmp.CustomerArticleDescription4 = CustomerArticleDescription4
            tmp.CustomerArticleDescription5 = CustomerArticleDescription5
            tmp.CustomerArticleNumber = CustomerArticleNumber
            tmp.CustomerArticleCode = CustomerArticleCode
            tmp.clsCSDate_ExpectedDeliveryDate = CType(clsCSDate_ExpectedDeliveryDate.Clone, clsCSDate)
            tmp.ExpectedDeliveryCalendarWeek = ExpectedDeliveryCalendarWeek
            tmp.PositionInfo = PositionInfo
            tmp.Commission = Commission
            tmp.clsModelInput = CType(clsModelInput.Clone, clsModelInput)
            tmp.TaxPercent = TaxPercent
            tmp.clsCalculationInput = CType(clsCalculationInput.Clone, clsCalculationInput)
            tmp.clsCalculationInput_Base = CType(clsCalculationInput_Base.Clone, clsCalculationInput)
            ' Nothing stays Nothing here, so the copy keeps the "no array" state that
            ' ArticleSerialCheckedCount treats as 0. Any other value is turned into a new array
            ' from CloneList, never the original array instance.
            tmp.clsArticleMaterialGroup = If(clsArticleMaterialGroup Is Nothing, Nothing, CloneList(clsArticleMaterialGroup).ToArray)
            tmp.clsPositionArticleSerial = If(clsPositionArticleSerial Is Nothing, Nothing, CloneList(clsPositionArticleSerial).ToArray)
            tmp.clsSalesType = CType(clsSalesType.Clone, clsSalesType)
            tmp.clsArticleStockInfo = CType(clsArticleStockInfo.Clone, clsArticleStockInfo)

            Return tmp

        End Function

    End Class

    ''' <summary>
    ''' Beinhaltet eine Lagerbuchung.
    ''' </summary>
    Public Class clsStockSum
        Implements ICloneable

        ''' <summary>
        ''' All amounts are Decimal and default to 0, so an empty booking adds nothing when summed.
        ''' </summary>
        Public Lot As Decimal = 0

        Public Sum As Decimal = 0
        Public AllowanceSum As Decimal = 0

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp As New clsStockSum
            tmp.Lot = Lot
            tmp.Sum = Sum
            tmp.AllowanceSum = AllowanceSum

            Return tmp

        End Function

    End Class

    Public Class clsBalanceProvisionScale
        Implements ICloneable

        Public Allowance As Decimal = 0
        Public AgencyProvision As Decimal = 0
        Public AgentProvision As Decimal = 0
        ''' <summary>
        ''' Ok starts as False, so a new scale entry counts as unchecked until it is set.
        ''' </summary>
        Public Ok As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsBalanceProvisionScale
            result.Allowance = Allowance
            result.AgencyProvision = AgencyProvision
            result.AgentProvision = AgentProvision
            result.Ok = Ok

            Return result

        End Function

    End Class


    ''' <summary>
    ''' Beinhaltet eine Staffel und mit welchem Wert der Rabatt/Prämie übernommen werden soll.
    ''' </summary>

    Public Class clsValueScaleScale
        Implements ICloneable

        Public Scale As Decimal = 0
        Public Value As Decimal = 0

        ''' <summary>
        ''' Entering of price, discount and/or provision information have been checked OK.
        ''' </summary>
        Public Ok As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsValueScaleScale
            result.Scale = Scale
            result.Value = Value
            result.Ok = Ok

            Return result

        End Function

    End Class

#End Region

#Region " clsPriceCategory "
    ''' <summary>
    ''' Beinhaltet eine Preiskategorie.
    ''' </summary>
    Public Class clsPriceCategory
        Implements ICloneable

        ''' <summary>
        ''' Key of price category
        ''' </summary>
        Public IdKey As Long = -10

        ''' <summary>
        ''' Description of price categoryi
        ''' </summary>
        Public PriceCategory As String = cEmpty

        ''' <summary>
        ''' Field has been entered information.
        ''' </summary>
        Public ReadOnly Property Input As Boolean
            Get
                ' Or does not short-circuit, so PriceCategory.Trim runs even when IdKey already
                ' qualifies, and a Nothing PriceCategory throws NullReferenceException. Text alone
                ' counts as input: IdKey -10 with the text "Retail" gives Input True but InputOk
                ' False.
                Return IdKey > 0 Or IdKey = cNewRecord Or PriceCategory.Trim.Length > 0
            End Get
        End Property

        ''' <summary>
        ''' Field has been entered valid information OK.
        ''' </summary>
        Public ReadOnly Property InputOk As Boolean
            Get
                ' Only the key decides validity; the text is ignored. The default of -10 is not
                ' greater than 0, so a fresh instance is only valid if -10 equals cNewRecord.
                Return IdKey > 0 Or IdKey = cNewRecord
            End Get
        End Property
        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp As New clsPriceCategory
            tmp.IdKey = IdKey
            tmp.PriceCategory = PriceCategory

            Return tmp

        End Function

    End Class
#End Region

#Region " clsArticleInventoryHeader "

    Public Class clsArticleInventoryHeader
        Implements ICloneable

        Public enumStockShow As enumStockShow = enumStockShow.None
        Public clsCSDate_Date As New clsCSDate
        Public enumArticleBookingType As enumArticleBookingType = enumArticleBookingType.None
        Public StockMovementNone As Boolean = False
        Public Number As String = cEmpty
        Public Info As String = cEmpty
        Public clsStock As New clsStock
        Public clsMain_User As New clsMain
        ''' <summary>
        ''' Nothing here is kept apart from an empty clsCSDate. Clone preserves that difference.
        ''' </summary>
        Public clsCSDate_EntryDate As clsCSDate = Nothing          ' Entry date
        Public clsMain_UserConfirmation As New clsMain
        Public clsCSDate_UserConfirmation As New clsCSDate
        Public clsMain_UserCompleted As New clsMain
        Public clsCSDate_UserCompleted As New clsCSDate

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            ' All user and date objects except the entry date are cloned unconditionally and must
            ' not be Nothing.
            Dim tmp As New clsArticleInventoryHeader

            tmp.enumStockShow = enumStockShow
            tmp.clsCSDate_Date = CType(clsCSDate_Date.Clone, clsCSDate)
            tmp.enumArticleBookingType = enumArticleBookingType
            tmp.StockMovementNone = StockMovementNone
            tmp.Number = Number
            tmp.Info = Info
            tmp.clsStock = CType(clsStock.Clone, clsStock)
            tmp.clsMain_User = CType(clsMain_User.Clone, clsMain)
            ' The entry date starts as Nothing and is cloned only when set, so a copy of an
            ' unsaved header also has no entry date. The other dates and users are created with
            ' New and cloned unconditionally.
            tmp.clsCSDate_EntryDate = If(clsCSDate_EntryDate Is Nothing, Nothing, CType(clsCSDate_EntryDate.Clone, clsCSDate))
            tmp.clsMain_UserConfirmation = CType(clsMain_UserConfirmation.Clone, clsMain)
            tmp.clsCSDate_UserConfirmation = CType(clsCSDate_UserConfirmation.Clone, clsCSDate)
            tmp.clsMain_UserCompleted = CType(clsMain_UserCompleted.Clone, clsMain)
            tmp.clsCSDate_UserCompleted = CType(clsCSDate_UserCompleted.Clone, clsCSDate)

            Return tmp

        End Function

    End Class
#End Region

#Region " clsArticleInventoryRebookingHeader "

    Public Class clsArticleInventoryRebookingHeader
        Implements ICloneable

        Public Info As String = cEmpty
        Public clsStock As New clsStock

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            ' The stock object is cloned, so the copy can be rebooked without changing this
            ' header.
            Dim tmp As New clsArticleInventoryRebookingHeader
            tmp.Info = Info
            tmp.clsStock = CType(clsStock.Clone, clsStock)

            Return tmp

        End Function

    End Class
#End Region

    Public Class clsArticleDocumentLotSum
        Implements ICloneable

        Public ArticleIdKey As Long = cNewRecord
        Public UsedDocuments As New List(Of clsDocument)
        ''' <summary>
        ''' Nothing assigned to a Double yields 0.0. AvailableLot and StockIdKey are nullable
        ''' instead, so their Nothing stays distinguishable from 0.
        ''' </summary>
        Public RequestedLot As Double = Nothing
        Public AvailableLot As Double? = Nothing
        Public StockIdKey As Long? = Nothing

        ''' <summary>
        ''' Gibt eine geklonte Kopie dieses Objekts zurück.
        ''' </summary>
        ''' <returns>Vollständige Kopie dieser Instanz.</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp As New clsArticleDocumentLotSum

            tmp.ArticleIdKey = ArticleIdKey
            ' The list is copied into a new List object, so adding or removing documents in the
            ' copy leaves this instance's list untouched.
            tmp.UsedDocuments = If(UsedDocuments Is Nothing, Nothing, New List(Of clsDocument)(UsedDocuments))
            tmp.RequestedLot = RequestedLot
            tmp.AvailableLot = AvailableLot
            tmp.StockIdKey = StockIdKey

            Return tmp

        End Function

    End Class

#End Region

End Class
