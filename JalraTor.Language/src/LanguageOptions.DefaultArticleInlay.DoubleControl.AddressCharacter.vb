Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties"

#Region "DefaultArticleInlay"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Abfragepasswort' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Abfragepasswort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_QueryPassword As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Abfragepasswort Wiederholung' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Abfragepasswort Wiederholung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_QueryPasswordRepeat As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Doppel-Kontrolle - Headline' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Doppel-Kontrolle - Headline' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_DoubleControlHeadline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Voreinstellung - Doppel-Kontrolle - Groß- Kleinschreibung beachten' ein.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Voreinstellung - Doppel-Kontrolle - Groß- Kleinschreibung beachten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultArticleInlay_DoubleControlCaseSensitive As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Doppel-Kontrolle - Artikelnummer' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Doppel-Kontrolle - Artikelnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_DoubleControlArticleNumber As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Doppel-Kontrolle - Lieferant-Artikelnummer' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Doppel-Kontrolle - Lieferant-Artikelnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_DoubleControlDistributorArticleNumber As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Doppel-Kontrolle - Artikel-Code' ein. 
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Artikel-Voreinstellung - Doppel-Kontrolle - Artikel-Code' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultArticleInlay_DoubleControlArticleCode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Standard MWSt.-Satz' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Standard MWSt.-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultArticleInlay_SalesTax As Text
        Get
            ' Hands back the stored field itself. With Content serialization the designer writes
            ' into the members of the object returned here rather than assigning a new one, so a
            ' usable instance is expected from this getter.
            Return _txt_DefaultArticleInlay_SalesTax
        End Get
        Set
            ' A Nothing assignment is ignored and the previous caption stays in place, so once a
            ' Text is held it cannot be cleared through this setter. The auto-implemented lbl_ and
            ' txt_ QueryPassword properties in this class have no such guard and do store Nothing.
            If Value IsNot Nothing Then _txt_DefaultArticleInlay_SalesTax = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Standard Mengeneinheit' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Standard Mengeneinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultArticleInlay_QuantityUnit As Text
        Get
            ' Reads its own backing field, separate from the sales-tax caption, so the two can
            ' carry different Text objects.
            Return _txt_DefaultArticleInlay_QuantityUnit
        End Get
        Set
            ' Guarded like the sales-tax setter. Passing Nothing leaves the existing quantity-unit
            ' caption untouched and raises no error, so a failed or empty load cannot wipe it.
            If Value IsNot Nothing Then _txt_DefaultArticleInlay_QuantityUnit = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Artikel-Art' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Artikel-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultArticleInlay_DefaultMainType As Text
        Get
            ' No fallback is applied on read. If nothing was ever assigned, the value is whatever
            ' the backing field was initialised with.
            Return _txt_DefaultArticleInlay_DefaultMainType
        End Get
        Set
            ' Nothing is dropped silently here too. Blanking the article-type caption has to
            ' happen on the held Text object, not by assigning Nothing.
            If Value IsNot Nothing Then _txt_DefaultArticleInlay_DefaultMainType = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Waren-Art' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Waren-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultArticleInlay_DefaultProductType As Text
        Get
            ' Returns the product-type caption object as stored. The designer fills its members in
            ' place because of the Content serialization setting above.
            Return _txt_DefaultArticleInlay_DefaultProductType
        End Get
        Set
            ' A derived language class that overrides this property replaces this guard as well,
            ' so any override that should keep the current caption on Nothing has to repeat the
            ' check.
            If Value IsNot Nothing Then _txt_DefaultArticleInlay_DefaultProductType = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Standard-Lager' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung Artikel - Standard-Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultArticleInlay_DefaultStock As Text
        Get
            ' Same pattern as the other txt_ captions: plain read of the default-stock field, with
            ' no copy made here.
            Return _txt_DefaultArticleInlay_DefaultStock
        End Get
        Set
            ' The only gate on the default-stock caption is the null check. Any non-Nothing Text
            ' replaces the stored one, even if its content is empty.
            If Value IsNot Nothing Then _txt_DefaultArticleInlay_DefaultStock = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Artikel-Voreinstellung - Abfragepasswort' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Artikel-Voreinstellung - Abfragepasswort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultArticleInlay_QueryPassword As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Artikel-Voreinstellung - Abfragepasswort Wiederholung' ein.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Artikel-Voreinstellung - Abfragepasswort Wiederholung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultArticleInlay_QueryPasswordRepeat As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Besuchsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayCustomerAddressCharacterVisitor_1Normal As String
        Get
            ' Returns the stored string as is, including Nothing. Unlike the txt_ captions, these
            ' radio-button strings carry no DesignerSerializationVisibility attribute, so the
            ' designer treats them as plain values.
            Return RadioButton_DefaultArticleInlayCustomerAddressCharacterVisitor_1Normal_Private
        End Get
        Set(value As String)
            ' There is no null check. Nothing is stored and later returned by the getter, so code
            ' that puts this caption on a radio button must cope with Nothing.
            RadioButton_DefaultArticleInlayCustomerAddressCharacterVisitor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Besuchsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayCustomerAddressCharacterVisitor_3ToolTipNormal As String
        Get
            ' The tooltip is kept apart from the _1Normal caption of the same visit-address
            ' button. Reading one never yields the other.
            Return RadioButton_DefaultArticleInlayCustomerAddressCharacterVisitor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Setting the tooltip leaves the caption of the same button unchanged, and the reverse
            ' is also true. Both must be assigned for a button to get text and tooltip from this
            ' class.
            RadioButton_DefaultArticleInlayCustomerAddressCharacterVisitor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Lieferadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Lieferadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayCustomerAddressCharacterShipping_1Normal As String
        Get
            ' Shipping-address caption for customers. Each address kind has its own caption and
            ' tooltip pair, four pairs per party type in this region.
            Return RadioButton_DefaultArticleInlayCustomerAddressCharacterShipping_1Normal_Private
        End Get
        Set(value As String)
            ' Stores Nothing as readily as text, the same as the visit-address setter above it.
            RadioButton_DefaultArticleInlayCustomerAddressCharacterShipping_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Lieferadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Lieferadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayCustomerAddressCharacterShipping_3ToolTipNormal As String
        Get
            ' Tooltip counterpart of the customer shipping caption. It is read independently, so
            ' an empty caption does not imply an empty tooltip.
            Return RadioButton_DefaultArticleInlayCustomerAddressCharacterShipping_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayCustomerAddressCharacterShipping_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Rechnungsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayCustomerAddressCharacterBilling_1Normal As String
        Get
            ' Billing-address caption for customers. It follows the same unguarded read as the
            ' other radio-button strings.
            Return RadioButton_DefaultArticleInlayCustomerAddressCharacterBilling_1Normal_Private
        End Get
        Set(value As String)
            ' Any string, empty or Nothing, is accepted and replaces the previous billing caption.
            RadioButton_DefaultArticleInlayCustomerAddressCharacterBilling_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Rechnungsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayCustomerAddressCharacterBilling_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayCustomerAddressCharacterBilling_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayCustomerAddressCharacterBilling_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Ansprechpartner-Adresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayCustomerAddressCharacterContactPerson_1Normal As String
        Get
            ' Contact-person caption, the fourth choice in the customer address group. Adding
            ' another address kind means adding another _1Normal and _3ToolTipNormal pair like
            ' these.
            Return RadioButton_DefaultArticleInlayCustomerAddressCharacterContactPerson_1Normal_Private
        End Get
        Set(value As String)
            ' Overriding this property in a derived class replaces this assignment entirely. The
            ' private member is then only written if the override does it.
            RadioButton_DefaultArticleInlayCustomerAddressCharacterContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Ansprechpartner-Adresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayCustomerAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayCustomerAddressCharacterContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayCustomerAddressCharacterContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Besuchsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayDistributorAddressCharacterVisitor_1Normal As String
        Get
            ' Supplier (Distributor) group, with the same four address kinds and naming as the
            ' customer group. Only the party part of the name differs, so a typo there points at
            ' the wrong private member.
            Return RadioButton_DefaultArticleInlayDistributorAddressCharacterVisitor_1Normal_Private
        End Get
        Set(value As String)
            ' Unguarded like the customer setters, so Nothing passes straight through to storage.
            RadioButton_DefaultArticleInlayDistributorAddressCharacterVisitor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Besuchsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayDistributorAddressCharacterVisitor_3ToolTipNormal As String
        Get
            ' Visit-address tooltip for suppliers. It is stored apart from the customer tooltip
            ' with the same wording, so translating one does not translate the other.
            Return RadioButton_DefaultArticleInlayDistributorAddressCharacterVisitor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayDistributorAddressCharacterVisitor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Lieferadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Lieferadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayDistributorAddressCharacterShipping_1Normal As String
        Get
            ' Supplier shipping caption. The _1Normal and _3ToolTipNormal suffixes mark caption
            ' and tooltip of the same radio button.
            Return RadioButton_DefaultArticleInlayDistributorAddressCharacterShipping_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayDistributorAddressCharacterShipping_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Lieferadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Lieferadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayDistributorAddressCharacterShipping_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayDistributorAddressCharacterShipping_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayDistributorAddressCharacterShipping_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Rechnungsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayDistributorAddressCharacterBilling_1Normal As String
        Get
            ' Supplier billing caption, read without any fallback to the customer text.
            Return RadioButton_DefaultArticleInlayDistributorAddressCharacterBilling_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayDistributorAddressCharacterBilling_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Rechnungsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayDistributorAddressCharacterBilling_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayDistributorAddressCharacterBilling_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayDistributorAddressCharacterBilling_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Ansprechpartner-Adresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayDistributorAddressCharacterContactPerson_1Normal As String
        Get
            ' Supplier contact-person caption, the last of the four supplier choices.
            Return RadioButton_DefaultArticleInlayDistributorAddressCharacterContactPerson_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayDistributorAddressCharacterContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Ansprechpartner-Adresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayDistributorAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayDistributorAddressCharacterContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayDistributorAddressCharacterContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Besuchsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAgentAddressCharacterVisitor_1Normal As String
        Get
            ' Agent group, again with four address kinds and separate caption and tooltip strings
            ' for each.
            Return RadioButton_DefaultArticleInlayAgentAddressCharacterVisitor_1Normal_Private
        End Get
        Set(value As String)
            ' Nothing is stored unchanged, the same as in the customer and supplier groups.
            RadioButton_DefaultArticleInlayAgentAddressCharacterVisitor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Besuchsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAgentAddressCharacterVisitor_3ToolTipNormal As String
        Get
            ' Agent visit-address tooltip. It has its own storage, independent of the caption
            ' above.
            Return RadioButton_DefaultArticleInlayAgentAddressCharacterVisitor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAgentAddressCharacterVisitor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Lieferadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Lieferadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAgentAddressCharacterShipping_1Normal As String
        Get
            ' Agent shipping caption, read as last assigned.
            Return RadioButton_DefaultArticleInlayAgentAddressCharacterShipping_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAgentAddressCharacterShipping_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Lieferadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Lieferadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAgentAddressCharacterShipping_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayAgentAddressCharacterShipping_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAgentAddressCharacterShipping_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Rechnungsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAgentAddressCharacterBilling_1Normal As String
        Get
            ' Agent billing caption, read as last assigned, including Nothing.
            Return RadioButton_DefaultArticleInlayAgentAddressCharacterBilling_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAgentAddressCharacterBilling_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Rechnungsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAgentAddressCharacterBilling_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayAgentAddressCharacterBilling_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAgentAddressCharacterBilling_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Ansprechpartner-Adresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAgentAddressCharacterContactPerson_1Normal As String
        Get
            ' Agent contact-person caption, closing the agent group.
            Return RadioButton_DefaultArticleInlayAgentAddressCharacterContactPerson_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAgentAddressCharacterContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Ansprechpartner-Adresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAgentAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayAgentAddressCharacterContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAgentAddressCharacterContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Besuchsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAssociationAddressCharacterVisitor_1Normal As String
        Get
            ' Association group, the last of the four party types, laid out the same as the three
            ' before it.
            Return RadioButton_DefaultArticleInlayAssociationAddressCharacterVisitor_1Normal_Private
        End Get
        Set(value As String)
            ' No guard here either. Whatever the translation source supplies, Nothing included,
            ' becomes the stored caption.
            RadioButton_DefaultArticleInlayAssociationAddressCharacterVisitor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Besuchsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAssociationAddressCharacterVisitor_3ToolTipNormal As String
        Get
            ' Association visit-address tooltip, independent of its caption.
            Return RadioButton_DefaultArticleInlayAssociationAddressCharacterVisitor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAssociationAddressCharacterVisitor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Lieferadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Lieferadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAssociationAddressCharacterShipping_1Normal As String
        Get
            ' Association shipping caption.
            Return RadioButton_DefaultArticleInlayAssociationAddressCharacterShipping_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAssociationAddressCharacterShipping_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Lieferadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Lieferadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAssociationAddressCharacterShipping_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayAssociationAddressCharacterShipping_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAssociationAddressCharacterShipping_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Rechnungsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAssociationAddressCharacterBilling_1Normal As String
        Get
            ' Association billing caption.
            Return RadioButton_DefaultArticleInlayAssociationAddressCharacterBilling_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAssociationAddressCharacterBilling_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Rechnungsadresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAssociationAddressCharacterBilling_3ToolTipNormal As String
        Get
            Return RadioButton_DefaultArticleInlayAssociationAddressCharacterBilling_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_DefaultArticleInlayAssociationAddressCharacterBilling_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Ansprechpartner-Adresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAssociationAddressCharacterContactPerson_1Normal As String
        Get
            ' Association contact-person caption.
            Return RadioButton_DefaultArticleInlayAssociationAddressCharacterContactPerson_1Normal_Private
        End Get
        Set(value As String)
            ' The last setter in the region. Like every radio-button setter here, it replaces the
            ' stored string unconditionally.
            RadioButton_DefaultArticleInlayAssociationAddressCharacterContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Ansprechpartner-Adresse' an.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_DefaultArticleInlayAssociationAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            ' Association contact-person tooltip. It pairs with the caption above it and is stored
            ' apart from it.
            Return RadioButton_DefaultArticleInlayAssociationAddressCharacterContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' An unconditional store, so a Nothing tooltip is kept and returned as Nothing.
            RadioButton_DefaultArticleInlayAssociationAddressCharacterContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#End Region

End Class
