' Exposes the captions and tooltip texts for the agreement area of the main form as properties of
' LanguageOptions, so a language set can be edited and persisted through standard component-model
' tooling. Every property is a thin pass-through to its own backing field, and no property reads
' or changes another's state, so the order in which they are set does not matter. Properties typed
' Text carry DesignerSerializationVisibility.Content, so a designer serializer writes out the
' members of the held Text object rather than the reference. The String properties use default
' serialization, and only the first two setters reject Nothing.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "MainForm"
    '--- Agreement ---
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Shop - FTP-Benutzerkonto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ShopFtpAccount As Text
        Get
            ' The getter has no fallback or lazy creation: it returns the field exactly as held.
            ' Because Content serialization generates code that assigns into the members of the
            ' object this getter returns, the field must already hold an instance when such code
            ' runs, or that code fails on a Nothing reference.
            Return _txt_Main_Agreement_InternetInfo_ShopFtpAccount
        End Get
        Set(ByVal value As Text)
            ' Assigning Nothing is ignored and the setter returns early, so the existing caption
            ' survives. For example, setting caption A and then Nothing leaves the getter
            ' returning A. This keeps the Content-serialized object from being replaced by an
            ' empty reference.
            If value Is Nothing Then Return
            _txt_Main_Agreement_InternetInfo_ShopFtpAccount = value
        End Set
    End Property

    ''' <summary>
    ''' The shop URL caption uses the same pattern as the FTP-account caption. The category places
    ''' it with every other member of this file under 'Main_Agreement'. The description is the help
    ''' text a PropertyGrid shows in its lower pane when this row is selected.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Shop - URL' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_InternetInfo_ShopURL As Text
        Get
            Return _txt_Main_Agreement_InternetInfo_ShopURL
        End Get
        Set(ByVal value As Text)
            ' Same Nothing guard as the FTP-account setter: a Nothing assignment is dropped, and
            ' only a non-Nothing Text replaces the stored one.
            If value Is Nothing Then Return
            _txt_Main_Agreement_InternetInfo_ShopURL = value
        End Set
    End Property

    ''' <summary>
    ''' From this property on, the Text-typed setters have no Nothing check. Assigning Nothing
    ''' stores it, and the getter then returns Nothing, so any code that reads this caption and uses
    ''' its members must allow for that.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Vertrag-InternetInfo - Software - Passwort' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_Software_Password() As Text
        Get
            Return _txt_Main_Agreement_Software_Password
        End Get
        Set(ByVal value As Text)
            ' Direct assignment with no validation: whatever Text instance is passed, including
            ' Nothing, becomes the value the getter returns next.
            _txt_Main_Agreement_Software_Password = value
        End Set
    End Property

    ''' <summary>
    ''' The description states that this count includes the main version but excludes cash licences.
    ''' This property holds only the label text for that field and computes or checks no count
    ''' itself.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Vertrag-InternetInfo - Software - Gesamtanzahl der Software-Benutzer incl. Hauptversion ohne Kassenlizenzen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_Software_CountUser() As Text
        Get
            Return _txt_Main_Agreement_Software_CountUser
        End Get
        Set(ByVal value As Text)
            _txt_Main_Agreement_Software_CountUser = value
        End Set
    End Property

    ''' <summary>
    ''' The external, mobile and cash licence count captions below repeat the identical pass-through
    ''' shape. Each has its own field, so changing one caption never alters another even when their
    ''' texts are the same.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Vertrag-InternetInfo - Software - Anzahl der externen Lizenzen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_Software_CountUserExtern() As Text
        Get
            Return _txt_Main_Agreement_Software_CountUserExtern
        End Get
        Set(ByVal value As Text)
            _txt_Main_Agreement_Software_CountUserExtern = value
        End Set
    End Property

    ''' <summary>
    ''' Being Overridable, this property can have its get or set replaced in a derived class. Code
    ''' that expects a value it set to come straight back then depends on that override, not on the
    ''' plain field shown here.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Vertrag-InternetInfo - Software - Anzahl der Mobile-Lizenzen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_Software_CountUserMobile() As Text
        Get
            Return _txt_Main_Agreement_Software_CountUserMobile
        End Get
        Set(ByVal value As Text)
            _txt_Main_Agreement_Software_CountUserMobile = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the cash-licence count, the fourth of the four software licence count captions
    ''' in this block. Like the others, it stores Nothing without complaint.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Vertrag-InternetInfo - Software - Anzahl der Kassen-Lizenzen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_Software_CountUserCash() As Text
        Get
            Return _txt_Main_Agreement_Software_CountUserCash
        End Get
        Set(ByVal value As Text)
            _txt_Main_Agreement_Software_CountUserCash = value
        End Set
    End Property

    ''' <summary>
    ''' Billing-address caption, the last Text-typed property before the String-typed radio-button
    ''' block. It keeps the Content serialization setting, so its Text members rather than a single
    ''' string are written by the designer.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Rechnungsadresse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_AddressBilling() As Text
        Get
            Return _txt_Main_Agreement_AddressBilling
        End Get
        Set(ByVal value As Text)
            _txt_Main_Agreement_AddressBilling = value
        End Set
    End Property

    ''' <summary>
    ''' From here the radio-button captions are plain Strings and carry no
    ''' DesignerSerializationVisibility, so the default applies and the string value itself is
    ''' serialized. Each option comes as a pair: the _1Normal member holds the button text and the
    ''' _3ToolTipNormal member holds its tooltip, as the descriptions state.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Monatlich berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeMonthly_1Normal() As String
        Get
            ' The getter reads a field whose name is the property name with a _Private suffix, the
            ' naming used throughout the String block, unlike the leading underscore used for the
            ' Text fields.
            Return RadioButton_MainAgreementBillingModeMonthly_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No check on the value: Nothing or an empty string is stored unchanged and returned
            ' as is, so a caption can be cleared by assigning an empty string.
            RadioButton_MainAgreementBillingModeMonthly_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip partner of the monthly caption. It is set and read independently, so a button can
    ''' end up with a caption but no tooltip text, or the reverse.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Monatlich berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeMonthly_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreementBillingModeMonthly_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementBillingModeMonthly_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Yearly billing option. The monthly, yearly, half-yearly, quarterly and one-time modes form
    ''' five caption-and-tooltip pairs. Nothing here enforces that only one mode is chosen; these
    ''' members hold display text only, and selection logic lives outside them.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Jährlich berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeYearly_1Normal() As String
        Get
            Return RadioButton_MainAgreementBillingModeYearly_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementBillingModeYearly_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip text for the yearly option; same unguarded string round trip as its caption.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Jährlich berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeYearly_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreementBillingModeYearly_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementBillingModeYearly_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Half-yearly billing option caption. Its category matches the others, so in a categorized
    ''' PropertyGrid it appears in the same 'Main_Agreement' group, sorted alphabetically by
    ''' property name, not by the order written here.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Halbjährlich berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeHalfYearly_1Normal() As String
        Get
            Return RadioButton_MainAgreementBillingModeHalfYearly_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementBillingModeHalfYearly_1Normal_Private = value
        End Set
    End Property
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Halbjährlich berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeHalfYearly_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreementBillingModeHalfYearly_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementBillingModeHalfYearly_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Quarterly billing caption. The name uses Quarter rather than Quarterly, so any code that
    ''' looks these members up by name must use the spelling as it stands.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Vierteljährlich berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeQuarter_1Normal() As String
        Get
            Return RadioButton_MainAgreementBillingModeQuarter_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementBillingModeQuarter_1Normal_Private = value
        End Set
    End Property
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Vierteljährlich berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeQuarter_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreementBillingModeQuarter_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementBillingModeQuarter_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' One-time billing option, the last of the five billing-mode pairs.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Einmalig berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeOneTime_1Normal() As String
        Get
            Return RadioButton_MainAgreementBillingModeOneTime_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementBillingModeOneTime_1Normal_Private = value
        End Set
    End Property
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Einmalig berechnen' an.")>
    Public Overridable Property RadioButton_MainAgreementBillingModeOneTime_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreementBillingModeOneTime_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementBillingModeOneTime_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Agreement type options: software, internet and shop each get a caption-and-tooltip pair
    ''' built the same way as the billing modes.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Art Software' an.")>
    Public Overridable Property RadioButton_MainAgreementTypeSoftware_1Normal() As String
        Get
            Return RadioButton_MainAgreementTypeSoftware_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementTypeSoftware_1Normal_Private = value
        End Set
    End Property
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Art Software' an.")>
    Public Overridable Property RadioButton_MainAgreementTypeSoftware_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreementTypeSoftware_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementTypeSoftware_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Internet agreement type caption. Like every String property here, it has no
    ''' DesignerSerializationVisibility setting, so the serializer writes the string itself.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Art Internet' an.")>
    Public Overridable Property RadioButton_MainAgreementTypeInternet_1Normal() As String
        Get
            Return RadioButton_MainAgreementTypeInternet_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementTypeInternet_1Normal_Private = value
        End Set
    End Property
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Art Internet' an.")>
    Public Overridable Property RadioButton_MainAgreementTypeInternet_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreementTypeInternet_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementTypeInternet_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Shop agreement type caption, the third and last type option in this group.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Art Shop' an.")>
    Public Overridable Property RadioButton_MainAgreementTypeShop_1Normal() As String
        Get
            Return RadioButton_MainAgreementTypeShop_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementTypeShop_1Normal_Private = value
        End Set
    End Property
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Art Shop' an.")>
    Public Overridable Property RadioButton_MainAgreementTypeShop_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreementTypeShop_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreementTypeShop_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Agreement mode options: one pair for the contract sum charged on each bill, and one for a
    ''' one-time sum split across bills. Only the label texts are held here; no amount is computed.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Vertrags-Modus - Vertragssumme pro Rechnung' an.")>
    Public Overridable Property RadioButton_MainAgreement_AgreementMode_SumPerBill_1Normal() As String
        Get
            Return RadioButton_MainAgreement_AgreementMode_SumPerBill_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreement_AgreementMode_SumPerBill_1Normal_Private = value
        End Set
    End Property
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Vertrags-Modus - Vertragssumme pro Rechnung' an.")>
    Public Overridable Property RadioButton_MainAgreement_AgreementMode_SumPerBill_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreement_AgreementMode_SumPerBill_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreement_AgreementMode_SumPerBill_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Second agreement mode option. Its name contains AgreementMode between underscores, unlike
    ''' the billing-mode names, which matters for any name-based lookup.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Vertrag - Vertrags-Modus - Vertragssumme einmalig / Teilung pro Rechnung' an.")>
    Public Overridable Property RadioButton_MainAgreement_AgreementMode_SumOneTime_1Normal() As String
        Get
            Return RadioButton_MainAgreement_AgreementMode_SumOneTime_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreement_AgreementMode_SumOneTime_1Normal_Private = value
        End Set
    End Property
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Vertrag - Vertrags-Modus - Vertragssumme einmalig / Teilung pro Rechnung' an.")>
    Public Overridable Property RadioButton_MainAgreement_AgreementMode_SumOneTime_3ToolTipNormal() As String
        Get
            Return RadioButton_MainAgreement_AgreementMode_SumOneTime_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_MainAgreement_AgreementMode_SumOneTime_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The rad_ properties return to the Text type with Content serialization, unlike the String
    ''' pairs above. They have no separate tooltip partner in this file, and their setters accept
    ''' Nothing without a check.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - E-Mail - Abholart der Mails - Abholder' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Internet_EMail_PickupType_Pickup() As Text
        Get
            Return _rad_Main_Agreement_Internet_EMail_PickupType_Pickup
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Internet_EMail_PickupType_Pickup = value
        End Set
    End Property

    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - E-Mail - Abholart der Mails - Abholder' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Internet_EMail_PickupType_ForwardToMail() As Text
        Get
            Return _rad_Main_Agreement_Internet_EMail_PickupType_ForwardToMail
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Internet_EMail_PickupType_ForwardToMail = value
        End Set
    End Property

    ''' <summary>
    ''' Software product options Handel and Portale. Each is an independent Text field, with the
    ''' same direct get and set as the rest.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Produkt - Handel' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Software_Product_Handel() As Text
        Get
            Return _rad_Main_Agreement_Software_Product_Handel
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Software_Product_Handel = value
        End Set
    End Property


    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Produkt - Portale' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Software_Product_Portale() As Text
        Get
            Return _rad_Main_Agreement_Software_Product_Portale
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Software_Product_Portale = value
        End Set
    End Property


    ''' <summary>
    ''' Program-version options Address, Distribution, Sales and Cash follow. There are four Text
    ''' captions here, each stored and returned without transformation.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Programm-Version - Adress' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Software_ProgramVersion_Address() As Text
        Get
            Return _rad_Main_Agreement_Software_ProgramVersion_Address
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Software_ProgramVersion_Address = value
        End Set
    End Property


    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Programm-Version - Vertrieb' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Software_ProgramVersion_Distribution() As Text
        Get
            Return _rad_Main_Agreement_Software_ProgramVersion_Distribution
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Software_ProgramVersion_Distribution = value
        End Set
    End Property


    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Programm-Version - Faktura' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Software_ProgramVersion_Sales() As Text
        Get
            Return _rad_Main_Agreement_Software_ProgramVersion_Sales
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Software_ProgramVersion_Sales = value
        End Set
    End Property


    ''' <summary>
    ''' Cash program-version caption, the last of the four program-version options.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Programm-Version - Kasse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Software_ProgramVersion_Cash() As Text
        Get
            Return _rad_Main_Agreement_Software_ProgramVersion_Cash
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Software_ProgramVersion_Cash = value
        End Set
    End Property


    ''' <summary>
    ''' Sub-user authority options Administrator, WriterAll and Writer follow, three Text captions
    ''' for one radio group. No rule here ties them together or orders them.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Vertrag - Internet - Sub-User - Berechtigung - Administrator' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Internet_SubUser_Authority_Administrator() As Text
        Get
            Return _rad_Main_Agreement_Internet_SubUser_Authority_Administrator
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Internet_SubUser_Authority_Administrator = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the write-all authority option. It is kept separate from the plain writer
    ''' option, so each can be translated on its own.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Vertrag - Internet - Sub-User - Berechtigung - Schreibrechte (Alle)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Internet_SubUser_Authority_WriterAll() As Text
        Get
            Return _rad_Main_Agreement_Internet_SubUser_Authority_WriterAll
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Internet_SubUser_Authority_WriterAll = value
        End Set
    End Property

    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Vertrag - Internet - Sub-User - Berechtigung - Schreibrechte' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_Internet_SubUser_Authority_Writer() As Text
        Get
            Return _rad_Main_Agreement_Internet_SubUser_Authority_Writer
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_Internet_SubUser_Authority_Writer = value
        End Set
    End Property

    ''' <summary>
    ''' Lock-reason options Other, Insolvency, FromAdvocat, GivingUpPosition and PartnerRejection
    ''' follow. There are five Text captions, all stored by direct assignment with Nothing allowed.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Vertrag - Sperr-Info - Grund - Sonstiges' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_LockInfoGround_Other() As Text
        Get
            Return _rad_Main_Agreement_LockInfoGround_Other
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_LockInfoGround_Other = value
        End Set
    End Property

    ''' <summary>
    ''' Insolvency lock-reason caption. Its value is whatever Text was last assigned, with no
    ''' default applied when Nothing is set.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Vertrag - Sperr-Info - Grund - Insolvenz' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_LockInfoGround_Insolvency() As Text
        Get
            Return _rad_Main_Agreement_LockInfoGround_Insolvency
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_LockInfoGround_Insolvency = value
        End Set
    End Property

    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Vertrag - Sperr-Info - Grund - Anwalt empfohlen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_LockInfoGround_FromAdvocat() As Text
        Get
            Return _rad_Main_Agreement_LockInfoGround_FromAdvocat
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_LockInfoGround_FromAdvocat = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the location-closure lock reason. The name is used as it stands for any
    ''' name-based binding.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Vertrag - Sperr-Info - Grund - Standortaufgabe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_LockInfoGround_GivingUpPosition() As Text
        Get
            Return _rad_Main_Agreement_LockInfoGround_GivingUpPosition
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_LockInfoGround_GivingUpPosition = value
        End Set
    End Property

    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Vertrag - Sperr-Info - Grund - Partnerablehnung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_LockInfoGround_PartnerRejection() As Text
        Get
            Return _rad_Main_Agreement_LockInfoGround_PartnerRejection
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_LockInfoGround_PartnerRejection = value
        End Set
    End Property


    ''' <summary>
    ''' SSL options None, EV, OV and DV follow. There are four Text captions, one per certificate
    ''' validation level named in the descriptions. These hold label text only and do not configure
    ''' any encryption.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - SSL-Verschlüsselung - Keine' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_InternetInfo_Privacy_SSL_None() As Text
        Get
            Return _rad_Main_Agreement_InternetInfo_Privacy_SSL_None
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_InternetInfo_Privacy_SSL_None = value
        End Set
    End Property

    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - SSL-Verschlüsselung - Extended Validation (EV)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_InternetInfo_Privacy_SSL_EV() As Text
        Get
            Return _rad_Main_Agreement_InternetInfo_Privacy_SSL_EV
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_InternetInfo_Privacy_SSL_EV = value
        End Set
    End Property

    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - SSL-Verschlüsselung - Organization Validation (OV)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_InternetInfo_Privacy_SSL_OV() As Text
        Get
            Return _rad_Main_Agreement_InternetInfo_Privacy_SSL_OV
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_InternetInfo_Privacy_SSL_OV = value
        End Set
    End Property

    ''' <summary>
    ''' Domain Validation caption, the last property in the region; like the rest, its setter stores
    ''' Nothing unchanged.
    ''' </summary>
    <CategoryAttribute("Main_Agreement"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - SSL-Verschlüsselung - Domain Validation (DV)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Agreement_InternetInfo_Privacy_SSL_DV() As Text
        Get
            Return _rad_Main_Agreement_InternetInfo_Privacy_SSL_DV
        End Get
        Set(ByVal value As Text)
            _rad_Main_Agreement_InternetInfo_Privacy_SSL_DV = value
        End Set
    End Property

#End Region

End Class
