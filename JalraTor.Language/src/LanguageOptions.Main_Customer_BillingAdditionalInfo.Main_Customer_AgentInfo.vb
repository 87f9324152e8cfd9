Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports CS_SystemExtension
Imports System.Xml.Serialization
Imports CS_SystemExtension.PB

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Backing fields for the agent-info captions. In this file each is written only through
    ''' its property setter, and that setter refuses Nothing. A caption can therefore be
    ''' replaced through the property but never cleared.
    ''' </summary>
    Private _txt_Main_Customer_AgentInfo_CustomerNumber As Text
    Private _txt_Main_Customer_AgentInfo_Category As Text
    Private _txt_Main_Customer_AgentInfo_AgentSince As Text
    Private _txt_Main_Customer_AgentInfo_Tour As Text
    Private _txt_Main_Customer_AgentInfo_TourSort As Text
    Private _txt_Main_Customer_AgentInfo_ContactFrequency As Text
    Private _txt_Main_Customer_AgentInfo_ContactInfo As Text
    ''' <summary>
    ''' These three messages are plain Strings, not Text objects. Their setters store any value,
    ''' including Nothing or an empty string.
    ''' </summary>
    Private _msg_Main_Customer_AgentInfo_StandardInfo_Standard As String
    Private _msg_Main_Customer_AgentInfo_StandardInfo_Standard2 As String
    ''' <summary>
    ''' The property description names #return# and #Matchcode# as placeholders in this message,
    ''' so keep both tokens when editing or translating it.
    ''' </summary>
    Private _msg_Main_Customer_AgentInfo_StandardInfo_Standard2Exist As String
    ''' <summary>
    ''' Backing fields for the association-info captions. They follow the same keep-on-Nothing
    ''' rule as the agent-info fields. The btn_, rad_ and lbl_ texts further down are
    ''' auto-properties with no such guard, so Nothing assigned to them is stored as given.
    ''' </summary>
    Private _txt_Main_Customer_AssociationInfo_Association As Text
    Private _txt_Main_Customer_AssociationInfo_CustomerNumber As Text
    Private _txt_Main_Customer_AssociationInfo_CustomerCentralNumber As Text
    Private _txt_Main_Customer_AssociationInfo_Category As Text
    Private _txt_Main_Customer_AssociationInfo_AssociationSince As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Kundennummer' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AgentInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Kundennummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AgentInfo_CustomerNumber As Text
        Get
            ' Returns the stored instance itself, not a copy. Text must be a reference type,
            ' because the setter's IsNot Nothing test requires one. Editing its members in the
            ' property grid changes this caption in place. This matches the Content
            ' serialization setting, which writes the object's members rather than swapping
            ' the object.
            Return _txt_Main_Customer_AgentInfo_CustomerNumber
        End Get
        Set(value As Text)
            ' Ignoring Nothing keeps the previous caption when a loader, the property grid or
            ' a caller passes Nothing. After a partial load the caption is kept, not wiped.
            ' Passing Nothing raises no error and leaves the field untouched.
            If value IsNot Nothing Then _txt_Main_Customer_AgentInfo_CustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Kategorie' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AgentInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AgentInfo_Category As Text
        Get
            Return _txt_Main_Customer_AgentInfo_Category
        End Get
        Set(value As Text)
            ' Same rule as the customer-number setter: Nothing is skipped without notice, so
            ' this caption cannot be reset to Nothing through the property.
            If value IsNot Nothing Then _txt_Main_Customer_AgentInfo_Category = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Vertreter des Kunden seit' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AgentInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Vertreter des Kunden seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AgentInfo_AgentSince As Text
        Get
            Return _txt_Main_Customer_AgentInfo_AgentSince
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Main_Customer_AgentInfo_AgentSince = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Tour' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AgentInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Tour' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AgentInfo_Tour As Text
        Get
            Return _txt_Main_Customer_AgentInfo_Tour
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Main_Customer_AgentInfo_Tour = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Sortierung innerhalb der Tour' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AgentInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Sortierung innerhalb der Tour' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AgentInfo_TourSort As Text
        Get
            Return _txt_Main_Customer_AgentInfo_TourSort
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Main_Customer_AgentInfo_TourSort = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Kontakt-Rhythmus' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AgentInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Kontakt-Rhythmus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AgentInfo_ContactFrequency As Text
        Get
            Return _txt_Main_Customer_AgentInfo_ContactFrequency
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Main_Customer_AgentInfo_ContactFrequency = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Kontakt-Information' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AgentInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Kontakt-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AgentInfo_ContactInfo As Text
        Get
            Return _txt_Main_Customer_AgentInfo_ContactInfo
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Main_Customer_AgentInfo_ContactInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Vertreter-Info - Standard - Beleg-Voreinstellung - Info Standard' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Vertreter-Info - Standard - Beleg-Voreinstellung - Info Standard' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Customer_AgentInfo_StandardInfo_Standard As String
        Get
            ' Filed under the "Process" category rather than "Main_Customer_AgentInfo". The
            ' property grid therefore lists this message apart from the agent-info captions,
            ' even though its name groups it with them.
            Return _msg_Main_Customer_AgentInfo_StandardInfo_Standard
        End Get
        Set(value As String)
            ' Unlike the Text setters, there is no null check here. Assigning Nothing replaces
            ' the message, so code reading the getter has to cope with Nothing or an empty
            ' string.
            _msg_Main_Customer_AgentInfo_StandardInfo_Standard = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Vertreter-Info - Standard - Beleg-Voreinstellung - Info Standard 2' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Vertreter-Info - Standard - Beleg-Voreinstellung - Info Standard 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Customer_AgentInfo_StandardInfo_Standard2 As String
        Get
            Return _msg_Main_Customer_AgentInfo_StandardInfo_Standard2
        End Get
        Set(value As String)
            ' Same unguarded assignment as the first message, so Nothing is stored as well.
            _msg_Main_Customer_AgentInfo_StandardInfo_Standard2 = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Vertreter-Info - Standard - Beleg-Voreinstellung - Info Standard 2 - existiert bereits' ein.
    ''' Platzhalter #return# - für Umbruch | #Matchcode# für Matchode des existierenden Vertreters
    ''' </summary>
    ''' <returns></returns>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Vertreter-Info - Standard - Beleg-Voreinstellung - Info Standard 2 - existiert bereits' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch | #Matchcode# für Matchode des existierenden Vertreters")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Customer_AgentInfo_StandardInfo_Standard2Exist As String
        Get
            ' Returns the template with its placeholders still in it. Nothing in this property
            ' replaces #return# or #Matchcode#.
            Return _msg_Main_Customer_AgentInfo_StandardInfo_Standard2Exist
        End Get
        Set(value As String)
            ' Stored exactly as given, with no check that the placeholder tokens are still
            ' present.
            _msg_Main_Customer_AgentInfo_StandardInfo_Standard2Exist = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Verband-Info' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AssociationInfo")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Verband-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_AssociationInfo As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Verband' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AssociationInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Verband' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AssociationInfo_Association As Text
        Get
            Return _txt_Main_Customer_AssociationInfo_Association
        End Get
        Set(value As Text)
            ' Nothing is ignored here too, so the association caption survives when a source
            ' supplies none.
            If value IsNot Nothing Then _txt_Main_Customer_AssociationInfo_Association = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Kundennummer' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AssociationInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Kundennummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AssociationInfo_CustomerNumber As Text
        Get
            Return _txt_Main_Customer_AssociationInfo_CustomerNumber
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Main_Customer_AssociationInfo_CustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Zentralregistrierungsnummer' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AssociationInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Zentralregistrierungsnummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AssociationInfo_CustomerCentralNumber As Text
        Get
            Return _txt_Main_Customer_AssociationInfo_CustomerCentralNumber
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Main_Customer_AssociationInfo_CustomerCentralNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Kategorie' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AssociationInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AssociationInfo_Category As Text
        Get
            Return _txt_Main_Customer_AssociationInfo_Category
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Main_Customer_AssociationInfo_Category = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Verband des Kunden seit' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_AssociationInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Verbandinfo - Verband des Kunden seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AssociationInfo_AssociationSince As Text
        Get
            Return _txt_Main_Customer_AssociationInfo_AssociationSince
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Main_Customer_AssociationInfo_AssociationSince = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Verband - Anzeige Verband-Notiz' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Object")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Verband - Anzeige Verband-Notiz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Customer_AssociationInfo_ShowNotice As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Verband - Anzeige Verband-Information' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Object")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Verband - Anzeige Verband-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Customer_AssociationInfo_ShowInfo As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Verband - Anzeige Verband-Popupinformation' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Object")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Verband - Anzeige Verband-Popupinformation' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Customer_AssociationInfo_ShowPopup As Text

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''' Main Customer BillingAdditionalInfo

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunden Faktura-Zusatz' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunden Faktura-Zusatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_BillingAdditionalInfo As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Zahlungs-Art' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Zahlungs-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_PaymentPractice As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Valuta-Tage' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Valuta-Tage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_ValutaDays As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - abweichender Skonto-Satz wenn Eintrag &lt;&gt; 0' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - abweichender Skonto-Satz wenn Eintrag <> 0' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_CashDiscount As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Liefer-Art' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Liefer-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_DeliveryCondition As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Versand-Art' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Versand-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_Dispatch As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Beleg-Merkmal' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Beleg-Merkmal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_DocumentNote As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Limit' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Limit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_Limit As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Limit vergeben von' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Limit vergeben von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_LimitAssignedBy As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - MwSt. berechnen ?' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - MwSt. berechnen ?' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_SalesTaxCalculate As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Kunde mahnen?' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Kunde mahnen?' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_DunningLetter As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Preis-Kategorie' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Preis-Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_PriceCategory As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Sortiment-Begrenzung' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Sortiment-Begrenzung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_AssortmentLimit As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Sortiment-Begrenzung Info' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Sortiment-Begrenzung Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_AssortmentLimitInfo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Währung' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Währung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_Currency As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Rabatt in Kombination mit Rechnungsumlage' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Rabatt in Kombination mit Rechnungsumlage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_Allowance As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Rabatt in Kombination mit Rechnungsumlage - Info' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Rabatt in Kombination mit Rechnungsumlage - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_AllowanceInfo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Rabatt der Artikel-Position' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Rabatt der Artikel-Position' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_AllowanceArticlePosition As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Rabatt der Artikel-Position - Info' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Rabatt der Artikel-Position - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_AllowanceArticlePositionInfo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Kommissionskunde Vorabinfo' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Kommissionskunde Vorabinfo' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_CommissionCustomerInfo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Kommissionskunde ja/nein' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Kommissionskunde ja/nein' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_CommissionCustomer As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Kommissionslager' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Kommissionslager' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_CommissionStocks As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Umsatz-Plan' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Customer_BillingAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - Umsatz-Plan' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_BillingAdditionalInfo_SalesPlan As Text

End Class
