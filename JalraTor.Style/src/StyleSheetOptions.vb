<Serializable>
Partial Public Class StyleSheetOptions

#Region " Menüleiste "

    ''' <summary>
    ''' Kein Shop
    ''' </summary>
    Public Property img_menu_Shop_NoShop As Image

    ''' <summary>
    ''' Stammdaten > Kunden
    ''' </summary>
    Public Property img_menu_MasterData_Customer As Image

    ''' <summary>
    ''' Stammdaten > Distributor
    ''' </summary>
    Public Property img_menu_MasterData_Distributor As Image

    ''' <summary>
    ''' Stammdaten > Handelsvertreter
    ''' </summary>
    Public Property img_menu_MasterData_Agent As Image

    ''' <summary>
    ''' Stammdaten > Verband
    ''' </summary>
    Public Property img_menu_MasterData_Association As Image

    ''' <summary>
    ''' Stammdaten > User
    ''' </summary>
    Public Property img_menu_MasterData_User As Image

    ''' <summary>
    ''' Stammdaten > Hersteller
    ''' </summary>
    Public Property img_menu_MasterData_Producer As Image

    ''' <summary>
    ''' Stammdaten > Objekte
    ''' </summary>
    Public Property img_menu_MasterData_Object As Image

    ''' <summary>
    ''' Stammdaten > Artikel
    ''' </summary>
    Public Property img_menu_MasterData_Article As Image

    ''' <summary>
    ''' Stammdaten > Artikel
    ''' </summary>
    Public Property img_menu_MasterData_ArticleInput As Image

    ''' <summary>
    ''' Stammdaten > Suche
    ''' </summary>
    Public Property img_menu_MasterData_Search_Main As Image

    ''' <summary>
    ''' Stammdaten > Suche nach Artikel
    ''' </summary>
    Public Property img_menu_MasterData_Search_Article As Image

    ''' <summary>
    ''' Stammdaten > Termine
    ''' </summary>
    Public Property img_menu_MasterData_EventExtern As Image

    ''' <summary>
    ''' Stammdaten > Dokumente Extern > Booking
    ''' </summary>
    Public Property img_menu_MasterData_DocumentExtern_Booking As Image

    ''' <summary>
    ''' Stammdaten > Dokumente Extern > Billing
    ''' </summary>
    Public Property img_menu_MasterData_DocumentExtern_Billing As Image

    ''' <summary>
    ''' Stammdaten > Dokumente Extern > CommercialAgency
    ''' </summary>
    Public Property img_menu_MasterData_DocumentExtern_CommercialAgency As Image

    ''' <summary>
    ''' Stammdaten > Dokumente Extern > CommercialAgencyWithoutArticle
    ''' </summary>
    Public Property img_menu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle As Image

    ''' <summary>
    ''' Stammdaten > Dokumente Extern > CommercialAgencyWithoutArticle Batchprocessing
    ''' </summary>
    Public Property img_menu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing As Image

    ''' <summary>
    ''' Stammdaten > Shop > CustomerLogin
    ''' </summary>
    Public Property img_menu_MasterData_Shop_CustomerLogin As Image

    ''' <summary>
    ''' Stammdaten > Shop > ShoppingCart
    ''' </summary>
    Public Property img_menu_MasterData_Shop_ShoppingCart As Image

    ''' <summary>
    ''' Stammdaten > Telefonie
    ''' </summary>
    Public Property img_menu_MasterData_CTI As Image

    ''' <summary>
    ''' Stammdaten > Telefonie > Anrufliste
    ''' </summary>
    Public Property img_menu_MasterData_CallList As Image

    ''' <summary>
    ''' Stammdaten > Telefonie > Anrufen
    ''' </summary>
    Public Property img_menu_MasterData_MakeCall As Image

    ''' <summary>
    ''' Berichte
    ''' </summary>
    Public Property img_menu_Report_Main As Image

    ''' <summary>
    ''' Berichte > Etiketten
    ''' </summary>
    Public Property img_menu_Report_LabelMain As Image

    ''' <summary>
    ''' Berichte > 
    ''' </summary>
    Public Property img_menu_Report_Action As Image

    ''' <summary>
    ''' Berichte > Dokumente
    ''' </summary>
    Public Property img_menu_Report_DocumentReport As Image

    ''' <summary>
    ''' Berichte > Dokumente
    ''' </summary>
    Public Property img_menu_Report_Document As Image

    ''' <summary>
    ''' Berichte > Mahnbrief
    ''' </summary>
    Public Property img_menu_Report_DunningLetter As Image

    ''' <summary>
    ''' Berichte > Etikette Dokumente
    ''' </summary>
    Public Property img_menu_Report_LabelDocument As Image

    ''' <summary>
    ''' Berichte > Provisionsabrechnung
    ''' </summary>
    Public Property img_menu_Report_ProvisionReport As Image

    ''' <summary>
    ''' Berichte > Konstanten Vorlage
    ''' </summary>
    Public Property img_menu_Report_Constant As Image

    ''' <summary>
    ''' Berichte > Hauptvertrag > Etikette
    ''' </summary>
    Public Property img_menu_Report_LabelConstant As Image

    ''' <summary>
    ''' Berichte > Stammvertrag
    ''' </summary>
    Public Property img_menu_Report_MainAgreement As Image

    ''' <summary>
    ''' Berichte > Besprechung
    ''' </summary>
    Public Property img_menu_Report_Meeting As Image

    ''' <summary>
    ''' Berichte > Buchung Artikel
    ''' </summary>
    Public Property img_menu_Report_ArticleBooking As Image

    ''' <summary>
    ''' Berichte > Kassenbuch
    ''' </summary>
    Public Property img_menu_Report_CashRegisterReport As Image

    ''' <summary>
    ''' Berichte > Kasse
    ''' </summary>
    Public Property img_menu_Report_CashRegister As Image

    ''' <summary>
    ''' Textvererbeitung
    ''' </summary>
    Public Property img_menu_TextProcessing_Main As Image

    ''' <summary>
    ''' Systemsteuerung > Newsletter
    ''' </summary>
    Public Property img_menu_Newsletter_Main As Image

    ''' <summary>
    ''' Systemsteuerung > Newsletter > Protokolle
    ''' </summary>
    Public Property img_menu_Newsletter_Protocol As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Newslettersteuerung
    ''' </summary>
    Public Property img_menu_Newsletter_RunningChanges_NewsletterDistribution As Image

    ''' <summary>
    ''' Grundeinstellungen > Lizenz
    ''' </summary>
    Public Property img_menu_BaseSetting_Licence As Image

    ''' <summary>
    ''' Grundeinstellungen > Workflow
    ''' </summary>
    Public Property img_menu_BaseSetting_Workflow As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_Salutation As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_EventType As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_CommunicationType As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_ContactPersonType As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_ProductType As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_QuantityUnit As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_MainType As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_Assortment As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_FocusBoni As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_Partner As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_PartnerMailTemplate As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_MainTypes_PartnerPackage As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Text
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_DocumentNote As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Text
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_DocumentText As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Kommentar
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Comment As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Kostenstelle
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_CostCentre As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Verpackung
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Container As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_DeliveryCondition As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Mwst
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_SalesTax As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Projekt
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Project As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Saison
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Saison As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Verkaufsart
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_SalesType As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Verkaufsförderung
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_HelpForSale As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Versand
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Dispatch As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Material
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_MaterialGroup As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Zahlungspraxis
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_PaymentPractice As Image

    ''' <summary>
    ''' Grundeinstellungen > Delete > Zolltarif Nummer
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Fibu
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_FASAccount As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation Boni
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_BonusBoilerplate As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Department As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Trade As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Function As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Group As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Stock As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Selection As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_HolidayGroup As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_BoilerPlate As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Tour As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_VariantType As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Variant As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_TicketType As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_MeansOfProduction As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_WorkSteps As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanBoard As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanProcess As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Organisation 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Status As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_CorporationForm As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_Imprint As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_ContactInfo As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_SupportInfo As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_DispatchInfo As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_Text As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_Image As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory As Image

    ''' <summary>
    ''' Grundeinstellungen > Konstanten Allgemein > Rechtliches 
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_EbayCategory As Image

    ''' <summary>
    ''' Grundeinstellungen > Default
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault As Image

    ''' <summary>
    ''' Grundeinstellungen > Geo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault_State As Image

    ''' <summary>
    ''' Grundeinstellungen > Geo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault_FederalState As Image

    ''' <summary>
    ''' Grundeinstellungen > Geo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault_Language As Image

    ''' <summary>
    ''' Grundeinstellungen > Geo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault_Currency As Image

    ''' <summary>
    ''' Grundeinstellungen > Geo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault_PostCodeCity As Image

    ''' <summary>
    ''' Grundeinstellungen > Geo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault_PostCodeStreet As Image

    ''' <summary>
    ''' Grundeinstellungen > Geo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault_Bank As Image

    ''' <summary>
    ''' Grundeinstellungen > Geo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault_PostCodeCounties As Image

    ''' <summary>
    ''' Grundeinstellungen > Geo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict As Image

    ''' <summary>
    ''' Grundeinstellungen > Sonstiges
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Templates As Image

    ''' <summary>
    ''' Grundeinstellungen > Vorlage > Sonstiges > Mail
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Templates_Mail As Image

    ''' <summary>
    ''' Grundeinstellungen > Vorlage > Sonstiges > Event
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Templates_Event As Image

    ''' <summary>
    ''' Grundeinstellungen > Vorlage > Sonstiges > Reminder
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Templates_Reminder As Image

    ''' <summary>
    ''' Grundeinstellungen > Vorlage > Sonstiges > Memo
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Templates_Memo As Image

    ''' <summary>
    ''' Grundeinstellungen > Telefonie > CTI
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Cti As Image

    ''' <summary>
    ''' Grundeinstellungen > Telefonie > CTI > VoIP Connection
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Cti_VoIP_Connection As Image

    ''' <summary>
    ''' Grundeinstellungen > Telefonie > CTI > VoIP Account
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Cti_VoIP_Account As Image

    ''' <summary>
    ''' Grundeinstellungen > Telefonie > CTI > VoIP PhoneConfig
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Cti_VoIP_PhoneConfig As Image

    ''' <summary>
    ''' Grundeinstellungen > Telefonie > CTI > Soundfile
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Cti_Soundfile As Image

    ''' <summary>
    ''' Grundeinstellungen > Telefonie > CTI > Holiday
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Cti_Holiday As Image

    ''' <summary>
    ''' Grundeinstellungen > Telefonie > CTI > Group
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Cti_Group As Image

    ''' <summary>
    ''' Grundeinstellungen > Telefonie > CTI > Redirection
    ''' </summary>
    Public Property img_menu_BaseSetting_Constant_Cti_Redirection As Image

    ''' <summary>
    ''' Grundeinstellungen > Speichern
    ''' </summary>
    Public Property img_menu_BaseSetting_ConstantSave As Image

    ''' <summary>
    ''' Systemsteuerung > Control > Abrechnung
    ''' </summary>
    Public Property img_menu_System_Control_Billing As Image

    ''' <summary>
    ''' Systemsteuerung > Control > Incoming Payments
    ''' </summary>
    Public Property img_menu_System_Control_IncomingPayments As Image

    ''' <summary>
    ''' Systemsteuerung > Control > Incoming Payments > Sepa
    ''' </summary>
    Public Property img_menu_System_Control_IncomingPayments_SEPA As Image

    ''' <summary>
    ''' Systemsteuerung > Control > Incoming Payments > SEPA erstellen
    ''' </summary>
    Public Property img_menu_System_Control_IncomingPayments_SEPA_Edit As Image

    ''' <summary>
    ''' Systemsteuerung > Control > Incoming Payments > Import
    ''' </summary>
    Public Property img_menu_System_Control_IncomingPayments_Import As Image

    ''' <summary>
    ''' Freigeben
    ''' </summary>
    Public Property img_menu_DocumentRelease As Image

    ''' <summary>
    ''' Freigabe zurücknehmen
    ''' </summary>
    Public Property img_menu_DocumentReleaseTakingBack As Image

    ''' <summary>
    ''' Reservieren
    ''' </summary>
    Public Property img_menu_DocumentReserve As Image

    ''' <summary>
    ''' Reservierung zurücknehmen
    ''' </summary>
    Public Property img_menu_DocumentReserveTakingBack As Image

    ''' <summary>
    ''' Systemsteuerung > Control > Verwaltung
    ''' </summary>
    Public Property img_menu_System_Control_Management As Image

    ''' <summary>
    ''' Systemsteuerung > Control > Mahnungsabwicklung
    ''' </summary>
    Public Property img_menu_System_Control_Dunning As Image

    ''' <summary>
    ''' Systemsteuerung > Control > Invoicing
    ''' </summary>
    Public Property img_menu_System_Control_Invoicing As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Agentur als bezahlt ausblenden
    ''' </summary>
    Public Property img_menu_System_RunningProcessing_AgencyMarkBillAsPayed As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Dokumente
    ''' </summary>
    Public Property img_menu_System_RunningProcessing_Documents As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Eingang
    ''' </summary>
    Public Property img_menu_System_RunningProcessing_IncomingPayments As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Auftrags Rückstände
    ''' </summary>
    Public Property img_menu_System_RunningProcessing_OrderArrears As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Bestandsabnahme
    ''' </summary>
    Public Property img_menu_System_RunningProcessing_ArticleInventory As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > EventEntry
    ''' </summary>
    Public Property img_menu_System_RunningProcessing_EventEntry As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Änderungen
    ''' </summary>
    Public Property img_menu_System_RunningChanges As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Internet Info
    ''' </summary>
    Public Property img_menu_System_RunningDelete_ArticleInternetInfo As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > Erinnerung
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Reminder As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > Dokument
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Document As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > Event
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Event As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > Main
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Main As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > PostCodeCity
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Postcode_City As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > PostCodeStreet
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Postcode_Street As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > PostCodeCounties
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Postcode_Counties As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > PostCodeGovernmentDistrict
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Postcode_GovernmentDistrict As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > ArticleBasePrice
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Article_BasePrice As Image

    ''' <summary>
    ''' Systemsteuerung > Laufende Arbeiten > Löschen > ArticleSalesPrice
    ''' </summary>
    Public Property img_menu_System_RunningDelete_Article_SalesPrice As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Bannk
    ''' </summary>
    Public Property img_menu_System_Interface_Office As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > MainAdress
    ''' </summary>
    Public Property img_menu_System_Interface_MainAddress As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > AdressIn
    ''' </summary>
    Public Property img_menu_System_Interface_MainAddress2 As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > AdressExport
    ''' </summary>
    Public Property img_menu_System_Interface_MainAddress3 As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > MainAdressOutlook
    ''' </summary>
    Public Property img_menu_System_Interface_MainAddress4 As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > MainAdressVCard
    ''' </summary>
    Public Property img_menu_System_Interface_MainAddress5 As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > ArticleImport
    ''' </summary>
    Public Property img_menu_System_Interface_ArticleImport As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Zolltarif Nummer
    ''' </summary>
    Public Property img_menu_System_Interface_CustomsTariffNumber As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > GDPDU
    ''' </summary>
    Public Property img_menu_System_Interface_GDPDU As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > GDPDU
    ''' </summary>
    Public Property img_menu_System_Interface_GDPDU_Export As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > FAS
    ''' </summary>
    Public Property img_menu_System_Interface_FAS As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > FAS
    ''' </summary>
    Public Property img_menu_System_Interface_FAS_Import_Account As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > FAS
    ''' </summary>
    Public Property img_menu_System_Interface_FAS_Import_DebitorAdjustment As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > FAS > Debitor
    ''' </summary>
    Public Property img_menu_System_Interface_FAS_Export_Debitor As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > FAS > Buchung
    ''' </summary>
    Public Property img_menu_System_Interface_FAS_Export_Booking As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Edifact
    ''' </summary>
    Public Property img_menu_System_Interface_EDIFACT As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > EDIFACT > Import
    ''' </summary>
    Public Property img_menu_System_Interface_EDIFACT_Import As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > EDIFACT > Export
    ''' </summary>
    Public Property img_menu_System_Interface_EDIFACT_Export As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Xbill Export
    ''' </summary>
    Public Property img_menu_System_Interface_XBill_Export As Image

    ''' <summary>
    ''' Systemsteuerung > Design
    ''' </summary>
    Public Property img_menu_System_Design_0091029A As Image

    ''' <summary>
    ''' Systemsteuerung > Design
    ''' </summary>
    Public Property img_menu_System_Design_Standard As Image

    ''' <summary>
    ''' Systemsteuerung > Design
    ''' </summary>
    Public Property img_menu_System_Design_black As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Google Shop Category
    ''' </summary>
    Public Property img_menu_System_Interface_GoogleShopCategory As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Ebay Category
    ''' </summary>
    Public Property img_menu_System_Interface_EbayCategory As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Ebay Order
    ''' </summary>
    Public Property img_menu_System_Interface_EbayOrder As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > ShopRowCategory
    ''' </summary>
    Public Property img_menu_System_Interface_ShopRowCategory As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Bank
    ''' </summary>
    Public Property img_menu_System_Interface_Bank As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > PostCode
    ''' </summary>
    Public Property img_menu_System_Interface_PostCode As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > PostCodeCity
    ''' </summary>
    Public Property img_menu_System_Interface_PostCodeCity As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > PostCodeStreet
    ''' </summary>
    Public Property img_menu_System_Interface_PostCodeStreet As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > PostCodeCounties
    ''' </summary>
    Public Property img_menu_System_Interface_PostCodeCounties As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > PostCodeGovernmentDistrict
    ''' </summary>
    Public Property img_menu_System_Interface_PostCodeGovernmentDistrict As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Individual
    ''' </summary>
    Public Property img_menu_System_Interface_Individual As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > Jahr 2012
    ''' </summary>
    Public Property img_menu_System_DataAdministration_2012 As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > Jahr 2011
    ''' </summary>
    Public Property img_menu_System_DataAdministration_2011 As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > Jahr 2010
    ''' </summary>
    Public Property img_menu_System_DataAdministration_2010 As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > Jahr 2009
    ''' </summary>
    Public Property img_menu_System_DataAdministration_2009 As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > Jahr 2008
    ''' </summary>
    Public Property img_menu_System_DataAdministration_2008 As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > Jahr 2007
    ''' </summary>
    Public Property img_menu_System_DataAdministration_2007 As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > Jahr 2006
    ''' </summary>
    Public Property img_menu_System_DataAdministration_2006 As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > Jahr 2005
    ''' </summary>
    Public Property img_menu_System_DataAdministration_2005 As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > SetStockAsStandard
    ''' </summary>
    Public Property img_menu_System_DataAdministration_SetStockAsStandard As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > Doppelte Workfloweinträge löschen
    ''' </summary>
    Public Property img_menu_System_DataAdministration_DeleteDoubleWorkflowEntrys As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > SalesTax 16
    ''' </summary>
    Public Property img_menu_System_DataAdministration_SalesTax16 As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > NetGrossCalculator
    ''' </summary>
    Public Property img_menu_System_DataAdministration_NetGrossCalculator As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > DocumentSetAgentOrder
    ''' </summary>
    Public Property img_menu_System_DataAdministration_DocumentSetAgentOrder As Image

    ''' <summary>
    ''' Systemsteuerung > Datensatz wiederherstellen
    ''' </summary>
    Public Property img_menu_System_RestoreDataset As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > SetArticlePictureAsStandard
    ''' </summary>
    Public Property img_menu_System_DataAdministration_SetArticlePictureAsStandard As Image

    ''' <summary>
    ''' Systemsteuerung > Datenpflege > ScaleArticlePicture
    ''' </summary>
    Public Property img_menu_System_DataAdministration_ScaleArticlePicture As Image

    ''' <summary>
    ''' Systemsteuerung > Temporary Verzeichnis löschen
    ''' </summary>
    Public Property img_menu_System_DeleteTempPath As Image

    ''' <summary>
    ''' Systemsteuerung > Boilerschablonen
    ''' </summary>
    Public Property img_menu_System_BoilerPlate As Image

    ''' <summary>
    ''' Systemsteuerung > Boilerschablonen
    ''' </summary>
    Public Property img_menu_System_Stock As Image

    ''' <summary>
    ''' Systemsteuerung > Single User License backup
    ''' </summary>
    Public Property img_menu_System_SingleUserLicenseBackup As Image

    ''' <summary>
    ''' Systemsteuerung > Single User License restore
    ''' </summary>
    Public Property img_menu_System_SingleUserLicenseRestore As Image

    ''' <summary>
    ''' Systemsteuerung > Single User License shrink
    ''' </summary>
    Public Property img_menu_System_SingleUserLicenseShrink As Image

    ''' <summary>
    ''' Systemsteuerung > Single User License update
    ''' </summary>
    Public Property img_menu_System_SingleUserLicenseUpdate As Image

    ''' <summary>
    ''' Systemsteuerung > MORE
    ''' </summary>
    Public Property img_menu_System_MORE As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstlle > Magento Shop
    ''' </summary>
    Public Property img_menu_System_Interface_MagentoShop As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Messehandel
    ''' </summary>
    Public Property img_menu_System_Interface_TradeShow As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Messehandel > Export
    ''' </summary>
    Public Property img_menu_System_Interface_TradeShow_Export As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Messehandel > Import
    ''' </summary>
    Public Property img_menu_System_Interface_TradeShow_Import As Image

    ''' <summary>
    ''' Systemsteuerung > Schnittstelle > Messehandel > Datanorm
    ''' </summary>
    Public Property img_menu_System_Interface_Datanorm As Image

    ''' <summary>
    ''' Zusatzanwendung > Kasse
    ''' </summary>
    Public Property img_menu_AdditionalApplication_CashRegister As Image

    ''' <summary>
    ''' Hilfe > Info
    ''' </summary>
    Public Property img_menu_Help_Info As Image

    ''' <summary>
    ''' Hilfe > Version
    ''' </summary>
    Public Property img_menu_Help_Versioninfo As Image

    ''' <summary>
    ''' support
    ''' </summary>
    Public Property img_menu_Help_Support As Image

    ''' <summary>
    ''' Standard icon
    ''' </summary>
    Public Property img_menu_DefaultIcon As Image

    ''' <summary>
    ''' Hilfe > Schnellstartanleitung
    ''' </summary>
    Public Property img_menu_Help_QuickStartGuide As Image

    ''' <summary>
    ''' Hilfe > Erklärvideos > VoIP
    ''' </summary>
    Public Property img_menu_Help_ExplainerVideos_VoIP As Image

    ''' <summary>
    ''' Menu show document
    ''' </summary>
    Public Property img_menu_DocumentShow As Image

    ''' <summary>
    ''' Umwandeln in Angebot > Generieren
    ''' </summary>
    Public Property img_menu_DocumentToOfferingDirect As Image

    ''' <summary>
    ''' Umwandeln in Angebot > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToOfferingEdit As Image

    ''' <summary>
    ''' Umwandeln in Auftrag > Generieren
    ''' </summary>
    Public Property img_menu_DocumentToOrderDirect As Image

    ''' <summary>
    ''' Umwandeln in Auftrag > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToOrderEdit As Image

    ''' <summary>
    ''' Umwandeln in Lieferung > Generieren
    ''' </summary>
    Public Property img_menu_DocumentToDeliveryDirect As Image

    ''' <summary>
    ''' Umwandeln in Lieferung > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToDeliveryEdit As Image

    ''' <summary>
    ''' Umwandeln in Rechnung > Generieren
    ''' </summary>
    Public Property img_menu_DocumentToBillDirect As Image

    ''' <summary>
    ''' Umwandeln in Rechnung > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToBillEdit As Image

    ''' <summary>
    ''' Umwandeln in Interactivrechnung > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToAAccountBillEdit As Image

    ''' <summary>
    ''' Umwandeln in Gutschrift > Generieren
    ''' </summary>
    Public Property img_menu_DocumentToCreditDirect As Image

    ''' <summary>
    ''' Umwandeln in Gutschrift > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToCreditEdit As Image

    ''' <summary>
    ''' Umwandeln in Retoure > Generieren
    ''' </summary>
    Public Property img_menu_DocumentToRetoureDirect As Image

    ''' <summary>
    ''' Umwandeln in Retoure > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToRetoureEdit As Image

    ''' <summary>
    ''' Umwandeln in Buchung > Generieren
    ''' </summary>
    Public Property img_menu_DocumentToBookingDirect As Image

    ''' <summary>
    ''' Umwandeln in Buchung > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToBookingEdit As Image

    ''' <summary>
    ''' Umwandeln in Anfrage > Generieren
    ''' </summary>
    Public Property img_menu_DocumentToRequestDirect As Image

    ''' <summary>
    ''' Umwandeln in Anfrage > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToRequestEdit As Image

    ''' <summary>
    ''' Umwandeln in Provisonsabrechnung > Generieren
    ''' </summary>
    Public Property img_menu_DocumentToCommissionSettlementDirect As Image

    ''' <summary>
    ''' Umwandeln in Provisionsabrechnung > Bearbeiten
    ''' </summary>
    Public Property img_menu_DocumentToCommissionSettlementEdit As Image

    ''' <summary>
    ''' Menu documents set inprint date
    ''' </summary>
    Public Property img_menu_SetInprintDate_True As Image

    ''' <summary>
    ''' Kassenbeleg anzeigen
    ''' </summary>
    Public Property img_menu_Document_ShowTicket As Image

    ''' <summary>
    ''' Menu documents reset inprint date
    ''' </summary>
    Public Property img_menu_SetInprintDate_False As Image

    ''' <summary>
    ''' Menu copy to pdf created
    ''' </summary>
    Public Property img_menu_CopyPdf As Image

    ''' <summary>
    ''' Archiv
    ''' </summary>
    Public Property img_menu_archiv_add As Image

    ''' <summary>
    ''' Archiv add send mail
    ''' </summary>
    Public Property img_menu_archiv_add_send As Image

    ''' <summary>
    ''' Send attachment ist mail
    ''' </summary>
    Public Property img_menu_mail_attachment_send As Image

    ''' <summary>
    ''' Open mail
    ''' </summary>
    Public Property img_menu_mail_open As Image

    ''' <summary>
    ''' Menu answer mail
    ''' </summary>
    Public Property img_menu_mail_answer As Image

    ''' <summary>
    ''' Menu Forward mail
    ''' </summary>
    Public Property img_menu_mail_transfer As Image

    ''' <summary>
    ''' Menu scan
    ''' </summary>
    Public Property img_menu_scan As Image

    ''' <summary>
    ''' Menu save
    ''' </summary>
    Public Property img_menu_save As Image

    ''' <summary>
    ''' Menu file open
    ''' </summary>
    Public Property img_menu_file_open As Image

    ''' <summary>
    ''' Menu open eBill
    ''' </summary>
    Public Property img_menu_open_ebill As Image

    ''' <summary>
    ''' Menu Delete selected file
    ''' </summary>
    Public Property img_menu_file_delete As Image

    ''' <summary>
    ''' Menu rename selected file
    ''' </summary>
    Public Property img_menu_file_rename As Image

    ''' <summary>
    ''' Menu new file
    ''' </summary>
    Public Property img_menu_file_new As Image

    ''' <summary>
    ''' Menu OneDirectoryDelete
    ''' </summary>
    Public Property img_menu_folder_delete As Image

    ''' <summary>
    ''' Menu OneDirectoryChangeName
    ''' </summary>
    Public Property img_menu_folder_rename As Image

    ''' <summary>
    ''' Menu OneDirectoryCreate
    ''' </summary>
    Public Property img_menu_folder_new As Image

    ''' <summary>
    ''' Menu mail sendProtocol
    ''' </summary>
    Public Property img_menu_Mail_Protocol As Image

#End Region

#Region " Status Images "

    ''' <summary>
    ''' Status image klein
    ''' </summary>
    ''' <remarks>Könnte ein NothingImage sein !</remarks>
    Public Property img_status_none_small As Image

    ''' <summary>
    ''' Status image mittel
    ''' </summary>
    ''' <remarks>Könnte ein NothingImage sein !</remarks>
    Public Property img_status_none_medium As Image

    ''' <summary>
    ''' Status image groß
    ''' </summary>
    ''' <remarks>Könnte ein NothingImage sein !</remarks>
    Public Property img_status_none_big As Image

    ''' <summary>
    ''' Status image klein
    ''' </summary>
    Public Property img_status_green_small As Image

    ''' <summary>
    ''' Status image mittel
    ''' </summary>
    Public Property img_status_green_medium As Image

    ''' <summary>
    ''' Status image groß
    ''' </summary>
    Public Property img_status_green_big As Image

    ''' <summary>
    ''' Status image klein
    ''' </summary>
    Public Property img_status_yellow_small As Image

    ''' <summary>
    ''' Status image mittel
    ''' </summary>
    Public Property img_status_yellow_medium As Image

    ''' <summary>
    ''' Status image groß
    ''' </summary>
    Public Property img_status_yellow_big As Image

    ''' <summary>
    ''' Status image klein
    ''' </summary>
    Public Property img_status_red_small As Image

    ''' <summary>
    ''' Status image mittel
    ''' </summary>
    Public Property img_status_red_medium As Image

    ''' <summary>
    ''' Status image groß
    ''' </summary>
    Public Property img_status_red_big As Image

    ''' <summary>
    ''' Status image klein
    ''' </summary>
    Public Property img_status_white_small As Image

    ''' <summary>
    ''' Status image mittel
    ''' </summary>
    Public Property img_status_white_medium As Image

    ''' <summary>
    ''' Status image groß
    ''' </summary>
    Public Property img_status_white_big As Image

    ''' <summary>
    ''' Status image klein
    ''' </summary>
    Public Property img_status_black_small As Image

    ''' <summary>
    ''' Status image mittel
    ''' </summary>
    Public Property img_status_black_medium As Image

    ''' <summary>
    ''' Status image groß
    ''' </summary>
    Public Property img_status_black_big As Image

    ''' <summary>
    ''' Status image klein
    ''' </summary>
    Public Property img_status_Grey_small As Image

    ''' <summary>
    ''' Status image mittel
    ''' </summary>
    Public Property img_status_Grey_medium As Image

    ''' <summary>
    ''' Status image groß
    ''' </summary>
    Public Property img_status_Grey_big As Image

    ''' <summary>
    ''' Status image klein
    ''' </summary>
    Public Property img_status_Orange_small As Image

    ''' <summary>
    ''' Status image mittel
    ''' </summary>
    Public Property img_status_Orange_medium As Image

    ''' <summary>
    ''' Status image groß
    ''' </summary>
    Public Property img_status_Orange_big As Image

    ''' <summary>
    ''' Status image klein
    ''' </summary>
    Public Property img_status_Purple_small As Image

    ''' <summary>
    ''' Status image mittel
    ''' </summary>
    Public Property img_status_Purple_medium As Image

    ''' <summary>
    ''' Status image groß
    ''' </summary>
    Public Property img_status_Purple_big As Image

#End Region


#Region " Other Images"

    ''' <summary>
    ''' csNews Info
    ''' </summary>
    Public Property img_csnews_InfoImage As Image

    ''' <summary>
    ''' csNews Neuigkeiten
    ''' </summary>
    Public Property img_csnews_OverlayNew As Image

    ''' <summary>
    ''' Telefon Bild
    ''' </summary>
    Public Property img_CommunicationGroup_Phone As Image

    ''' <summary>
    ''' Handy Bild
    ''' </summary>
    Public Property img_CommunicationGroup_Handy As Image

    ''' <summary>
    ''' Fax Bild
    ''' </summary>
    Public Property img_CommunicationGroup_Fax As Image

    ''' <summary>
    ''' Mailbox Bild
    ''' </summary>
    Public Property img_CommunicationGroup_Mail As Image

    ''' <summary>
    ''' Internet Bild
    ''' </summary>
    Public Property img_CommunicationGroup_Internet As Image

    ''' <summary>
    ''' InwardGoodsMovement > CompleteDeliverd
    ''' </summary>
    Public Property img_InwardGoodsMovementStatus_CompleteDelivered As Image

    ''' <summary>
    ''' InwardGoodsMovement > PartielDeliverd
    ''' </summary>
    Public Property img_InwardGoodsMovementStatus_PartielDelivered As Image

    ''' <summary>
    ''' InwardGoodsMovement > NothingDeliverd
    ''' </summary>
    Public Property img_InwardGoodsMovementStatus_NothingDelivered As Image

#End Region

#Region "Properties"

    ''' <summary>
    ''' Every member of this class is an auto-property with no checks, so a style may leave any
    ''' entry unset. An unset String, Image, Icon or Font reads as Nothing, and an unset Color
    ''' reads as Color.Empty. With a formatter that honours &lt;Serializable&gt;, each
    ''' auto-property is stored under its hidden backing field, for example _StyleName.
    ''' Renaming, removing or retyping a property therefore changes the stored shape, and data
    ''' written before the change no longer maps onto it.
    ''' </summary>
    Public Property StyleName As String

    ''' <summary>
    ''' Free text with no length or content rule; Nothing and an empty string are both accepted.
    ''' </summary>
    Public Property StyleDescription As String

    Public Property StyleAutor As String

    ''' <summary>
    ''' Held as text, so ordinal string comparison puts "10" before "9". Parse the parts into
    ''' numbers, for example with System.Version, before treating one value as newer than
    ''' another.
    ''' </summary>
    Public Property StyleVersion As String

    ''' <summary>
    ''' Color is a structure, so an unset entry is Color.Empty, not Nothing. Empty is not equal
    ''' to Color.Black or to Color.FromArgb(0, 0, 0, 0), because Color equality also compares
    ''' the name and state flags, so test it with IsEmpty. Assigned to a Windows Forms control's
    ''' BackColor, Color.Empty makes the control take its inherited colour again. A colour with
    ''' alpha below 255, such as A = 128, throws ArgumentException on a control that does not
    ''' support a transparent back colour.
    ''' </summary>
    Public Property GlobalBackColor As System.Drawing.Color

    ''' <summary>
    ''' Like every image here this starts as Nothing. Graphics.DrawImage throws
    ''' ArgumentNullException for a Nothing image, while PictureBox.Image and
    ''' ToolStripItem.Image accept Nothing and show no picture.
    ''' </summary>
    Public Property Img_NoImage As System.Drawing.Image

    ''' <summary>
    ''' Positive, Neutral, Negative and Warning form one set of four independent colours. A
    ''' style that sets only some of them leaves the rest at Color.Empty.
    ''' </summary>
    Public Property GlobalForeColor_Positive As System.Drawing.Color

    Public Property GlobalForeColor_Neutral As System.Drawing.Color

    Public Property GlobalForeColor_Negative As System.Drawing.Color

    Public Property GlobalForeColor_Warning As System.Drawing.Color

    ''' <summary>
    ''' Three separate colours: the control background, the bar background and the bar
    ''' foreground. Changing one does not change the others.
    ''' </summary>
    Public Property Progress_Control_BackColor As System.Drawing.Color

    Public Property Progress_Bar_BackColor As System.Drawing.Color

    Public Property Progress_Bar_ForeColor As System.Drawing.Color

    ''' <summary>
    ''' Each auto-property keeps the very object assigned to it and makes no copy. Two styles
    ''' given the same Image instance therefore share it, and disposing it through one leaves
    ''' the other holding a disposed image.
    ''' </summary>
    Public Property img_Main As System.Drawing.Image

    Public Property img_Logo As System.Drawing.Image

    Public Property img_Header As System.Drawing.Image

    Public Property img_FooterNormal As System.Drawing.Image

    Public Property img_FooterActiv As System.Drawing.Image

    Public Property img_MORE_Note As System.Drawing.Image

    Public Property img_MORE_VisitFieldYes As System.Drawing.Image

    Public Property img_MORE_VisitFieldNo As System.Drawing.Image

    Public Property img_DocumentCharacter_CommercialAgency As System.Drawing.Image

    Public Property img_DocumentCharacter_Billing As System.Drawing.Image

    Public Property img_DocumentCharacter_Ordering As System.Drawing.Image

    Public Property img_InwardGoodsMovement As System.Drawing.Image

    ''' <summary>
    ''' These document kinds match the conversion menu images above, with two exceptions. Cash
    ''' and CashCancellation have no conversion image, and CommissionSettlement has a conversion
    ''' image but no document image here.
    ''' </summary>
    Public Property img_Document_Offering As System.Drawing.Image

    Public Property img_Document_Order As System.Drawing.Image

    Public Property img_Document_Delivery As System.Drawing.Image

    Public Property img_Document_Bill As System.Drawing.Image

    Public Property img_Document_AAccountBill As System.Drawing.Image

    Public Property img_Document_Cash As System.Drawing.Image

    Public Property img_Document_CashCancellation As System.Drawing.Image

    Public Property img_Document_Credit As System.Drawing.Image

    Public Property img_Document_Retoure As System.Drawing.Image

    Public Property img_Document_Booking As System.Drawing.Image

    Public Property img_Document_Request As System.Drawing.Image

    ''' <summary>
    ''' None has a single image, while low, middle, high and directly each come as a small and a
    ''' big variant. A lookup by size finds no small or big None, so it can only use this one
    ''' entry.
    ''' </summary>
    Public Property img_Reminder_Priority_None As Image

    Public Property img_small_Reminder_Priority_low As Image

    Public Property img_big_Reminder_Priority_low As Image

    Public Property img_small_Reminder_Priority_middle As Image

    Public Property img_big_Reminder_Priority_middle As Image

    Public Property img_small_Reminder_Priority_high As Image

    Public Property img_big_Reminder_Priority_high As Image

    Public Property img_small_Reminder_Priority_directly As Image

    Public Property img_big_Reminder_Priority_directly As Image

    ''' <summary>
    ''' Delay, IsReaded and DelayIsOver each exist only as a small and big pair; none has a
    ''' single-size form like Priority_None.
    ''' </summary>
    Public Property img_small_Reminder_RepeateInfo_Delay As Image

    Public Property img_big_Reminder_RepeateInfo_Delay As Image

    Public Property img_small_Reminder_RepeateInfo_IsReaded As Image

    Public Property img_big_Reminder_RepeateInfo_IsReaded As Image

    Public Property img_small_Reminder_RepeateInfo_DelayIsOver As Image

    Public Property img_big_Reminder_RepeateInfo_DelayIsOver As Image

    ''' <summary>
    ''' Positive and Negative each have a foreground and a background colour. If one of a pair
    ''' is left unset it stays Color.Empty, and a control given it shows its inherited colour on
    ''' that side.
    ''' </summary>
    Public Property ReminderForeColor_Positive As System.Drawing.Color

    Public Property ReminderForeColor_Negative As System.Drawing.Color

    Public Property ReminderBackColor_Positive As System.Drawing.Color

    Public Property ReminderBackColor_Negative As System.Drawing.Color

    ''' <summary>
    ''' Five ticket states, each with independent _Small and _Big entries, 5 × 2 = 10 in all.
    ''' Setting one size of a state leaves the other size as Nothing.
    ''' </summary>
    Public Property img_Ticket_State_Opened_Small As Image

    Public Property img_Ticket_State_Open_InternIsWaiting_Small As Image

    Public Property img_Ticket_State_Open_InProcess_Small As Image

    Public Property img_Ticket_State_Closed_Small As Image

    Public Property img_Ticket_State_Closed_Automatic_Small As Image

    Public Property img_Ticket_State_Opened_Big As Image

    Public Property img_Ticket_State_Open_InternIsWaiting_Big As Image

    Public Property img_Ticket_State_Open_InProcess_Big As Image

    Public Property img_Ticket_State_Closed_Big As Image

    Public Property img_Ticket_State_Closed_Automatic_Big As Image

    ''' <summary>
    ''' Intern and Extern exist in one size only, while the send error and send wait images
    ''' exist only as _Big.
    ''' </summary>
    Public Property img_TicketText_Intern As Image

    Public Property img_TicketText_Extern As Image

    Public Property img_TicketText_SendError_Big As Image

    Public Property img_TicketText_SendWait_Big As Image

    Public Property img_SaveDs As System.Drawing.Image

    Public Property img_DeleteDs As System.Drawing.Image

    Public Property img_ReadyDs As System.Drawing.Image

    Public Property img_SearchDs As System.Drawing.Image

    Public Property img_LoadListDs As System.Drawing.Image

    Public Property img_CheckIfRecordExistDs As System.Drawing.Image

    Public Property img_CheckIfRecordDeleteDs As System.Drawing.Image

    Public Property img_Import_New As ImageImportStyle

    Public Property img_Import_Change As ImageImportStyle

    Public Property img_Import_Unchange As ImageImportStyle

    Public Property img_Import_Delete As ImageImportStyle

    Public Property img_Export As ImageImportStyle

    Public Property img_MsgBox_None As Image

    Public Property img_MsgBox_Stop As Image

    Public Property img_MsgBox_Info As Image

    Public Property img_MsgBox_QuestionMark As Image

    Public Property img_MsgBox_ExclamationMark As Image

    Public Property img_Up As ImageStyle

    Public Property img_Down As ImageStyle

    Public Property img_Search_Loading As ImageStyle

    ''' <summary>
    ''' Big Img for Loading
    ''' </summary>
    Public Property img_Search_LoadingLarge As ImageStyle

    ''' <summary>
    ''' Read and unread are two independent entries; neither is derived from the other.
    ''' </summary>
    Public Property img_StatusMessageUnread As Image

    Public Property img_StatusMessageRead As Image

    Public Property img_MessagingMailbox As Image

    Public Property img_MessagingInbox As Image

    Public Property img_MessagingOutbox As Image

    Public Property img_DockPanel_DropDown As Image

    Public Property img_DockPanel_DockToLeft As Image

    Public Property img_DockPanel_DockToRight As Image

    ''' <summary>
    ''' The call images follow one grid. InboundAcd, Inbound, Outbound and Internal each have
    ''' Ringback, Missed, Connected, Connecting and Disconnected, 4 × 5 = 20 entries. Unknown
    ''' and four queue and mailbox entries come before them, giving 25 in all. A new direction
    ''' needs all five states to complete its row.
    ''' </summary>
    Public Property img_Status_Unknown As Image

    Public Property img_Status_ListeningToAcdGreeting As Image

    Public Property img_Status_WaitingInQueue As Image

    Public Property img_Status_ListeningToMailbox As Image

    Public Property img_Status_TalkingToMailbox As Image

    Public Property img_Status_InboundAcdRingback As Image

    Public Property img_Status_InboundAcdMissed As Image

    Public Property img_Status_InboundAcdConnected As Image

    Public Property img_Status_InboundAcdConnecting As Image

    Public Property img_Status_InboundAcdDisconnected As Image

    Public Property img_Status_InboundRingback As Image

    Public Property img_Status_InboundMissed As Image

    Public Property img_Status_InboundConnected As Image

    Public Property img_Status_InboundConnecting As Image

    Public Property img_Status_InboundDisconnected As Image

    Public Property img_Status_OutboundRingback As Image

    Public Property img_Status_OutboundMissed As Image

    Public Property img_Status_OutboundConnected As Image

    Public Property img_Status_OutboundConnecting As Image

    Public Property img_Status_OutboundDisconnected As Image

    Public Property img_Status_InternalRingback As Image

    Public Property img_Status_InternalMissed As Image

    Public Property img_Status_InternalConnected As Image

    Public Property img_Status_InternalConnecting As Image

    Public Property img_Status_InternalDisconnected As Image

    ''' <summary>
    ''' Fourteen agent status colours, each Color.Empty until set. Color is a value type, so
    ''' assigning one to a control copies it, and a later change here does not reach that
    ''' control.
    ''' </summary>
    Public Property StatusColor_CallAgentReady As System.Drawing.Color

    Public Property StatusColor_CallAgentNotReady As System.Drawing.Color

    Public Property StatusColor_CallAgentPause As System.Drawing.Color

    Public Property StatusColor_CallAgentShortPause As System.Drawing.Color

    Public Property StatusColor_CallAgentReworking As System.Drawing.Color

    Public Property StatusColor_CallAgentInbound As System.Drawing.Color

    Public Property StatusColor_CallAgentOutbound As System.Drawing.Color

    Public Property StatusColor_CallAgentInternalInbound As System.Drawing.Color

    Public Property StatusColor_CallAgentInternalOutbound As System.Drawing.Color

    Public Property StatusColor_CallAgentPauseByACD As System.Drawing.Color

    Public Property StatusColor_CallAgentMeetingIntern As System.Drawing.Color

    Public Property StatusColor_CallAgentMeetingExtern As System.Drawing.Color

    Public Property StatusColor_CallAgentOutOfOffice As System.Drawing.Color

    Public Property StatusColor_CallAgentRingback As System.Drawing.Color

    ''' <summary>
    ''' This StateColor_ set uses a different prefix from the StatusColor_ set above. Its four
    ''' states, Unknown, Available, Warning and Unavailable, are separate values not shared with
    ''' that set.
    ''' </summary>
    Public Property StateColor_StateUnknown As System.Drawing.Color

    Public Property StateColor_StateAvailable As System.Drawing.Color

    Public Property StateColor_StateWarning As System.Drawing.Color

    Public Property StateColor_StateUnavailable As System.Drawing.Color

#End Region

#Region " ImageList "

    ''' <summary>
    ''' ImageList_File_Unknown
    ''' </summary>
    Public Property img_Unknown As System.Drawing.Image

    ''' <summary>
    ''' ImageList_Folder
    ''' </summary>
    Public Property img_Folder As System.Drawing.Image

    ''' <summary>
    ''' ImageList_Disk
    ''' </summary>
    Public Property img_Disk As System.Drawing.Image

    ''' <summary>
    ''' ImageList_Drive
    ''' </summary>
    Public Property img_Drive As System.Drawing.Image

    ''' <summary>
    ''' ImageList_DriveNetwork
    ''' </summary>
    Public Property img_DriveNetwork As System.Drawing.Image

    ''' <summary>
    ''' ImageList_DriveCd
    ''' </summary>
    Public Property img_DriveCd As System.Drawing.Image

    ''' <summary>
    ''' ImageList_Ram
    ''' </summary>
    Public Property img_Ram As System.Drawing.Image

    ''' <summary>
    ''' Accept
    ''' </summary>
    Public Property img_Accept As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_File
    ''' </summary>
    Public Property img_File As System.Drawing.Image

    ''' <summary>
    ''' ImageList_MyPicturesFolder
    ''' </summary>
    Public Property img_MyPicturesFolder As System.Drawing.Image

    ''' <summary>
    ''' ImageList_MyMusicFolder
    ''' </summary>
    Public Property img_MyMusicFolder As System.Drawing.Image

    ''' <summary>
    ''' ImageList_MyDocumentsFolder
    ''' </summary>
    Public Property img_MyDocumentsFolder As System.Drawing.Image

    ''' <summary>
    ''' ImageList_MyComputerFolder
    ''' </summary>
    Public Property img_MyComputerFolder As System.Drawing.Image

    ''' <summary>
    ''' ImageList_DesktopFolder
    ''' </summary>
    Public Property img_DesktopFolder As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Unknown
    ''' </summary>
    Public Property img_File_Unknown As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Excel
    ''' </summary>
    Public Property img_File_Excel As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Word
    ''' </summary>
    Public Property img_File_Word As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Acrobat
    ''' </summary>
    Public Property img_File_Acrobat As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Mail
    ''' </summary>
    Public Property img_File_Mail As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Picture
    ''' </summary>
    Public Property img_File_Picture As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Video
    ''' </summary>
    Public Property img_File_Video As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Sound
    ''' </summary>
    Public Property img_File_Sound As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Text
    ''' </summary>
    Public Property img_File_Text As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_RichText
    ''' </summary>
    Public Property img_File_RichText As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_CSV
    ''' </summary>
    Public Property img_File_CSV As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Access
    ''' </summary>
    Public Property img_File_Access As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Archive
    ''' </summary>
    Public Property img_File_Archive As System.Drawing.Image

    ''' <summary>
    ''' ImageList_File_Application
    ''' </summary>
    Public Property img_File_Application As System.Drawing.Image

#End Region

#Region " IconList "

#End Region

#Region " Standard Other Icon List "

    ''' <summary>
    ''' Other Icon List
    ''' </summary>
    Public Property img_status_checked_yes As System.Drawing.Image

    ''' <summary>
    ''' Other Icon List
    ''' </summary>
    Public Property img_status_checked_no As System.Drawing.Image

#End Region

#Region " Icons "

    ''' <summary>
    ''' Icon Import Interface Individual
    ''' </summary>
    Public Property ico_Form_Import_InterfaceIndividual As System.Drawing.Icon

    ''' <summary>
    ''' Icon Export Interface Individual
    ''' </summary>
    Public Property ico_Form_Export_InterfaceIndividual As System.Drawing.Icon

    ''' <summary>
    ''' Icon Import main Address
    ''' </summary>
    Public Property ico_Form_Import_MainAddress As System.Drawing.Icon

    ''' <summary>
    ''' Icon Import Bank
    ''' </summary>
    Public Property ico_Form_Import_Bank As System.Drawing.Icon

    ''' <summary>
    ''' Icon Import Zolltarif Nummer
    ''' </summary>
    Public Property ico_Form_Import_CustomsTariffNumber As System.Drawing.Icon

    ''' <summary>
    ''' Icon Import fas Account
    ''' </summary>
    Public Property ico_Form_Import_FAS_Account As System.Drawing.Icon

    ''' <summary>
    ''' Icon Import fas DebitorAdjustment
    ''' </summary>
    Public Property ico_Form_Import_FAS_DebitorAdjustment As System.Drawing.Icon

    ''' <summary>
    ''' Icon Import Postcode City
    ''' </summary>
    Public Property ico_Form_Import_PostCodeCity As System.Drawing.Icon

    ''' <summary>
    ''' Icon Import Postcode Street
    ''' </summary>
    Public Property ico_Form_Import_PostCodeStreet As System.Drawing.Icon

    ''' <summary>
    ''' Icon Control Billing
    ''' </summary>
    Public Property ico_Form_Control_Billing As System.Drawing.Icon

    ''' <summary>
    ''' Icon Control Incoming Payments
    ''' </summary>
    Public Property ico_Form_Control_IncomingPayments As System.Drawing.Icon

#End Region

#Region " Form Change Buttons "

    ''' <summary>
    ''' Despite the ico_ prefix these are Image, not Icon, so they fit a button's Image property
    ''' but cannot be assigned to Form.Icon. Minimize, Maximize, Shrink and Close each have
    ''' Normal, Hover and Clicked, 4 × 3 = 12 entries. A style that sets only Normal leaves
    ''' Hover and Clicked as Nothing.
    ''' </summary>
    Public Property ico_Form_Change_Minimize_Normal As System.Drawing.Image

    Public Property ico_Form_Change_Minimize_Hover As System.Drawing.Image

    Public Property ico_Form_Change_Minimize_Clicked As System.Drawing.Image

    Public Property ico_Form_Change_Maximize_Normal As System.Drawing.Image

    Public Property ico_Form_Change_Maximize_Hover As System.Drawing.Image

    Public Property ico_Form_Change_Maximize_Clicked As System.Drawing.Image

    Public Property ico_Form_Change_Shrink_Normal As System.Drawing.Image

    Public Property ico_Form_Change_Shrink_Hover As System.Drawing.Image

    Public Property ico_Form_Change_Shrink_Clicked As System.Drawing.Image

    Public Property ico_Form_Change_Close_Normal As System.Drawing.Image

    Public Property ico_Form_Change_Close_Hover As System.Drawing.Image

    Public Property ico_Form_Change_Close_Clicked As System.Drawing.Image

#End Region

#Region " Execute Buttons "

    ''' <summary>
    ''' Add has a general image plus one per communication kind, Phone, Handy, Fax, Mail and
    ''' Internet, the same kinds as the img_CommunicationGroup_ entries. A per-kind entry left
    ''' unset does not fall back to img_Execute_Add in this class.
    ''' </summary>
    Public Property img_Execute_Delete As System.Drawing.Image

    Public Property img_Execute_Add As System.Drawing.Image

    Public Property img_Execute_Add_Phone As System.Drawing.Image

    Public Property img_Execute_Add_Handy As System.Drawing.Image

    Public Property img_Execute_Add_Fax As System.Drawing.Image

    Public Property img_Execute_Add_Mail As System.Drawing.Image

    Public Property img_Execute_Add_Internet As System.Drawing.Image

    Public Property img_Execute_Edit As System.Drawing.Image

    Public Property img_Execute_Standard As System.Drawing.Image

    Public Property img_Execute_Copy As System.Drawing.Image

#End Region

#Region " PaperClick "

    ''' <summary>
    ''' Paper click on document
    ''' </summary>
    Public Property Img_PaperClick As System.Drawing.Image

#End Region

#Region " Notification "

    ''' <summary>
    ''' Favorite has a base image and two type images instead of the None, Active and Inactive
    ''' triple used by the groups below.
    ''' </summary>
    Public Property Img_Notification_Favorite As System.Drawing.Image
    Public Property Img_Notification_Favorite_Type_Generic As System.Drawing.Image
    Public Property Img_Notification_Favorite_Type_Select As System.Drawing.Image

    ''' <summary>
    ''' Each group from here has None, Active and Inactive. The three sync groups further down
    ''' also have ChangesDetected and Error.
    ''' </summary>
    Public Property Img_Notification_Messages_None As System.Drawing.Image
    Public Property Img_Notification_Messages_Active As System.Drawing.Image
    Public Property Img_Notification_Messages_Inactive As System.Drawing.Image

    Public Property Img_Notification_KanBan_None As System.Drawing.Image
    Public Property Img_Notification_KanBan_Active As System.Drawing.Image
    Public Property Img_Notification_KanBan_Inactive As System.Drawing.Image

    Public Property Img_Notification_Calendar_None As System.Drawing.Image
    Public Property Img_Notification_Calendar_Active As System.Drawing.Image
    Public Property Img_Notification_Calendar_Inactive As System.Drawing.Image

    Public Property Img_Notification_Phone_None As System.Drawing.Image
    Public Property Img_Notification_Phone_Active As System.Drawing.Image
    Public Property Img_Notification_Phone_Inactive As System.Drawing.Image

    ''' <summary>
    ''' IMAP_EDI is a single group with one triple; there are no separate IMAP and EDI images.
    ''' </summary>
    Public Property Img_Notification_IMAP_EDI_None As System.Drawing.Image
    Public Property Img_Notification_IMAP_EDI_Active As System.Drawing.Image
    Public Property Img_Notification_IMAP_EDI_Inactive As System.Drawing.Image

    Public Property Img_Notification_Mailbox_None As System.Drawing.Image
    Public Property Img_Notification_Mailbox_Active As System.Drawing.Image
    Public Property Img_Notification_Mailbox_Inactive As System.Drawing.Image

    Public Property Img_Notification_Shop_None As System.Drawing.Image
    Public Property Img_Notification_Shop_Active As System.Drawing.Image
    Public Property Img_Notification_Shop_Inactive As System.Drawing.Image

    Public Property Img_Notification_Update_None As System.Drawing.Image
    Public Property Img_Notification_Update_Active As System.Drawing.Image
    Public Property Img_Notification_Update_Inactive As System.Drawing.Image

    ''' <summary>
    ''' OfficeSync, WordSync and ExcelSync each carry five states, 3 × 5 = 15 entries, and share
    ''' no values with each other.
    ''' </summary>
    Public Property Img_Notification_OfficeSync_None As System.Drawing.Image
    Public Property Img_Notification_OfficeSync_Active As System.Drawing.Image
    Public Property Img_Notification_OfficeSync_Inactive As System.Drawing.Image
    Public Property Img_Notification_OfficeSync_ChangesDetected As System.Drawing.Image
    Public Property Img_Notification_OfficeSync_Error As System.Drawing.Image

    Public Property Img_Notification_WordSync_None As System.Drawing.Image
    Public Property Img_Notification_WordSync_Active As System.Drawing.Image
    Public Property Img_Notification_WordSync_Inactive As System.Drawing.Image
    Public Property Img_Notification_WordSync_ChangesDetected As System.Drawing.Image
    Public Property Img_Notification_WordSync_Error As System.Drawing.Image

    Public Property Img_Notification_ExcelSync_None As System.Drawing.Image
    Public Property Img_Notification_ExcelSync_Active As System.Drawing.Image
    Public Property Img_Notification_ExcelSync_Inactive As System.Drawing.Image
    Public Property Img_Notification_ExcelSync_ChangesDetected As System.Drawing.Image
    Public Property Img_Notification_ExcelSync_Error As System.Drawing.Image

    Public Property Img_Notification_Overlay_Search As System.Drawing.Image
    Public Property Img_Notification_Overlay_Refresh As System.Drawing.Image
    Public Property Img_Notification_Overlay_Warning As System.Drawing.Image
    Public Property Img_Notification_Overlay_Error As System.Drawing.Image

#End Region

#Region " Office Synchronisation "

    ''' <summary>
    ''' Insert, Delete and Update each come in two directions, InPortale and InOffice.
    ''' DeleteFromHardDisk has no such pair.
    ''' </summary>
    Public Property Img_OfficeSync_Working As System.Drawing.Image

    Public Property Img_OfficeSync_DoNothing As System.Drawing.Image

    Public Property Img_OfficeSync_InsertInPortale As System.Drawing.Image

    Public Property Img_OfficeSync_InsertInOffice As System.Drawing.Image

    Public Property Img_OfficeSync_DeleteInPortale As System.Drawing.Image

    Public Property Img_OfficeSync_DeleteInOffice As System.Drawing.Image

    Public Property Img_OfficeSync_UpdateInPortale As System.Drawing.Image

    Public Property Img_OfficeSync_UpdateInOffice As System.Drawing.Image

    Public Property Img_OfficeSync_DeleteFromHardDisk As System.Drawing.Image

    Public Property Img_OfficeSync_ItemIdentical As System.Drawing.Image

    Public Property Img_OfficeSync_ItemDiffers As System.Drawing.Image

#End Region

#Region " Dashboard "

    ''' <summary>
    ''' Pin and Unpin are separate entries. If only one is set, the other state shows no image.
    ''' </summary>
    Public Property Img_Dashboard_Pin As System.Drawing.Image

    Public Property Img_Dashboard_Unpin As System.Drawing.Image

    Public Property Img_Dashboard_Refresh As System.Drawing.Image

    Public Property Img_Dashboard_Edit As System.Drawing.Image

    Public Property Img_Dashboard_NoImageAvailable As System.Drawing.Image

#End Region

#Region " Single Info "

    ''' <summary>
    ''' Img_ and img_ prefixes are mixed here and across the class. Visual Basic names are not
    ''' case-sensitive, so Img_X and img_X would clash, and a new entry must differ from every
    ''' existing one in more than letter case.
    ''' </summary>
    Public Property Img_SingelInfo_LastBillRunning As System.Drawing.Image

    Public Property Img_SingelInfo_LastBookingFromIncoming As System.Drawing.Image

    ''' <summary>
    ''' Single info img last dunning
    ''' </summary>
    Public Property img_SingelInfo_LastDunning As System.Drawing.Image

    ''' <summary>
    ''' Single info img last SEPA creating
    ''' </summary>
    Public Property img_SingelInfo_LastSepaCreating As System.Drawing.Image

    Public Property img_SingelInfo_None As System.Drawing.Image

#End Region

#Region " Shop Editor "

    Public Property Img_ShopEditor_TypeUnknown As System.Drawing.Image

    Public Property Img_ShopEditor_TypeText As System.Drawing.Image

    Public Property Img_ShopEditor_TypeImage As System.Drawing.Image

    Public Property img_ShopEditor_Preview As System.Drawing.Image

    Public Property img_ShopEditor_TypeOffer As System.Drawing.Image

    Public Property img_ShopEditor_TypeOfferWithBorder As System.Drawing.Image

    Public Property Img_ShopEditor_ShoppingBasket As System.Drawing.Image

#End Region

#Region " Briefcase and other "

    ''' <summary>
    ''' Paper click on mailattachment, display attachment from ticket insert,...
    ''' </summary>
    Public Property img_BriefcaseMailattachment As System.Drawing.Image

#End Region

#Region " EDI State "

    ''' <summary>
    ''' The suffixes are ISO 3166-1 alpha-2 country codes, so Great Britain is GB and
    ''' Switzerland CH. The list is ordered by the German country names, not by code, which is
    ''' why AT comes after NO.
    ''' </summary>
    Public Property img_EDI_State_BE As System.Drawing.Image

    Public Property img_EDI_State_BG As System.Drawing.Image

    Public Property img_EDI_State_DK As System.Drawing.Image

    Public Property img_EDI_State_DE As System.Drawing.Image

    Public Property img_EDI_State_FI As System.Drawing.Image

    Public Property img_EDI_State_FR As System.Drawing.Image

    Public Property img_EDI_State_GR As System.Drawing.Image

    Public Property img_EDI_State_GB As System.Drawing.Image

    Public Property img_EDI_State_IE As System.Drawing.Image

    Public Property img_EDI_State_IT As System.Drawing.Image

    Public Property img_EDI_State_CA As System.Drawing.Image

    Public Property img_EDI_State_LU As System.Drawing.Image

    Public Property img_EDI_State_NL As System.Drawing.Image

    Public Property img_EDI_State_NO As System.Drawing.Image

    Public Property img_EDI_State_AT As System.Drawing.Image

    Public Property img_EDI_State_PT As System.Drawing.Image

    Public Property img_EDI_State_SE As System.Drawing.Image

    Public Property img_EDI_State_CH As System.Drawing.Image

    Public Property img_EDI_State_ES As System.Drawing.Image

    Public Property img_EDI_State_TR As System.Drawing.Image

#End Region

#Region " Telefonie "

    ''' <summary>
    ''' Inbound and Outbound only; unlike the call status images there is no Internal entry
    ''' here.
    ''' </summary>
    Public Property Img_Phone_ErrorImage As System.Drawing.Image

    Public Property Img_Phone_Inbound As System.Drawing.Image

    Public Property Img_Phone_Outbound As System.Drawing.Image

#End Region

#Region " Filter Selection "

    ''' <summary>
    ''' The container background has one colour for a selected item and one for an unselected
    ''' item, separate from the item colours below.
    ''' </summary>
    Public Property FilterSelection_ContainerBackground_ItemSelected As System.Drawing.Color

    Public Property FilterSelection_ContainerBackground_ItemUnselected As System.Drawing.Color

    ''' <summary>
    ''' Item colours come in background and foreground pairs for Hover, Selected,
    ''' NormalItemSelected and NormalItemUnselected, 4 pairs in all. An unset half of a pair
    ''' stays Color.Empty.
    ''' </summary>
    Public Property FilterSelection_ItemBackground_Hover As System.Drawing.Color

    Public Property FilterSelection_ItemForeground_Hover As System.Drawing.Color

    Public Property FilterSelection_ItemBackground_Selected As System.Drawing.Color

    Public Property FilterSelection_ItemForeground_Selected As System.Drawing.Color

    Public Property FilterSelection_ItemBackground_NormalItemSelected As System.Drawing.Color

    Public Property FilterSelection_ItemForeground_NormalItemSelected As System.Drawing.Color

    Public Property FilterSelection_ItemBackground_NormalItemUnselected As System.Drawing.Color

    Public Property FilterSelection_ItemForeground_NormalItemUnselected As System.Drawing.Color

    ''' <summary>
    ''' Font is a disposable reference, and this property keeps the object passed in, so
    ''' disposing it elsewhere leaves this entry holding a disposed font. It starts as Nothing,
    ''' and assigning Nothing to a control's Font makes the control take its parent's font.
    ''' </summary>
    Public Property FilterSelection_FontNormal As System.Drawing.Font

    ''' <summary>
    ''' FilterInactive, FilterActiveNormal and FilterActiveNegate are three independent states;
    ''' Negate is not derived from Normal.
    ''' </summary>
    Public Property FilterSelection_DynamicIcon As System.Drawing.Image

    Public Property FilterSelection_FilterInactive As System.Drawing.Image

    Public Property FilterSelection_FilterActiveNormal As System.Drawing.Image

    Public Property FilterSelection_FilterActiveNegate As System.Drawing.Image

    ''' <summary>
    ''' One icon per filter kind, each named with its CS part kept, plus a Generic entry. A
    ''' filter without its own entry here has no image of its own in this class.
    ''' </summary>
    Public Property FilterSelection_IconActive_Generic As Image

    Public Property FilterSelection_IconActive_CSAddressCharacter As Image

    Public Property FilterSelection_IconActive_CSAgent As Image

    Public Property FilterSelection_IconActive_CSAssociation As Image

    Public Property FilterSelection_IconActive_CSObject As Image

    Public Property FilterSelection_IconActive_CSBillFilterRunningProcessing As Image

    Public Property FilterSelection_IconActive_CSBonusBoilerPlate As Image

    Public Property FilterSelection_IconActive_CSStock As Image

    Public Property FilterSelection_IconActive_CSCommunicationType As Image

    Public Property FilterSelection_IconActive_CSCommunicationGroup As Image

    Public Property FilterSelection_IconActive_CSCorporationForm As Image

    Public Property FilterSelection_IconActive_CSContactPersonType As Image

    Public Property FilterSelection_IconActive_CSDepartment As Image

    Public Property FilterSelection_IconActive_CSFunction As Image

    Public Property FilterSelection_IconActive_CSDeliveryCondition As Image

    Public Property FilterSelection_IconActive_CSDeliveryFilterRunningProcessing As Image

    Public Property FilterSelection_IconActive_CSDispatch As Image

    Public Property FilterSelection_IconActive_CSDistributor As Image

    Public Property FilterSelection_IconActive_CSDocumentNote As Image

    Public Property FilterSelection_IconActive_CSDocumentPayedState As Image

    Public Property FilterSelection_IconActive_CSDocumentType As Image

    Public Property FilterSelection_IconActive_CSDunningLetter As Image

    Public Property FilterSelection_IconActive_CSEventType As Image

    Public Property FilterSelection_IconActive_CSFederalState As Image

    Public Property FilterSelection_IconActive_CSDocumentSource As Image

    Public Property FilterSelection_IconActive_CSGroup As Image

    ''' <summary>
    ''' Lock icon filter
    ''' </summary>
    Public Property FilterSelection_IconActive_CSLock As Image

    ''' <summary>
    ''' Ende Icon
    ''' </summary>
    Public Property FilterSelection_IconActive_CSEnd As Image

    ''' <summary>
    ''' MainType Icon
    ''' </summary>
    Public Property FilterSelection_IconActive_CSMainType As Image

    Public Property FilterSelection_IconActive_CSMaterialGroup As Image

    Public Property FilterSelection_IconActive_CSOfferFilterRunningProcessing As Image

    Public Property FilterSelection_IconActive_CSOrderFilterRunningProcessing As Image

    Public Property FilterSelection_IconActive_CSPaymentCharacter As Image

    Public Property FilterSelection_IconActive_CSPaymentPractice As Image

    Public Property FilterSelection_IconActive_CSPrintState As Image

    Public Property FilterSelection_IconActive_CSProductType As Image

    Public Property FilterSelection_IconActive_CSProject As Image

    Public Property FilterSelection_IconActive_CSReminderAdministrator As Image

    Public Property FilterSelection_IconActive_CSReminderIdentifier As Image

    Public Property FilterSelection_IconActive_CSSalutation As Image

    Public Property FilterSelection_IconActive_CSSaison As Image

    Public Property FilterSelection_IconActive_CSSelection As Image

    Public Property FilterSelection_IconActive_CSShopDocumentSeen As Image

    Public Property FilterSelection_IconActive_CSState As Image

    Public Property FilterSelection_IconActive_CSStatisticCharacter As Image

    Public Property FilterSelection_IconActive_CSTour As Image

    Public Property FilterSelection_IconActive_CSTrade As Image

    Public Property FilterSelection_IconActive_CSUser As Image

    Public Property FilterSelection_IconActive_CSYear As Image

    Public Property FilterSelection_IconActive_CSStartsWithString As Image

    Public Property FilterSelection_IconActive_CSShop As Image

    Public Property FilterSelection_IconActive_CSComplete As Image

    Public Property FilterSelection_IconActive_CSTicketType As Image

    Public Property FilterSelection_IconActive_CSCashRegister As Image

    Public Property FilterSelection_IconActive_CSArticleBookingType As Image

    Public Property FilterSelection_IconActive_CSCostCentre As Image

    Public Property FilterSelection_IconActive_CSPostCodeCounties As Image

    Public Property FilterSelection_IconActive_CSPostCodeGovernmentDistrict As Image

    Public Property FilterSelection_IconActive_CSMainStatus As Image

#End Region

#Region "Bing Map Standard Icons"

    ''' <summary>
    ''' Left and SharpLeft, and Right and SharpRight, are separate entries; a sharp turn does
    ''' not reuse the plain image here.
    ''' </summary>
    Public Property Map_Start As System.Drawing.Image

    Public Property Map_Finish As System.Drawing.Image

    Public Property Map_Forward As System.Drawing.Image

    Public Property Map_Left As System.Drawing.Image

    Public Property Map_SharpLeft As System.Drawing.Image

    Public Property Map_Right As System.Drawing.Image

    Public Property Map_SharpRight As System.Drawing.Image

    Public Property Map_Roundabout As System.Drawing.Image

    Public Property Map_Uturn As System.Drawing.Image

    ''' <summary>
    ''' Only five numbered points exist, Map_Point01 to Map_Point05, with two-digit suffixes. A
    ''' sixth point has no entry in this class.
    ''' </summary>
    Public Property Map_Point01 As System.Drawing.Image

    Public Property Map_Point02 As System.Drawing.Image

    Public Property Map_Point03 As System.Drawing.Image

    Public Property Map_Point04 As System.Drawing.Image

    Public Property Map_Point05 As System.Drawing.Image

    Public Property Map_Warning As System.Drawing.Image

#End Region

#Region "Restore"

    ''' <summary>
    ''' Group, Entry, Base, Loading and Selected are independent images; each left unset reads
    ''' as Nothing.
    ''' </summary>
    Public Property img_Restore_TreeViewGroup As System.Drawing.Image

    Public Property img_Restore_TreeViewEntry As System.Drawing.Image

    Public Property img_Restore_TreeViewBase As System.Drawing.Image

    Public Property img_Restore_TreeViewLoading As System.Drawing.Image

    Public Property img_Restore_TreeViewSelected As System.Drawing.Image

#End Region

#Region " Other "

    Public Property img_AuthorityNone As System.Drawing.Image

    ''' <summary>
    ''' Zeigt alle Tooltips an
    ''' </summary>
    Public Property ToolTipShow As Boolean

#End Region

End Class
