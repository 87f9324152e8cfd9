Partial Public Class LanguageOptions
  Implements iLanguage_KanBan







  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Organisation-Rechtlich - Ladenzeile Kategorie' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Organisation-Rechtlich - Ebay Kategorie' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_EbayCategory() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_OrganisationLegitimate_EbayCategory
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_OrganisationLegitimate_EbayCategory = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben - Land' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault_State() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault_State
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault_State = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben - Bundesland' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault_FederalState() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault_FederalState
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault_FederalState = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben - Sprache' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault_Language() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault_Language
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault_Language = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben - Währung' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault_Currency() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault_Currency
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault_Currency = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben - Ort' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault_PostCodeCity() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault_PostCodeCity
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault_PostCodeCity = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben - Straße' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault_PostCodeStreet() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault_PostCodeStreet
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault_PostCodeStreet = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben - Kreditinstitut' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault_Bank() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault_Bank
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault_Bank = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben - Landkreis' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault_PostCodeCounties() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault_PostCodeCounties
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault_PostCodeCounties = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Geo-Vorgaben - Regierungsbezirk' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Vorlagen' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Templates() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Templates
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Templates = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Vorlagen - Mail' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Templates_Mail() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Templates_Mail
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Templates_Mail = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Vorlagen - Ereignis' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Templates_Event() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Templates_Event
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Templates_Event = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Vorlagen - Wiedervorlage' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Templates_Reminder() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Templates_Reminder
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Templates_Reminder = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Vorlagen - Memo' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Templates_Memo() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Templates_Memo
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Templates_Memo = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - Telefonie' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Cti() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Cti
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Cti = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - CTI - VoIP-Anschluss' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Cti_VoIP_Connection() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Cti_VoIP_Connection
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Cti_VoIP_Connection = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - CTI - VoIP-Konto' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Cti_VoIP_Account() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Cti_VoIP_Account
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Cti_VoIP_Account = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - CTI - VoIP-Telefonkonfiguration' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Cti_VoIP_PhoneConfig() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Cti_VoIP_PhoneConfig
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Cti_VoIP_PhoneConfig = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - CTI - Audio-Dateien' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Cti_Soundfile() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Cti_Soundfile
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Cti_Soundfile = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - CTI - Sondertag' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Cti_Holiday() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Cti_Holiday
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Cti_Holiday = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - CTI - Gruppe' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Cti_Group() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Cti_Group
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Cti_Group = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Konstanten - CTI - Vermittlung' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_Constant_Cti_Redirection() As Menu
    Get
      Return Me._mnu_BaseSetting_Constant_Cti_Redirection
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_Constant_Cti_Redirection = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - " &
                                     "Einstellungen - Vorabspeicherung der Benutzer-Einstellungen' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_BaseSetting_ConstantSave() As Menu
    Get
      Return Me._mnu_BaseSetting_ConstantSave
    End Get
    Set(ByVal value As Menu)
      Me._mnu_BaseSetting_ConstantSave = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System() As Menu
    Get
      Return Me._mnu_System
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken)' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control() As Menu
    Get
      Return Me._mnu_System_Control
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Automatische Rechnungserstellung" &
                                     " aus hinterlegten VertragsDaten' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_Billing() As Menu
    Get
      Return Me._mnu_System_Control_Billing
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_Billing = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - SEPA Zahlungseingang/Zahlungsausga" &
                                     "ng' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_IncomingPayments() As Menu
    Get
      Return Me._mnu_System_Control_IncomingPayments
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_IncomingPayments = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Erstellen von SEPA-Dateien' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_IncomingPayments_SEPA() As Menu
    Get
      Return Me._mnu_System_Control_IncomingPayments_SEPA
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_IncomingPayments_SEPA = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Erstellen von SEPA-Dateien durch v" &
                                     "orgemerkte Belege' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_IncomingPayments_Reserve_SEPA() As Menu
    Get
      Return Me._mnu_System_Control_IncomingPayments_Reserve_SEPA
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_IncomingPayments_Reserve_SEPA = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Bearbeitung erstellter SEPA-Datei" &
                                     "en' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_IncomingPayments_SEPA_Edit() As Menu
    Get
      Return Me._mnu_System_Control_IncomingPayments_SEPA_Edit
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_IncomingPayments_SEPA_Edit = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Import von Zahlungseingängen (Spa" &
                                     "rkasse Programm: sFirm)' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_IncomingPayments_Import_sFirm() As Menu
    Get
      Return Me._mnu_System_Control_IncomingPayments_Import_sFirm
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_IncomingPayments_Import_sFirm = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Import von Zahlungseingängen (Vol" &
                                     "ksbank Programm: ProfiCash)' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_IncomingPayments_Import_ProfiCash() As Menu
    Get
      Return Me._mnu_System_Control_IncomingPayments_Import_ProfiCash
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_IncomingPayments_Import_ProfiCash = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Import von Zahlungseingängen (DAT" &
                                     "EV)' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_IncomingPayments_Import_DATEV() As Menu
    Get
      Return Me._mnu_System_Control_IncomingPayments_Import_DATEV
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_IncomingPayments_Import_DATEV = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Individual-Import von Zahlungsein" &
                                     "gängen (DATEV)' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_IncomingPayments_Import_SyviBex() As Menu
    Get
      Return Me._mnu_System_Control_IncomingPayments_Import_SyviBex
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_IncomingPayments_Import_SyviBex = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Verwaltungsablauf' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_Management() As Menu
    Get
      Return Me._mnu_System_Control_Management
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_Management = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Mahnlauf' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_Dunning() As Menu
    Get
      Return Me._mnu_System_Control_Dunning
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_Dunning = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Steuerung (Automatiken) - Rechnungs- und Gutschriftversand'" &
                                     " an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Control_Invoicing() As Menu
    Get
      Return Me._mnu_System_Control_Invoicing
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_Control_Invoicing = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Bearbeitung (Fortlaufend)' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_RunningProcessing() As Menu
    Get
      Return Me._mnu_System_RunningProcessing
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_RunningProcessing = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Bearbeitung (Fortlaufend) - HV-Rechnungen verbuchen' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_RunningProcessing_AgencyMarkBillAsPayed() As Menu
    Get
      Return Me._mnu_System_RunningProcessing_AgencyMarkBillAsPayed
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_RunningProcessing_AgencyMarkBillAsPayed = value
    End Set
  End Property
  <System.ComponentModel.Category("Global_Menu")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Sy" &
                                     "stem - Bearbeitung (Fortlaufend) - Belegverarbeitung' an.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_RunningProcessing_Documents() As Menu
    Get
      Return Me._mnu_System_RunningProcessing_Documents
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_RunningProcessing_Documents = value
    End Set
  End Property

  Public Overridable Property mnu_System_RunningProcessing_IncomingPayments() As Menu
    Get
      Return Me._mnu_System_RunningProcessing_IncomingPayments
    End Get
    Set(ByVal value As Menu)
      Me._mnu_System_RunningProcessing_IncomingPayments = value
    End Set
  End Property
End Class
