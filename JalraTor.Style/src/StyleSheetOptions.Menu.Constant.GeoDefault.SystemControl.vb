Partial Public Class StyleSheetOptions
    ' Backing fields of the properties below.
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo As Image
    ''' <summary>
    ''' These fields are declared without initializers, so each one is Nothing until a setter or
    ''' other code in this partial class assigns it. They are Private, but every partial file of
    ''' StyleSheetOptions can still reach them and write them directly, bypassing the property
    ''' setters. This first run backs the 'Organisation-Rechtlich' entries and follows the same
    ''' order as their properties further down.
    ''' </summary>
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_CorporationForm As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_Imprint As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_ContactInfo As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_SupportInfo As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_DispatchInfo As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_Text As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_Image As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory As Image
    Private _img_menu_BaseSetting_Constant_OrganisationLegitimate_EbayCategory As Image
    ''' <summary>
    ''' This field and the nine after it back the 'Geo-Vorgaben' entries. The Descriptions of the
    ''' nine child properties all begin with the menu path of this parent entry and add one more
    ''' step.
    ''' </summary>
    Private _img_menu_BaseSetting_Constant_GeoDefault As Image
    Private _img_menu_BaseSetting_Constant_GeoDefault_State As Image
    Private _img_menu_BaseSetting_Constant_GeoDefault_FederalState As Image
    Private _img_menu_BaseSetting_Constant_GeoDefault_Language As Image
    Private _img_menu_BaseSetting_Constant_GeoDefault_Currency As Image
    Private _img_menu_BaseSetting_Constant_GeoDefault_PostCodeCity As Image
    Private _img_menu_BaseSetting_Constant_GeoDefault_PostCodeStreet As Image
    Private _img_menu_BaseSetting_Constant_GeoDefault_Bank As Image
    Private _img_menu_BaseSetting_Constant_GeoDefault_PostCodeCounties As Image
    Private _img_menu_BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict As Image
    ''' <summary>
    ''' This field and the four after it back the 'Vorlagen' entries: the parent image followed by
    ''' one image each for E-Mail, Ereignis, Wiedervorlage and Memo.
    ''' </summary>
    Private _img_menu_BaseSetting_Constant_Templates As Image
    Private _img_menu_BaseSetting_Constant_Templates_Mail As Image
    Private _img_menu_BaseSetting_Constant_Templates_Event As Image
    Private _img_menu_BaseSetting_Constant_Templates_Reminder As Image
    Private _img_menu_BaseSetting_Constant_Templates_Memo As Image
    ''' <summary>
    ''' This field and the seven after it back the 'C.T.I' entries. Three of the child fields share
    ''' the VoIP_ infix, and the other four sit directly under Cti.
    ''' </summary>
    Private _img_menu_BaseSetting_Constant_Cti As Image
    Private _img_menu_BaseSetting_Constant_Cti_VoIP_Connection As Image
    Private _img_menu_BaseSetting_Constant_Cti_VoIP_Account As Image
    Private _img_menu_BaseSetting_Constant_Cti_VoIP_PhoneConfig As Image
    Private _img_menu_BaseSetting_Constant_Cti_Soundfile As Image
    Private _img_menu_BaseSetting_Constant_Cti_Holiday As Image
    Private _img_menu_BaseSetting_Constant_Cti_Group As Image
    Private _img_menu_BaseSetting_Constant_Cti_Redirection As Image
    ''' <summary>
    ''' Unlike the fields above it, its property's Description places the entry directly under
    ''' 'Einstellungen' and not under 'Konstanten'. Its menu position therefore cannot be read from
    ''' the shared BaseSetting_Constant prefix.
    ''' </summary>
    Private _img_menu_BaseSetting_ConstantSave As Image
    ''' <summary>
    ''' The System_Control fields are not contiguous. Billing and the four IncomingPayments fields
    ''' come first, the four Document fields follow, and Management, Dunning and Invoicing come
    ''' after those, matching the property order below.
    ''' </summary>
    Private _img_menu_System_Control_Billing As Image
    Private _img_menu_System_Control_IncomingPayments As Image
    Private _img_menu_System_Control_IncomingPayments_SEPA As Image
    Private _img_menu_System_Control_IncomingPayments_SEPA_Edit As Image
    Private _img_menu_System_Control_IncomingPayments_Import As Image
    ''' <summary>
    ''' These four fields are declared between the IncomingPayments and Management fields. Their
    ''' properties' Descriptions name an action on a credit note ('Gutschrift') instead of a menu
    ''' path.
    ''' </summary>
    Private _img_menu_DocumentRelease As Image
    Private _img_menu_DocumentReleaseTakingBack As Image
    Private _img_menu_DocumentReserve As Image
    Private _img_menu_DocumentReserveTakingBack As Image
    Private _img_menu_System_Control_Management As Image
    Private _img_menu_System_Control_Dunning As Image
    Private _img_menu_System_Control_Invoicing As Image
    ''' <summary>
    ''' These last two fields back properties whose Descriptions give only 'System'. Their names
    ''' carry RunningProcessing rather than Control.
    ''' </summary>
    Private _img_menu_System_RunningProcessing_AgencyMarkBillAsPayed As Image
    Private _img_menu_System_RunningProcessing_Documents As Image
    ' 1505
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Datenschutz-Info' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo As Image
        Get
            ' Every property in this file carries Category "Menu", so a PropertyGrid lists them
            ' together in one group. The German Description text appears in the grid's help pane
            ' when the property is selected. The getter returns the stored reference itself, so
            ' every caller shares one Image instance with the style sheet. There is no fallback
            ' image, so an entry that was never assigned yields whatever the field holds.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo
        End Get
        Set(value As Image)
            ' The 16x16 size is only a request in the Description; this setter stores an image of
            ' any size, or Nothing, unchanged. Only the reference is stored, so later changes to
            ' the Image object, or its disposal by the caller, show up through the getter as well.
            ' The image that was replaced is not disposed here.
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo = value
        End Set
    End Property
    ' 1506
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Geschäftsform' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_CorporationForm As Image
        Get
            ' The same pass-through applies to every accessor below. Any check on the image, such
            ' as size or null, would have to be added to each setter separately.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_CorporationForm
        End Get
        Set(value As Image)
            ' The setter raises no change event and calls nothing else. Code that has already read
            ' the old image keeps using it until it reads the getter again.
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_CorporationForm = value
        End Set
    End Property
    ' 1507
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Impressum' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_Imprint As Image
        Get
            ' No DisplayName attribute is applied, so a PropertyGrid labels this entry with the
            ' property name itself. Renaming the property changes the label the user sees as well
            ' as every call site.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_Imprint
        End Get
        Set(value As Image)
            ' Assigning one Image to this property and to another stores the same instance twice.
            ' Disposing it through either name affects both menu entries.
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_Imprint = value
        End Set
    End Property
    ' 1508
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Kontakt-Info' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_ContactInfo As Image
        Get
            ' Two reads with no set in between return the same reference. A caller can compare
            ' with Is to tell whether the image has been replaced since its last read.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_ContactInfo
        End Get
        Set(value As Image)
            ' Nothing is accepted and clears the entry. The next read of the getter then returns
            ' Nothing, so consumers have to handle an empty image for this menu entry.
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_ContactInfo = value
        End Set
    End Property
    ' 1509
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Support-Info' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_SupportInfo As Image
        Get
            ' The getter has no side effects. A PropertyGrid may read it as often as it redraws
            ' without changing any state.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_SupportInfo
        End Get
        Set(value As Image)
            ' No lock guards the field. Reference assignment is atomic in .NET, so a reader on
            ' another thread gets either the previous or the new reference. Keeping several
            ' entries consistent when they must change together is left to the caller.
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_SupportInfo = value
        End Set
    End Property
    ' 1510
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Widerrufsrecht' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal As Image
        Get
            ' In its default categorized view, a PropertyGrid sorts properties alphabetically
            ' inside the 'Menu' group, so declaration order here does not decide display order.
            ' For example, CorporationForm is listed before PrivacyInfo even though it is declared
            ' after it.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal
        End Get
        Set(value As Image)
            ' The new value is not compared with the current one. Assigning the image that is
            ' already stored simply overwrites the field with the same reference, and nothing else
            ' happens.
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal = value
        End Set
    End Property
    ' 1511
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Versand-Info' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_DispatchInfo As Image
        Get
            ' To add a similar entry, add a private field, a property like this one and both
            ' attributes. The Category text must match "Menu" exactly; otherwise a PropertyGrid
            ' opens a separate group for it.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_DispatchInfo
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_DispatchInfo = value
        End Set
    End Property
    ' 1512
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Texte' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_Text As Image
        Get
            ' Neither Browsable nor ReadOnly is applied, so this entry appears in a PropertyGrid
            ' and can be edited there like every other property in this file.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_Text
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_Text = value
        End Set
    End Property
    ' 1513
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Bilder' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_Image As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_Image
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_Image = value
        End Set
    End Property
    ' 1514
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Vorlage Shop-Startseite' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate As Image
        Get
            ' The Description text is a plain string literal. Editing it changes only the help
            ' text shown in the grid, not the stored image or how the property behaves.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate = value
        End Set
    End Property
    ' 1515
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Google Kategorie' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory As Image
        Get
            ' The attributes are written with the full System.ComponentModel namespace, so this
            ' file needs no Imports for them.
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory = value
        End Set
    End Property
    ' 1516
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Ladenzeile Kategorie' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory = value
        End Set
    End Property
    ' 1517
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - Ebay Kategorie' aus.")> Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_EbayCategory As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_EbayCategory
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_EbayCategory = value
        End Set
    End Property
    ' 1518
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault As Image
        Get
            ' GeoDefault is the parent entry of the following GeoDefault_* properties. Each is a
            ' separate field, so setting the parent image does not fill in the child entries.
            Return _img_menu_BaseSetting_Constant_GeoDefault
        End Get
        Set(value As Image)
            ' Changing the parent image leaves the child images untouched. To change the whole
            ' Geo-Vorgaben section, each of the ten properties needs its own assignment.
            _img_menu_BaseSetting_Constant_GeoDefault = value
        End Set
    End Property
    ' 1519
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben - Land' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault_State As Image
        Get
            Return _img_menu_BaseSetting_Constant_GeoDefault_State
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_GeoDefault_State = value
        End Set
    End Property
    ' 1520
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben - Bundesland' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault_FederalState As Image
        Get
            Return _img_menu_BaseSetting_Constant_GeoDefault_FederalState
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_GeoDefault_FederalState = value
        End Set
    End Property
    ' 1521
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben - Sprache' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault_Language As Image
        Get
            Return _img_menu_BaseSetting_Constant_GeoDefault_Language
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_GeoDefault_Language = value
        End Set
    End Property
    ' 1522
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben - Währung' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault_Currency As Image
        Get
            ' For example, selecting img_menu_BaseSetting_Constant_GeoDefault_Currency in a
            ' PropertyGrid shows it in the 'Menu' group, with help text naming 'Einstellungen -
            ' Konstanten - Geo-Vorgaben - Währung'. Reading the property then returns the last
            ' image assigned here, or Nothing if none was assigned.
            Return _img_menu_BaseSetting_Constant_GeoDefault_Currency
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_GeoDefault_Currency = value
        End Set
    End Property
    ' 1523
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben -  Ort' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault_PostCodeCity As Image
        Get
            Return _img_menu_BaseSetting_Constant_GeoDefault_PostCodeCity
        End Get
        Set(value As Image)
            ' As with every property in this file, the setter takes the reference as given and
            ' runs no conversion, scaling or copy. The stored image is exactly what the caller
            ' passed.
            _img_menu_BaseSetting_Constant_GeoDefault_PostCodeCity = value
        End Set
    End Property
    ' 1524
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben - Strasse' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault_PostCodeStreet As Image
        Get
            Return _img_menu_BaseSetting_Constant_GeoDefault_PostCodeStreet
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_GeoDefault_PostCodeStreet = value
        End Set
    End Property
    ' 1525
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben - Kreditinstitute' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault_Bank As Image
        Get
            Return _img_menu_BaseSetting_Constant_GeoDefault_Bank
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_GeoDefault_Bank = value
        End Set
    End Property
    ' 1526
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben - Landkreis' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault_PostCodeCounties As Image
        Get
            Return _img_menu_BaseSetting_Constant_GeoDefault_PostCodeCounties
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_GeoDefault_PostCodeCounties = value
        End Set
    End Property
    ' 1527
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Geo-Vorgaben - Regierungsbezirk' aus.")> Public Property img_menu_BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict As Image
        Get
            Return _img_menu_BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict = value
        End Set
    End Property
    ' 1528
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Vorlagen' aus.")> Public Property img_menu_BaseSetting_Constant_Templates As Image
        Get
            ' Templates and the Templates_* entries below are independent images. Leaving a child
            ' unset has no effect on the parent.
            Return _img_menu_BaseSetting_Constant_Templates
        End Get
        Set(value As Image)
            ' Because sorting is alphabetical, the Templates entries appear after the GeoDefault
            ' entries in the grid, which matches their order in this file only because 'G' sorts
            ' before 'T'.
            _img_menu_BaseSetting_Constant_Templates = value
        End Set
    End Property
    ' 1529
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Vorlagen - E-Mail' aus.")> Public Property img_menu_BaseSetting_Constant_Templates_Mail As Image
        Get
            Return _img_menu_BaseSetting_Constant_Templates_Mail
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Templates_Mail = value
        End Set
    End Property
    ' 1530
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Vorlagen - Ereignis' aus.")> Public Property img_menu_BaseSetting_Constant_Templates_Event As Image
        Get
            Return _img_menu_BaseSetting_Constant_Templates_Event
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Templates_Event = value
        End Set
    End Property
    ' 1531
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Vorlagen - Wiedervorlage' aus.")> Public Property img_menu_BaseSetting_Constant_Templates_Reminder As Image
        Get
            Return _img_menu_BaseSetting_Constant_Templates_Reminder
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Templates_Reminder = value
        End Set
    End Property
    ' 1532
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Vorlagen - Memo' aus.")> Public Property img_menu_BaseSetting_Constant_Templates_Memo As Image
        Get
            Return _img_menu_BaseSetting_Constant_Templates_Memo
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Templates_Memo = value
        End Set
    End Property
    ' 1533
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - C.T.I' aus.")> Public Property img_menu_BaseSetting_Constant_Cti As Image
        Get
            ' Cti and its Cti_* sub-entries follow the same rule: one image per menu entry and no
            ' inheritance between them.
            Return _img_menu_BaseSetting_Constant_Cti
        End Get
        Set(value As Image)
            ' The Cti entries are declared after the Templates entries, but in an alphabetically
            ' sorted grid they are listed before GeoDefault and Templates, because 'Cti' sorts
            ' before both.
            _img_menu_BaseSetting_Constant_Cti = value
        End Set
    End Property
    ' 1534
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - C.T.I - VoIP-Anschluss' aus.")> Public Property img_menu_BaseSetting_Constant_Cti_VoIP_Connection As Image
        Get
            ' The three VoIP_ properties sort together in the grid because of their shared name
            ' prefix. Their Descriptions name separate menu steps: Anschluss, Konto and
            ' Telefonkonfiguration.
            Return _img_menu_BaseSetting_Constant_Cti_VoIP_Connection
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Cti_VoIP_Connection = value
        End Set
    End Property
    ' 1535
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - C.T.I - VoIP-Konto' aus.")> Public Property img_menu_BaseSetting_Constant_Cti_VoIP_Account As Image
        Get
            Return _img_menu_BaseSetting_Constant_Cti_VoIP_Account
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Cti_VoIP_Account = value
        End Set
    End Property
    ' 1536
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - C.T.I - VoIP-Telefonkonfiguration' aus.")> Public Property img_menu_BaseSetting_Constant_Cti_VoIP_PhoneConfig As Image
        Get
            Return _img_menu_BaseSetting_Constant_Cti_VoIP_PhoneConfig
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Cti_VoIP_PhoneConfig = value
        End Set
    End Property
    ' 1537
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - C.T.I - Ansage' aus.")> Public Property img_menu_BaseSetting_Constant_Cti_Soundfile As Image
        Get
            Return _img_menu_BaseSetting_Constant_Cti_Soundfile
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Cti_Soundfile = value
        End Set
    End Property
    ' 1538
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - C.T.I - Sondertag' aus.")> Public Property img_menu_BaseSetting_Constant_Cti_Holiday As Image
        Get
            Return _img_menu_BaseSetting_Constant_Cti_Holiday
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Cti_Holiday = value
        End Set
    End Property
    ' 1539
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - C.T.I - Gruppe' aus.")> Public Property img_menu_BaseSetting_Constant_Cti_Group As Image
        Get
            Return _img_menu_BaseSetting_Constant_Cti_Group
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Cti_Group = value
        End Set
    End Property
    ' 1540
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - C.T.I - Vermittlung' aus.")> Public Property img_menu_BaseSetting_Constant_Cti_Redirection As Image
        Get
            Return _img_menu_BaseSetting_Constant_Cti_Redirection
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_Constant_Cti_Redirection = value
        End Set
    End Property
    ' 1541
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Vorabspeicherung der Benutzer-Einstellungen' aus.")> Public Property img_menu_BaseSetting_ConstantSave As Image
        Get
            ' The getter returns the stored reference without checking it. Code that draws this
            ' entry cannot tell an image that was never set from one that was set to Nothing on
            ' purpose.
            Return _img_menu_BaseSetting_ConstantSave
        End Get
        Set(value As Image)
            _img_menu_BaseSetting_ConstantSave = value
        End Set
    End Property
    ' 1542
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")> Public Property img_menu_System_Control_Billing As Image
        Get
            ' Several System_* properties share the short Description 'System'. In the property
            ' editor they can only be told apart by their property names.
            Return _img_menu_System_Control_Billing
        End Get
        Set(value As Image)
            ' Billing is the first of the System_Control properties. Its Description omits the
            ' 'Steuerung (Automatiken)' step that the Descriptions of its siblings include.
            _img_menu_System_Control_Billing = value
        End Set
    End Property
    ' 1543
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Steuerung (Automatiken) - Zahlungseingang' aus.")> Public Property img_menu_System_Control_IncomingPayments As Image
        Get
            Return _img_menu_System_Control_IncomingPayments
        End Get
        Set(value As Image)
            _img_menu_System_Control_IncomingPayments = value
        End Set
    End Property
    ' 1544
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Steuerung (Automatiken) - Zahlungseingang - SEPA erstellen' aus.")> Public Property img_menu_System_Control_IncomingPayments_SEPA As Image
        Get
            ' SEPA and SEPA_Edit are two separate entries whose Descriptions differ only in
            ' 'erstellen' versus 'bearbeiten'. Each needs its own image.
            Return _img_menu_System_Control_IncomingPayments_SEPA
        End Get
        Set(value As Image)
            _img_menu_System_Control_IncomingPayments_SEPA = value
        End Set
    End Property
    ' 1545
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Steuerung (Automatiken) - Zahlungseingang - SEPA bearbeiten' aus.")> Public Property img_menu_System_Control_IncomingPayments_SEPA_Edit As Image
        Get
            Return _img_menu_System_Control_IncomingPayments_SEPA_Edit
        End Get
        Set(value As Image)
            _img_menu_System_Control_IncomingPayments_SEPA_Edit = value
        End Set
    End Property
    ' 1546
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Steuerung (Automatiken) - Zahlungseingang - Import' aus.")> Public Property img_menu_System_Control_IncomingPayments_Import As Image
        Get
            ' Import is the third child of IncomingPayments. Like its siblings, it gets nothing
            ' from the parent image when left unset.
            Return _img_menu_System_Control_IncomingPayments_Import
        End Get
        Set(value As Image)
            _img_menu_System_Control_IncomingPayments_Import = value
        End Set
    End Property
    ' 1547
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Gutschrift zur Zahlung freigeben' aus.")> Public Property img_menu_DocumentRelease As Image
        Get
            ' The release entry and its TakingBack counterpart are two separate properties.
            ' Assigning an image to one leaves the other as it was.
            Return _img_menu_DocumentRelease
        End Get
        Set(value As Image)
            _img_menu_DocumentRelease = value
        End Set
    End Property
    ' 1548
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Freigabe der Gutschrift zurücknehmen' aus.")> Public Property img_menu_DocumentReleaseTakingBack As Image
        Get
            ' In the grid, the four Document properties sort between the BaseSetting and System
            ' properties, because 'img_menu_D' falls between 'img_menu_B' and 'img_menu_S'. That
            ' position does not depend on where they are declared in this file.
            Return _img_menu_DocumentReleaseTakingBack
        End Get
        Set(value As Image)
            _img_menu_DocumentReleaseTakingBack = value
        End Set
    End Property
    ' 1549
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Gutschrift zur Zahlung (SEPA) vormerken' aus.")> Public Property img_menu_DocumentReserve As Image
        Get
            ' The reserve pair follows the same rule as the release pair. DocumentReserve and
            ' DocumentReserveTakingBack each need their own assignment.
            Return _img_menu_DocumentReserve
        End Get
        Set(value As Image)
            _img_menu_DocumentReserve = value
        End Set
    End Property
    ' 1550
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Vormerkung der Zahlung (SEPA) zurücknehmen' aus.")> Public Property img_menu_DocumentReserveTakingBack As Image
        Get
            Return _img_menu_DocumentReserveTakingBack
        End Get
        Set(value As Image)
            _img_menu_DocumentReserveTakingBack = value
        End Set
    End Property
    ' 1551
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Steuerung (Automatiken) - Verwahlungsablauf' aus.")> Public Property img_menu_System_Control_Management As Image
        Get
            ' Management, Dunning and Invoicing share the 'System - Steuerung (Automatiken)' path
            ' in their Descriptions. Nothing but their names and help texts groups them.
            Return _img_menu_System_Control_Management
        End Get
        Set(value As Image)
            _img_menu_System_Control_Management = value
        End Set
    End Property
    ' 1552
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Steuerung (Automatiken) - Mahnlauf' aus.")> Public Property img_menu_System_Control_Dunning As Image
        Get
            Return _img_menu_System_Control_Dunning
        End Get
        Set(value As Image)
            _img_menu_System_Control_Dunning = value
        End Set
    End Property
    ' 1553
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Steuerung (Automatiken) - Rechnungsversand' aus.")> Public Property img_menu_System_Control_Invoicing As Image
        Get
            Return _img_menu_System_Control_Invoicing
        End Get
        Set(value As Image)
            _img_menu_System_Control_Invoicing = value
        End Set
    End Property
    ' 1554
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")> Public Property img_menu_System_RunningProcessing_AgencyMarkBillAsPayed As Image
        Get
            ' This property and RunningProcessing_Documents differ only in the last part of their
            ' names. Assigning to one leaves the other as it was.
            Return _img_menu_System_RunningProcessing_AgencyMarkBillAsPayed
        End Get
        Set(value As Image)
            _img_menu_System_RunningProcessing_AgencyMarkBillAsPayed = value
        End Set
    End Property
    ' 1555
    <System.ComponentModel.Category("Menu"), System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")> Public Property img_menu_System_RunningProcessing_Documents As Image
        Get
            ' This is the last of the 51 image properties in this file. Like the others, it stores
            ' the assigned reference unchanged and hands the same reference back on every read.
            Return _img_menu_System_RunningProcessing_Documents
        End Get
        Set(value As Image)
            _img_menu_System_RunningProcessing_Documents = value
        End Set
    End Property

End Class
