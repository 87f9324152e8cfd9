' Declares, inside the partial class CSStructure, nested enumerations that give fixed numeric
' codes to filters, folder kinds, number formats, payment kinds, report and display keys, mail
' settings and other choice lists. No member here runs code; each enum is only a table of names
' and numbers. The underlying types differ (Short, Integer, Long). Many members carry explicit
' numbers out of declaration order, so a member's value comes from its own initializer or, when it
' has none, from the member just above it plus one. Some enums give the same number to more than
' one name, and some have no member for zero.
Partial Public Class CSStructure


    ''' <summary>
    ''' Liste der möglichen Filter
    ''' </summary>
    Public Enum enumFilter As Short

        ''' <summary>
        ''' Keiner
        ''' </summary>
        None = 0

        ''' <summary>
        ''' Adresse
        ''' </summary>
        Address

        ''' <summary>
        ''' Adresse/Kontaktperson
        ''' </summary>
        AddressContactPerson

        ''' <summary>
        ''' Hauptinfo
        ''' </summary>
        MainInfo

        ''' <summary>
        ''' Weitere Info
        ''' </summary>
        OtherInfo

        ''' <summary>
        ''' Rechnungsinfo
        ''' </summary>
        BillingInfo

        ''' <summary>
        ''' Kommunikation
        ''' </summary>
        Communication

        ''' <summary>
        ''' Erinnerung
        ''' </summary>
        Reminder

        ''' <summary>
        ''' Hauptbeleg
        ''' </summary>
        MainDocument

        ''' <summary>
        ''' Hauptbeleg / Zahlungseingang
        ''' </summary>
        MainDocumentIncomingPayments

        ''' <summary>
        ''' Serien- Funktion
        ''' </summary>
        SerialFunction = 11

        ''' <summary>
        ''' Kundenkarteikarte (Weitere Info)
        ''' </summary>
        CustomerAdditionalInfo = 12

        ''' <summary>
        ''' Kundenkarteikarte - Unterverteiler
        ''' </summary>
        CustomerSubDistributorInfo = 15

        ''' <summary>
        ''' Kundenkarteikarte - Unteragent
        ''' </summary>
        CustomerSubAgentInfo = 23

        ''' <summary>
        ''' Kundenkarteikarte - Unterverband
        ''' </summary>
        CustomerSubAssociationInfo = 24

        ''' <summary>
        ''' Termine
        ''' </summary>
        [Event] = 13

        ''' <summary>
        ''' Provision
        ''' </summary>
        Provision = 14

        ''' <summary>
        ''' Mahnwesen
        ''' </summary>
        DunningLetter = 16

        ''' <summary>
        ''' Artikelkarteikarte - Zusatzinfo
        ''' </summary>
        ArticleAdditionalInfo = 21

        ''' <summary>
        ''' Hauptbeleg / Wareneingang
        ''' </summary>
        MainDocumentBooking = 22

        ''' <summary>
        ''' Umsatzauswertung
        ''' </summary>
        SalesVolume = 25

        ''' <summary>
        ''' Hauptdatensatz Vertrag
        ''' </summary>
        MainAgreement = 26

        ''' <summary>
        ''' Zusatzinfo Kontaktperson
        ''' </summary>
        ContactPersonAdditionalInfo = 28

        ''' <summary>
        ''' Zusatzinfo Objekt
        ''' </summary>
        ObjectAdditionalInfo = 32

        ''' <summary>
        ''' Lagerbestand
        ''' </summary>
        ArticleStock = 29

        ''' <summary>
        ''' Kasse
        ''' </summary>
        CashRegister = 30

        ''' <summary>
        ''' Termin 
        ''' </summary>
        Meeting = 31

        ''' <summary>
        ''' Wareneingang
        ''' </summary>
        ArticleBooking = 34

        ''' <summary>
        ''' Zahlungseingang
        ''' </summary>
        AccountMovement = 35

        ''' <summary>
        ''' Konstante - Zugriff 
        ''' </summary>
        Constant_Bonus = 101

        ''' <summary>
        ''' Konstante - Bestand
        ''' </summary>
        Constant_Stock = 102


        ''' <summary>
        ''' Explicit initializers from SerialFunction onward break the positional count, so members
        ''' sit out of numeric order (CustomerSubAgentInfo 23 is declared before Event 13) and 10
        ''' has no name. This last member is set to 201, the only value in the 200s, and it still
        ''' fits the Short type.
        ''' </summary>
        Global_DataMediumExchange = 201

    End Enum

    ''' <summary>
    ''' Long-based and entirely negative, from BaseFolder at -5 down to -23. There is no member for
    ''' 0, so a field of this type left at its default holds a value that matches none of the names.
    ''' </summary>
    Public Enum enumFolder As Long

        'Basisordner
        BaseFolder = -5
        ''' <summary>
        ''' From here the members come in pairs: each folder takes an even negative number and its
        ''' subfolder the next lower odd number. For example, EventFolder is -6 with EventSubFolder
        ''' -7, and DocumentFolder is -8 with DocumentSubFolder -9. A new pair would continue at -24
        ''' and -25.
        ''' </summary>
        EventFolder = -6
        EventSubFolder = -7
        DocumentFolder = -8
        DocumentSubFolder = -9
        GoodsMovmentFolder = -10
        GoodsMovmentSubFolder = -11
        BankConnectionFolder = -12
        BankConnectionSubFolder = -13
        AgreementFolder = -14
        AgreementSubFolder = -15
        TicketFolder = -16
        TicketSubFolder = -17
        CollectiveBillFolder = -18
        CollectiveBillSubFolder = -19
        KanbanFolder = -20
        KanbanSubFolder = -21
        ''' <summary>
        ''' EventTypeFolder -22 and EventTypeSubFolder -23 close the paired sequence, and -23 is the
        ''' lowest value in the enum.
        ''' </summary>
        EventTypeFolder = -22
        EventTypeSubFolder = -23

    End Enum

    ''' <summary>
    ''' Aufzählung für den Nummerierungstyp (Nummernformat)
    ''' </summary>
    Public Enum enumNumberFormatType As Integer

        ''' <summary>
        ''' Keiner
        ''' </summary>
        None = 0

        ''' <summary>
        ''' Menge
        ''' </summary>
        Counter = 1

        ''' <summary>
        ''' Jahr
        ''' </summary>
        Year = 2

    End Enum

    ''' <summary>
    ''' Aufzählung der Zahlungsart als Zeichen für einen Vorgang
    ''' </summary>
    Public Enum enumPaymentCharacter As Short

        ''' <summary>
        ''' Keine
        ''' </summary>
        None = 0

        ''' <summary>
        ''' Überweisung
        ''' </summary>
        Bank = 1

        ''' <summary>
        ''' Lastschrift
        ''' </summary>
        DebitEntry = 2

        ''' <summary>
        ''' Einzug
        ''' </summary>
        Collection = 3

        ''' <summary>
        ''' Verrechnungsscheck
        ''' </summary>
        Cheque = 4

        ''' <summary>
        ''' Barscheck
        ''' </summary>
        ChequeOrder = 5

        ''' <summary>
        ''' Bar
        ''' </summary>
        Cash = 6

        ''' <summary>
        ''' Nachnahme
        ''' </summary>
        CashOnDelivery = 7

        ''' <summary>
        ''' Vorkasse
        ''' </summary>
        CashInAdvance = 8

        ''' <summary>
        ''' Wechselzahlung
        ''' </summary>
        Exchange = 9

        ''' <summary>
        ''' Verrechnung
        ''' </summary>
        Clearing = 10

        ''' <summary>
        ''' Bezahlung mit Kreditkarte
        ''' </summary>
        CreditCard = 11

        ''' <summary>
        ''' EC-Karte
        ''' </summary>
        EcCard = 12

        ''' <summary>
        ''' Bonus
        ''' </summary>
        Bonus = 13

        ''' <summary>
        ''' PayPal
        ''' </summary>
        PayPal = 14

        ''' <summary>
        ''' Überweisung sofort
        ''' </summary>
        DirectBankTransfer = 15

        ''' <summary>
        ''' Kasse
        ''' </summary>
        CashRegister = 16

        ''' <summary>
        ''' Kassenbestand
        ''' </summary>
        CashRegisterBalance = 17

    End Enum

    ''' <summary>
    ''' Aufzählung der Berichts-Schlüssel
    ''' </summary>
    Public Enum enumMainReportKey As Short

        ''' <summary>
        ''' Keiner
        ''' </summary>
        None = 0

        ''' <summary>
        ''' Hauptdatendatz
        ''' </summary>
        ReportMain

        ''' <summary>
        ''' Event
        ''' </summary>
        ReportAction

        ''' <summary>
        ''' Hauptbeleg
        ''' </summary>
        DocumentDocument

        ''' <summary>
        ''' Berichte / Hauptbeleg
        ''' </summary>
        ReportDocument

        ''' <summary>
        ''' Berichte / Hauptbeleg - Zahlungseingang
        ''' </summary>
        ReportDocumentIncomingPayments

        ''' <summary>
        ''' Mahnung
        ''' </summary>
        DunningLetter

        ''' <summary>
        ''' Konstanten
        ''' </summary>
        ReportConstant

        ''' <summary>
        ''' Sammelrechnungsdruck
        ''' </summary>
        DocumentDocument_CollectivBilling = 1003

        ''' <summary>
        ''' Provision
        ''' </summary>
        ReportProvision = 8

        ''' <summary>
        ''' Hauptbeleg - Bestellung
        ''' </summary>
        DocumentDocumentBooking

        ''' <summary>
        ''' Berichte / Bestellung
        ''' </summary>
        ReportDocumentBooking

        ''' <summary>
        ''' Makierung
        ''' </summary>
        Marking

        ''' <summary>
        ''' Berichte / Belegposition
        ''' </summary>
        ReportDocumentPosition

        ''' <summary>
        ''' Berichte / Belegposition - Wareneingang
        ''' </summary>
        ReportDocumentPositionBooking

        ''' <summary>
        ''' Kasse
        ''' </summary>
        CashRegister

        ''' <summary>
        ''' Kasse - Berichte
        ''' </summary>
        CashRegisterReport

        ''' <summary>
        ''' Hauptdatensatz - Etiketten
        ''' </summary>
        ReportLabelMain = 51

        ''' <summary>
        ''' Konstante - Etiketten
        ''' </summary>
        ReportLabelConstant = 52

        ''' <summary>
        ''' Berichte / Vertrag
        ''' </summary>
        ReportMainAgreement = 61

        ''' <summary>
        ''' Berichte / Termin
        ''' </summary>
        ReportMeeting = 81

        ''' <summary>
        ''' Berichte / Wareneingang
        ''' </summary>
        ReportArticleBooking = 91

        ''' <summary>
        ''' Berichte / Hauptbeleg - Etiketten
        ''' </summary>
        ReportLabelDocument = 71

        ''' <summary>
        ''' Textverarbeitung / Hauptdatensatz
        ''' </summary>
        TextProcessingMain = 101

        ''' <summary>
        ''' Newsletter / Hauptdatensatz
        ''' </summary>
        NewsletterMain = 1001

        ''' <summary>
        ''' Newsletter - Protokoll
        ''' </summary>
        NewsletterProtocol = 1002

    End Enum

    ''' <summary>
    ''' Aufzählung der Memo-Zeichen
    ''' </summary>
    Public Enum enumMemoCharacter As Integer

        ''' <summary>
        ''' Keiner
        ''' </summary>
        None = 0

        ''' <summary>
        ''' Hinweis
        ''' </summary>
        Notice = 1

        ''' <summary>
        ''' Info
        ''' </summary>
        Info = 2

        ''' <summary>
        ''' Popup
        ''' </summary>
        PopUp = 3

        ''' <summary>
        ''' Bonitätsmeldung
        ''' </summary>
        Reliability = 4

        ''' <summary>
        ''' Allgemein - Preisinformation
        ''' </summary>
        GeneralPriceInformation = 5

    End Enum

    ''' <summary>
    ''' Aufzählung der möglichen Hauptreferenzen 
    ''' </summary>
    Public Enum enumMainHptIdkey As Long

        ''' <summary>
        ''' Administrator
        ''' </summary>
        Administrator = 0

        ''' <summary>
        ''' Handelsnetz
        ''' </summary>
        HandelNet = -1

        ''' <summary>
        ''' Shop
        ''' </summary>
        Shop = -2

        ''' <summary>
        ''' Server
        ''' </summary>
        Server = -3

        ''' <summary>
        ''' OfficeSync
        ''' </summary>
        OfficeSync = -5

        ''' <summary>
        ''' Online Neuanlage -> Kundenzugang
        ''' </summary>
        OnlineRegistrierung = -10

        ''' <summary>
        ''' Online Neuanlage -> Newslettereinwilligung 
        ''' </summary>
        NewsletterRegistierung = -20

    End Enum

    Public Enum enumImageType As Integer

        None = 0

        ''' <summary>
        ''' Logo has no initializer, so it takes None plus one, which is 1, and it is the only
        ''' non-zero member.
        ''' </summary>
        Logo

    End Enum

    ''' <summary>
    ''' Short-based codes for image file kinds. Members without an initializer count on from the
    ''' member above, so bmp 1, emf 2, gif 3 and ico 4 follow None 0.
    ''' </summary>
    Public Enum enumImageCharacter As Short

        None = 0

        bmp

        emf

        gif

        ico

        jpg = 0

        ''' <summary>
        ''' The explicit 6 restarts the count, giving png 7, tif 8, wmf 9 and other 10, and no
        ''' member takes 5.
        ''' </summary>
        jpeg = 6

        png

        tif

        wmf

        other

    End Enum

    ''' <summary>
    ''' Short-based keys for screens and dialogs, grouped by numeric range rather than by
    ''' declaration order. Low numbers are used for record kinds and 100–186 for reports and scroll
    ''' settings. Text, newsletter, marking, messaging and lists take 200–521, and record searches
    ''' mostly fall in 1001–1905. Batch, control and change screens take 2001–2203, interfaces
    ''' 3001–3401, constant reports and document inlays 4001–4027, and running deletes 5001–5003.
    ''' Every value stays below the Short limit of 32767.
    ''' </summary>
    Public Enum enumMainDisplayKey As Short
        None = 0
        ''' <summary>
        ''' Customer through [Object] take 1 to 8 by counting on from None 0. The brackets on
        ''' [Object] let a reserved word serve as a member name.
        ''' </summary>
        Customer
        Distributor
        Agent
        Association
        Licence
        User
        Producer
        [Object]
        ''' <summary>
        ''' BackofficeUser is pinned to 19, and Address below is set back to 9, so counting resumes
        ''' from there: Article 10, CustomerExtern 11, DistributorExtern 12. Without its explicit 9,
        ''' Address would have become 20.
        ''' </summary>
        BackofficeUser = 19
        Address = 9
        Article
        CustomerExtern
        DistributorExtern

        ''' <summary>
        ''' ArticleDistributor jumps to 15, so 13, 14 and 16 to 18 have no name before
        ''' BackofficeUser at 19.
        ''' </summary>
        ArticleDistributor = 15


        SearchMain = 21
        SearchArticle = 22

        Dashboard = 25

        Workflow = 31

        ''' <summary>
        ''' Constant keys run from 32 to 38 in steps of one, then ConstantCti skips to 41, so 39 and
        ''' 40 have no name.
        ''' </summary>
        Constant = 32
        ConstantTypes = 33
        ConstantOrganisationTypes = 34
        ConstantOrganisationGeneral = 35
        ConstantOrganisationLegitimate = 36
        ConstantGeoDefault = 37
        ConstantTemplates = 38
        ConstantCti = 41

        CashRegister = 51

        MailClient_EDI = 61

        ReminderAdministrator = 99

        ''' <summary>
        ''' Scroll keys come in vertical/horizontal pairs: 181/182 for reports and 183/184 for text
        ''' processing. Newsletter 185 and marking 186 have only a vertical key.
        ''' </summary>
        Report_Scroll_Vertical = 181
        Report_Scroll_Horizontal = 182

        Textprocessing_Scroll_Vertical = 183
        Textprocessing_Scroll_Horizontal = 184

        Newsletter_Scroll_Vertical = 185

        Marking_Scroll_Vertical = 186

        ''' <summary>
        ''' Report keys start at 100 but are not declared in numeric order. For example, 126 is
        ''' declared after 135 further down, and account movement jumps to 171.
        ''' </summary>
        Report_Main = 100
        Report_MainAddress = 101
        Report_MainContactPerson = 102
        Report_Article = 110
        Report_ArticleSerialNumber = 111
        Report_ActionEvent = 120
        Report_ActionReminder = 121
        Report_Document = 122
        Report_DocumentCommercialAgency = 123
        Report_DocumentBilling = 124
        Report_DocumentReport = 125
        Report_DocumentBooking = 134
        Report_DocumentBookingReport = 135

        Report_DocumentIncomingPaymentsReport = 126
        Report_AccountMovement = 171

        ''' <summary>
        ''' Each collective bill print key is the matching document report key plus 1000.
        ''' Report_Document 122 gives 1122, CommercialAgency 123 gives 1123, and Billing 124 gives
        ''' 1124.
        ''' </summary>
        Report_Document_CollectiveBillPrint = 1122
        Report_DocumentCommercialAgency_CollectiveBillPrint = 1123
        Report_DocumentBilling_CollectiveBillPrint = 1124

        Report_ProvisionReport = 127
        Report_DunningLetter = 128
        ''' <summary>
        ''' The automatic dunning key is the plain dunning key 128 plus 10, which is 138.
        ''' </summary>
        Report_DunningLetter_Auto = 138
        Report_MainAgreement = 129
        Report_DocumentBillingIncomingPayments = 130
        Report_DocumentCommercialAgencyIncomingPayments = 131
        Report_CashRegister = 132
        Report_CashRegisterReport = 133

        Report_DocumentPositionReport = 136
        Report_DocumentPositionBookingReport = 137

        ''' <summary>
        ''' Label keys use 151–155 for address and article records and 160–162 for document records,
        ''' leaving 156 to 159 without a name.
        ''' </summary>
        Report_Label_Main = 151
        Report_Label_MainAddress = 152
        Report_Label_MainContactPerson = 153
        Report_Label_Article = 154
        Report_Label_ArticleSerialNumber = 155
        Report_Label_Document = 160
        Report_Label_DocumentPositionSerialNumber = 161
        Report_Label_DocumentPosition = 162

        ''' <summary>
        ''' Constant keys pair a report with its label by adding one: Bonus 4001/4002 and Stock
        ''' 4011/4012. These four numbers are also taken further down by
        ''' InlayCharacter_Document_Address_Visitor, _Address_Billing, _Association and _BriefCase.
        ''' A comparison or Select Case on the number therefore cannot tell a constant report from a
        ''' document inlay, and turning the number back into a name yields just one of them.
        ''' </summary>
        Report_Constant_Bonus = 4001
        Report_Label_Constant_Bonus = 4002
        Report_Constant_Stock = 4011
        Report_Label_Constant_Stock = 4012
        ''' <summary>
        ''' The value 1101 is shared with RunningInputAsString and RecordSearch_Salutation below.
        ''' All three names stand for the same number, so a test for any one of them also matches
        ''' the other two.
        ''' </summary>
        Report_ActionDataMediumExchange = 1101

        ''' <summary>
        ''' Meeting and article booking report keys sit at 1111 and 1112, apart from the other
        ''' report keys in the 100s.
        ''' </summary>
        Report_Meeting = 1111
        Report_ArticleBooking = 1112

        ''' <summary>
        ''' Text processing keys 200–203, newsletter keys 221–222, marking keys 251–252 and fast
        ''' input keys 261–262 each form their own small block. ArticleDescriptionChange continues
        ''' the fast input block at 263.
        ''' </summary>
        TextProcessing_Address = 200
        TextProcessing_ContactPerson = 201
        TextProcessing_Event = 202
        TextProcessing_MainAgreement = 203

        Newsletter_Address = 221
        Newsletter_ContactPerson = 222

        Marking_Main = 251
        Marking_Article = 252

        FastInput_MainAddress = 261
        FastInput_Article = 262

        ArticleDescriptionChange = 263

        ''' <summary>
        ''' Inbox 301 and Outbox 302 equal the Inbox 1 and Outbox 2 values of
        ''' enumMessaging_MessageBoxStartUpMode plus 300.
        ''' </summary>
        Messaging_NewMessage = 300
        Messaging_Inbox = 301
        Messaging_Outbox = 302


        Search_DocumentShop = 400

        ACD = 500

        CommunicationCallList = 501

        'Liste von Datensätzen aus der Liste
        PickFavorite = 510

        Object_Agreement_MBA_Listing = 521

        ''' <summary>
        ''' Record search keys start at 1001 and are not sorted. For example, MailTemplate 1012 is
        ''' declared after SoftwareUser 1020, and 1004, 1005 and 1007 have no name.
        ''' </summary>
        RecordSearch_ArticlePosition = 1001
        RecordSearch_ArticleStock = 1002
        RecordSearch_CommunicationGroup = 1003
        RecordSearch_CustomerSubDistributor = 1006
        RecordSearch_EDIQuantityUnitIdentifier = 1008
        RecordSearch_EDIStateIdentifier = 1009
        RecordSearch_Main = 1013
        RecordSearch_MainBankConnection = 1014
        RecordSearch_Object = 1015
        RecordSearch_ProductType = 1016
        RecordSearch_Report = 1017
        RecordSearch_SoftwareUser = 1020
        RecordSearch_MailTemplate = 1012
        RecordSearch_EventTemplate = 1028
        RecordSearch_REminderTemplate = 1029
        RecordSearch_MemoTemplate = 1030

        RecordSearch_XBillCode = 1021
        RecordSearch_Assortment = 1041

        RecordSearch_PostCode_City = 1051
        RecordSearch_PostCode_Street = 1052
        ''' <summary>
        ''' RunningInputAsString is declared between the post code and article searches, but it
        ''' takes 1101, the same value as Report_ActionDataMediumExchange and
        ''' RecordSearch_Salutation.
        ''' </summary>
        RunningInputAsString = 1101
        RecordSearch_Article = 1061
        RecordSearch_ArticleVariant = 1062
        RecordSearch_Article_ELTADEX = 1065
        RecordSearch_Holiday = 1072

        Export_EbayArticle = 1081

        ''' <summary>
        ''' Salutation 1101 starts the 1101–1106 block of type searches that continues below, and it
        ''' shares 1101 with the two names noted above.
        ''' </summary>
        RecordSearch_Salutation = 1101

        RecordSearch_EventType = 1102
        RecordSearch_CommunicationType = 1103
        RecordSearch_ContactPersonType = 1104
        RecordSearch_QuantityUnit = 1105
        RecordSearch_MainType = 1106

        RecordSearch_Department = 1201
        RecordSearch_Trade = 1202
        RecordSearch_Function = 1203
        RecordSearch_Group = 1204
        RecordSearch_Stock = 1205
        RecordSearch_Selection = 1206
        RecordSearch_HolidayGroup = 1207
        RecordSearch_BackgroundImage = 1208
        RecordSearch_BoilerPlate = 1209
        RecordSearch_Tour = 1210


        ''' <summary>
        ''' VariantType is 1211 and Variant 1213, so 1212 is unused inside the 1201–1218 block.
        ''' </summary>
        RecordSearch_VariantType = 1211
        RecordSearch_Variant = 1213

        RecordSearch_TicketType = 1214
        RecordSearch_WorkSteps = 1215
        RecordSearch_MeansOfProduction = 1216

        RecordSearch_KanBanBoard = 1217
        RecordSearch_KanBanProcess = 1218

        RecordSearch_DocumentText = 1301
        RecordSearch_DocumentNote = 1302

        ''' <summary>
        ''' DocumentNote, Comment and CostCentre all take 1302, right after DocumentText 1301. These
        ''' three names are one value and cannot be told apart once stored or compared as a number.
        ''' </summary>
        RecordSearch_Comment = 1302
        RecordSearch_CostCentre = 1302

        ''' <summary>
        ''' Numbering continues at 1303 after the shared 1302 and runs without gaps to
        ''' BonusBoilerPlate at 1314.
        ''' </summary>
        RecordSearch_DeliveryCondition = 1303
        RecordSearch_SalesTax = 1304
        RecordSearch_Project = 1305
        RecordSearch_Saison = 1306
        RecordSearch_SalesType = 1307
        RecordSearch_HelpForSale = 1308
        RecordSearch_Dispatch = 1309
        RecordSearch_MaterialGroup = 1310
        RecordSearch_PaymentPractice = 1311
        RecordSearch_CustomsTariffNumber = 1312
        RecordSearch_FASAccount = 1313
        RecordSearch_BonusBoilerPlate = 1314

        RecordSearch_StandardBusinessConditions = 1501
        RecordSearch_PrivacyInfo = 1502
        RecordSearch_CorporationForm = 1503
        RecordSearch_Imprint = 1504
        RecordSearch_ContactInfo = 1505
        RecordSearch_SupportInfo = 1506
        RecordSearch_RightOfWithdrawal = 1507
        RecordSearch_DispatchInfo = 1508
        RecordSearch_Text = 1509
        RecordSearch_Image = 1510
        RecordSearch_ShopStartTemplate = 1511
        RecordSearch_GoogleShopCategory = 1512
        RecordSearch_LadenzeileCategory = 1513
        RecordSearch_EbayCategory = 1514

        ''' <summary>
        ''' Geographic and bank searches take 1601–1607, and the four address role searches below
        ''' take 1611–1614.
        ''' </summary>
        RecordSearch_State = 1601
        RecordSearch_FederalState = 1602
        RecordSearch_Language = 1603
        RecordSearch_Currency = 1604
        RecordSearch_City = 1605
        RecordSearch_Street = 1606
        RecordSearch_Bank = 1607

        RecordSearch_Address_Visitor = 1611
        RecordSearch_Address_Shipping = 1612
        RecordSearch_Address_Billing = 1613
        RecordSearch_Address_ContactPerson = 1614

        RecordSearch_ShopCustomerLogin = 1701

        RecordSearch_DocumentCreditReason_DORLAZA = 1702
        RecordSearch_DocumentRetoureReason_SyviBex = 1703

        RecordSearch_ObjectTypePackage_DORLAZA = 1704

        RecordSearch_OutlookColors = 1705
        RecordSearch_MainStatus = 1706

        ''' <summary>
        ''' This batch processing key at 2001 is declared among the record searches, while
        ''' RecordSearch_Document on the next line drops back to 1711.
        ''' </summary>
        CommercialAgencyWithoutArticle_BatchProcessing = 2001

        RecordSearch_Document = 1711
        ShowToolbox = 1801

        RecordSearch_Telephony_AudioFile = 1811
        RecordSearch_Telephony_VoIP_Connection = 1812

        InlayCharacter_ArticleBaseInfo = 1901
        InlayCharacter_ArticleSalesInfo = 1902

        InlayCharacter_DunningInfo = 1903
        InlayCharacter_IncomingPayments = 1904
        InlayCharacter_IncomingPaymentsBatchProcessing = 1905

        ''' <summary>
        ''' MailDepot 2151 and ExportDownload 2152 lie above the invoicing inlays at 2111–2113.
        ''' IntermediateTableDocumentImport takes 2106, the same number as
        ''' RunnningChanges_Article_AllowedForReduction below, so the two names match each other in
        ''' any comparison.
        ''' </summary>
        InlayCharacter_MailDepot = 2151
        InlayCharacter_ExportDownload = 2152
        InlayCharacter_IntermediateTableDocumentImport = 2106

        InlayCharacter_Invoicing = 2111
        InlayCharacter_Dunning = 2112
        InlayCharacter_Management = 2113

        InlayCharacter_PaymentShedule = 2121

        ''' <summary>
        ''' Auto_EventInput 2011 opens a run where groups start on tens: control keys at 2031–2033,
        ''' popups at 2041–2043 and inventory keys at 2051–2052, with 2021 unused.
        ''' </summary>
        Auto_EventInput = 2011

        Control_Billing = 2031
        Control_IncomingPayments = 2032
        Control_IncomingPaymentsEdit = 2033


        Popup_Address = 2041
        Popup_Article = 2042
        Popup_Document = 2043

        ArticleInventory_Input = 2051
        ArticleInventory_ProcessAdvanceInventory = 2052


        ''' <summary>
        ''' Running change keys for article fields run from 2101 to 2109 in declaration order. Their
        ''' 2106 is also used by InlayCharacter_IntermediateTableDocumentImport above.
        ''' </summary>
        RunnningChanges_Article_Price = 2101
        RunnningChanges_Article_SalesTax = 2102
        RunnningChanges_Article_ReorderLevel = 2103
        RunnningChanges_Article_PreferentialOrderSize = 2104
        RunnningChanges_Article_AllowedForCashDiscount = 2105
        RunnningChanges_Article_AllowedForReduction = 2106
        RunnningChanges_Article_AllowedForAddition = 2107
        RunnningChanges_Article_QuantityUnit = 2108
        RunnningChanges_Article_PriceToVariant = 2109

        BriefCaseShow = 2201
        BriefCaseShow_Document = 2202
        BriefCaseShow_InwardGoodsMovEment = 2203

        ''' <summary>
        ''' Interface keys start at 3001, with Datev at 3002 and the other named interfaces at 3101
        ''' and 3111–3114. [Interface] needs brackets because Interface is a reserved word.
        ''' </summary>
        [Interface] = 3001
        Interface_Datev = 3002
        Interface_DORLAZA_OjectEditor = 3101
        Interface_Wolf_TourPlan = 3111
        Interface_Wolf_Association = 3112
        Interface_Wolf_Customer = 3113
        Interface_Wolf_CustomerGeneral = 3114

        ''' <summary>
        ''' Booking selection, title description and dataset restore each open their own hundred:
        ''' 3201, 3301 and 3401.
        ''' </summary>
        BookingSelection = 3201
        TitleDescription = 3301

        RestoreDatasets = 3401

        ''' <summary>
        ''' Document inlay keys run from 4001 and overlap the constant report keys above at 4001,
        ''' 4002, 4011 and 4012.
        ''' </summary>
        InlayCharacter_Document_Address_Visitor = 4001
        InlayCharacter_Document_Address_Billing = 4002
        InlayCharacter_Document_Address_Shipping = 4003
        InlayCharacter_Document_Address_ContactPerson = 4004
        InlayCharacter_Document_Footer = 4005
        InlayCharacter_Document_Header = 4006
        InlayCharacter_Document_Text = 4007
        InlayCharacter_Document_PaymentPractice = 4008
        InlayCharacter_Document_Agent2 = 4009

        ''' <summary>
        ''' Agent2 is 4009 and Agent3 is 4010, but Agent4 and Agent5 come after CreditReason, at
        ''' 4026 and 4027.
        ''' </summary>
        InlayCharacter_Document_Agent3 = 4010

        InlayCharacter_Document_Agent4 = 4026
        InlayCharacter_Document_Agent5 = 4027

        InlayCharacter_Document_Association = 4011
        InlayCharacter_Document_BriefCase = 4012
        InlayCharacter_Document_CostAllocation = 4013
        InlayCharacter_Document_DeliveryCondition = 4014
        InlayCharacter_Document_DeliveryExpected = 4015
        InlayCharacter_Document_Dispatch = 4016
        InlayCharacter_Document_DocumentLink = 4017
        InlayCharacter_Document_DocumentReason = 4018
        InlayCharacter_Document_Project = 4019
        InlayCharacter_Document_Object = 4020
        InlayCharacter_Document_Reminder = 4021
        InlayCharacter_Document_Container = 4022
        InlayCharacter_Document_Saison = 4023
        ''' <summary>
        ''' EDI takes 4023, the same value as Saison on the line above, so the two names compare
        ''' equal. Numbering then goes on with DunningInfo at 4024.
        ''' </summary>
        InlayCharacter_Document_EDI = 4023
        InlayCharacter_Document_DunningInfo = 4024
        InlayCharacter_Document_CreditReason = 4025

        'Werte anhand der absoluten Werte
        RunningDelete_Document = 5001
        ''' <summary>
        ''' Running delete keys continue from 5001 with 5002 and 5003, and 5003 is the highest value
        ''' in this enum.
        ''' </summary>
        RunningDelete_Event = 5002
        RunningDelete_Reminder = 5003

    End Enum

#Region "Constants: Address"

    ''' <summary>
    ''' Aufzählung der Format-Anweisung für die Zuordnung
    ''' </summary>
    Public Enum enumMatchCodeFormat As Integer

        ''' <summary>
        ''' Keine
        ''' </summary>
        None = 0

        ''' <summary>
        ''' Firma 1
        ''' </summary>
        Company1 = 1

        ''' <summary>
        ''' Firma 2
        ''' </summary>
        Company2 = 2

        ''' <summary>
        ''' Firma 3
        ''' </summary>
        Company3 = 3

        ''' <summary>
        ''' Postleitzahl
        ''' </summary>
        PostCode = 4

        ''' <summary>
        ''' Stadt
        ''' </summary>
        City = 5

        ''' <summary>
        ''' Straße 
        ''' </summary>
        Street = 6

        ''' <summary>
        ''' Bezirk
        ''' </summary>
        District = 7

        ''' <summary>
        ''' Bundesland
        ''' </summary>
        State = 8

        ''' <summary>
        ''' Nummer
        ''' </summary>
        Number = 9

        ''' <summary>
        ''' Kundenart nach der Kundenart unterteilen
        ''' </summary>
        MainType = 10

    End Enum

    ''' <summary>
    ''' Aufzählung der möglichen Aktuallisierung
    ''' </summary>
    Public Enum enumMatchCodeAutomatic As Integer

        ''' <summary>
        ''' Keine
        ''' </summary>
        None = 0

        ''' <summary>
        ''' Firma 1
        ''' </summary>
        Company1 = 1

        ''' <summary>
        ''' Firma 2
        ''' </summary>
        Company2 = 2

        ''' <summary>
        ''' Firma 3
        ''' </summary>
        Company3 = 3

        ''' <summary>
        ''' Postleitzahl
        ''' </summary>
        PostCode = 4

        ''' <summary>
        ''' Stadt 
        ''' </summary>
        City = 5

        ''' <summary>
        ''' Straße 
        ''' </summary>
        Street = 6

        ''' <summary>
        ''' Bezirk
        ''' </summary>
        District = 7

        ''' <summary>
        ''' Bundesland 
        ''' </summary>
        State = 8

    End Enum



#End Region

#Region "Constants: Text"

    ''' <summary>
    ''' Aufzählung des Schlüssel für Überschrift, Fusszeile und Seriendruck
    ''' </summary>
    Public Enum enumHeaderFooter As Integer

        ''' <summary>
        ''' Keiner
        ''' </summary>
        None = 0

        ''' <summary>
        ''' Überschrift
        ''' </summary>
        Header = 1

        ''' <summary>
        ''' Fusszeile
        ''' </summary>
        Footer = 2

        ''' <summary>
        ''' Belegtext
        ''' </summary>
        DocumentText = 3

    End Enum

#End Region

#Region "Constants: PageLayout"

    ''' <summary>
    ''' Filterart zwischen Schwarz-/Weißliste
    ''' </summary>
    Public Enum enumMailFilter As Short

        ''' <summary>
        ''' Keine Filtereinstellung
        ''' </summary>
        None = 0

        ''' <summary>
        ''' Schwarzliste
        ''' </summary>
        Bladcklist

        ''' <summary>
        ''' Weißliste
        ''' </summary>
        Whitelist

    End Enum


#End Region

    ''' <summary>
    ''' Number format codes with explicit, gapped values: percent kinds take 10–13, then Lot 20,
    ''' Currency_Euro 21, Weight 22, Volume 23 and Dimension 25. The values 1, 2 and 24 have no
    ''' name.
    ''' </summary>
    Public Enum enumFormatNumber As Integer
        None = 0
        Numeric = 3
        Number = 4
        Percent_Allowance = 10
        Percent_Provision = 11
        Percent_SalesTax = 12
        Percent_Addition = 13
        Lot = 20
        Currency_Euro = 21
        Weight = 22
        Volume = 23
        Dimension = 25
    End Enum

    Public Enum enumSyviBex_AppType As Integer
        None = 0
        Orderer = 1
        WarehouseKeeper = 2
        Admin = 3
    End Enum

    ''' <summary>
    ''' Two price bases, NetPrice 1 and CostPrice 2, with None 0 for a field left unset.
    ''' </summary>
    Public Enum enumGrossprofitCharacter As Integer
        None = 0
        NetPrice = 1
        CostPrice = 2
    End Enum

    Public Enum enumHistorySource As Integer
        None = 0
        ''' <summary>
        ''' [Event] is 1 and the two document sources follow at 2 and 3. The brackets let the
        ''' reserved word Event be used as a member name.
        ''' </summary>
        [Event] = 1
        Document_CommercialAgency = 2
        Document_Billing = 3
    End Enum

    Public Enum enumInputCharacter As Short
        None = 0
        Percent = 1
        Sum = 2
    End Enum

    Public Enum enumInterneetTemplate As Integer
        None = 0
        [Default] = 1
        HDM = 2
    End Enum

    ''' <summary>
    ''' There is no zero member here: InnerJoin is 1 and LeftJoin is 2. A variable of this type that
    ''' was never assigned holds 0 and equals neither.
    ''' </summary>
    Public Enum enumJOIN As Integer
        InnerJoin = 1
        LeftJoin = 2
    End Enum

    Public Enum enumLicenceType As Integer
        None = 0
        Licensed = 1
        Demo = 2
        Test = 3
        Lock = 4
    End Enum

    Public Enum enumLogType As Integer
        None = 0
        Delete = 1
        Change = 2
        ''' <summary>
        ''' [New] is bracketed because New is a reserved word. Delete 1, Change 2 and New 3 follow
        ''' None 0 without gaps.
        ''' </summary>
        [New] = 3
    End Enum

    ''' <summary>
    ''' Textbox is 0, so an unassigned control type field reads as Textbox rather than as a missing
    ''' choice. The other control kinds take 1 to 5.
    ''' </summary>
    Public Enum enumMOREControlType As Integer
        Textbox = 0
        Slider = 1
        [Boolean] = 2
        Signature = 3
        Picture = 4
        Dropdown = 5
    End Enum

    Public Enum enumMORERangeType As Integer
        ''' <summary>
        ''' Numeric is 0, so an unassigned range type defaults to Numeric, while Alphanumeric is 1.
        ''' </summary>
        Numeric = 0
        Alphanumeric = 1
    End Enum

    Public Enum enumMORE_API_VisitReports As Integer
        none = 0
        Phase1 = 1
        Phase2 = 2
        Phase3 = 3
    End Enum

    ''' <summary>
    ''' Each error status is its step plus four: InsertDocument 1 gives ErrorInsertDocument 5,
    ''' ExecutePayment 2 gives 6, and SendMail 3 gives 7. Succsess 4 sits between the steps and the
    ''' errors, and ErrorOther 8 has no matching step.
    ''' </summary>
    Public Enum enumMagentoExecuteOrderStatus As Integer
        None = 0
        InsertDocument = 1
        ExecutePayment = 2
        SendMail = 3
        Succsess = 4
        ErrorInsertDocument = 5
        ErrorExecutePayment = 6
        ErrorSendMail = 7
        ErrorOther = 8
    End Enum

    Public Enum enumMailDeliveryAutomatic As Integer
        None = 0
        AfterRelease = 1
        AfterAFixTime = 2
        AfterXMinutes = 3
    End Enum

    ''' <summary>
    ''' Normal is 0, so an unassigned priority reads as Normal. Low is 1 and Height is 2, so the
    ''' numbers do not rise with priority and cannot be compared by size.
    ''' </summary>
    Public Enum enumMailPriority As Short
        Normal = 0
        Low = 1
        Height = 2
    End Enum

    ''' <summary>
    ''' IMAP 1 and POP3 2 name the two standard mailbox access protocols, and None 0 is the default.
    ''' </summary>
    Public Enum enumMailReceiptType As Integer
        None = 0
        IMAP = 1
        POP3 = 2
    End Enum

    Public Enum enumMailSelection As Integer
        None = 0
        Outlook = 1
        Others = 2
        SMTP = 3
        AutoMail = 4
    End Enum

    ''' <summary>
    ''' Mail sources leave 9 and 15–20 without a name. Shop1 to Shop5 take 21–25, which is 20 plus
    ''' the shop number, and the MORE entries start at 101.
    ''' </summary>
    Public Enum enumMailSource As Integer
        None = 0
        Holiday = 1
        Newsletter = 2
        CustomerPortal = 3
        Invoicing = 4
        Shop = 5
        Agreement = 6
        Employee = 7
        Calendar = 8
        General = 10
        Dunning = 11
        Credit = 12
        EDI = 13
        TFA = 14
        Shop1 = 21
        Shop2 = 22
        Shop3 = 23
        Shop4 = 24
        Shop5 = 25
        MORE = 101
        MORESarei = 102
    End Enum

    ''' <summary>
    ''' Short-based mail types numbered 1 to 8 in declaration order, with no gaps after None 0.
    ''' </summary>
    Public Enum enumMailType As Short
        None = 0
        Mail = 1
        Newsletter = 2
        MailDocument = 3
        MailShopArticleStockInfo = 4
        MailEvent = 5
        MailAgreement = 6
        CustomerPortal = 7
        RepresentativeBilling = 8
    End Enum

    ''' <summary>
    ''' Long-based start-up mode. Unknown is 0, so an unset mode reads as Unknown, and Inbox, Outbox
    ''' and Deleted follow as 1 to 3.
    ''' </summary>
    Public Enum enumMessaging_MessageBoxStartUpMode As Long
        Unknown = 0
        Inbox = 1
        Outbox = 2
        Deleted = 3
    End Enum

    ''' <summary>
    ''' January to December take 1 to 12, the same numbers DateTime.Month returns, so a month number
    ''' casts straight to its name. Sum 13 sits above the months, and None 0 sits below them.
    ''' </summary>
    Public Enum enumMonth As Integer
        None = 0
        January = 1
        February = 2
        March = 3
        April = 4
        May = 5
        June = 6
        July = 7
        August = 8
        September = 9
        October = 10
        November = 11
        December = 12
        Sum = 13
    End Enum

    Public Enum enumOrderProposalCharacter As Integer
        None = 0
        FixField = 1
        Formula = 2
    End Enum

    Public Enum enumOrderType As Integer
        None = 0
        Normal = 1
        Day = 2
    End Enum

    Public Enum enumPOSType As Integer
        None = 0
        NormalPC = 1
        Glancetron8802 = 2
    End Enum

    ''' <summary>
    ''' Yes is 1 and No is 2, so None 0 marks an unset value distinct from No. NotAvailable 3 and
    ''' Partially 4 follow.
    ''' </summary>
    Public Enum enumPackingDamage As Integer
        None = 0
        Yes = 1
        No = 2
        NotAvailable = 3
        Partially = 4
    End Enum

    Public Enum enumPaymentSheduleType As Integer
        None = 0
        Automatic = 1
        Manuel = 2
    End Enum

    ''' <summary>
    ''' Long-based popup modes. NormalForm is 0, so an unassigned value reads as NormalForm, not as
    ''' NoPopup, which has the explicit value 3.
    ''' </summary>
    Public Enum enumPhonePopupType As Long
        NormalForm = 0
        TopMostForm = 1
        BallonToolTip = 2
        NoPopup = 3
    End Enum

End Class
