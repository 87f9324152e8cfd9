Partial Public Class LanguageOptions_English
    Inherits LanguageOptions


#Region "Fenster"


#Region "Hauptfenster"


#Region "Beleg"

    ''' <summary>
    ''' Each caption here overrides a property declared on LanguageOptions. Code that reads the
    ''' property through the base type gets the value held by this class. The override must keep the
    ''' exact type the base declares: TextType for buttons, Text for labels.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Lieferadresse' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_AddressShipping As TextType
        Get
            ' The getter returns the stored field with no fallback, so an unset caption reads back
            ' as whatever the field was initialised to.
            Return _btn_Main_Document_AddressShipping
        End Get
        Set(value As TextType)
            ' The setter stores the value as given, with no check. Assigning Nothing keeps
            ' Nothing, and the next read returns it unchanged.
            _btn_Main_Document_AddressShipping = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text is what the property grid shows in its help area when this entry is
    ''' selected. It is independent of the caption value being edited.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Rechnungsadresse' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_AddressBilling As TextType
        Get
            ' Reads the billing-address caption from its own field,
            ' _btn_Main_Document_AddressBilling, which no other property declared here uses, so it
            ' can differ freely from the shipping-address caption above.
            Return _btn_Main_Document_AddressBilling
        End Get
        Set(value As TextType)
            ' Replaces the billing-address caption outright. The setter raises no event, so a
            ' button that already shows the old caption gets no signal from here to refresh.
            _btn_Main_Document_AddressBilling = value
        End Set
    End Property

    ''' <summary>
    ''' All entries share these three attributes. Category files the entry under the "Main_Document"
    ''' group in a property grid, Description gives its help text, and
    ''' DesignerSerializationVisibility.Content makes the designer serializer write out the contents
    ''' of the caption object instead of the object itself. Every entry must spell the category
    ''' string identically, since one differing character would open a separate group in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Ansprechpartner' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_AddressContactPerson As TextType
        Get
            Return _btn_Main_Document_AddressContactPerson
        End Get
        Set(value As TextType)
            ' Stores the caption for the contact-person button ('Ansprechpartner'). Like every
            ' setter here it takes the value as given, so trimming, defaulting or validating a
            ' caption has to happen before it is assigned.
            _btn_Main_Document_AddressContactPerson = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Kopftext' (header text) button. Header and the Footer entry
    ''' below are separate captions in separate fields, so giving them the same text means setting
    ''' both.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Kopftext' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Header As TextType
        Get
            Return _btn_Main_Document_Header
        End Get
        Set(value As TextType)
            ' Writes only the header caption field. For example, after Header is set to a new
            ' value, reading Footer still returns whatever it held before.
            _btn_Main_Document_Header = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Fusstext' (footer text) button, the counterpart of Header
    ''' above, with its own field.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Fusstext' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Footer As TextType
        Get
            Return _btn_Main_Document_Footer
        End Get
        Set(value As TextType)
            _btn_Main_Document_Footer = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Belegtext' (document text) button. It is a different caption
    ''' from Header and Footer, and from the lbl_ label entries further down, which use the Text
    ''' type instead of TextType.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Belegtext' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_DocumentText As TextType
        Get
            ' Returns the document-text caption unchanged. The getter does no lookup or
            ' translation, so the English wording is exactly what was stored in
            ' _btn_Main_Document_DocumentText.
            Return _btn_Main_Document_DocumentText
        End Get
        Set(value As TextType)
            _btn_Main_Document_DocumentText = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Verband' (association) button. Only the member name and its
    ''' field carry the English term Association.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Verband' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Association As TextType
        Get
            Return _btn_Main_Document_Association
        End Get
        Set(value As TextType)
            ' Stores the association caption without touching any other field, so the captions of
            ' neighbouring buttons stay as they were.
            _btn_Main_Document_Association = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Vertreter 2' (agent 2) button. Agent2 and Agent3 below are
    ''' two buttons with two captions, and the lbl_Main_Document_Agent label near the end is a
    ''' third, separate entry of type Text.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Vertreter 2' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Agent2 As TextType
        Get
            Return _btn_Main_Document_Agent2
        End Get
        Set(value As TextType)
            ' Writes only the agent-2 caption. For example, setting Agent2 leaves Agent3 and the
            ' agent label reading back whatever they held before.
            _btn_Main_Document_Agent2 = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Vertreter 3' (agent 3) button, declared right after Agent2
    ''' with the same attributes and the same plain field access.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Vertreter 3' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Agent3 As TextType
        Get
            ' Returns the agent-3 caption from _btn_Main_Document_Agent3, a field distinct from
            ' the agent-2 one, so the two buttons can be labelled differently.
            Return _btn_Main_Document_Agent3
        End Get
        Set(value As TextType)
            _btn_Main_Document_Agent3 = value
        End Set
    End Property

    ''' <summary>
    ''' The member name keeps the spelling "Saison". Renaming it would no longer match the
    ''' overridden base property and would break compilation.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Saison' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Saison As TextType
        Get
            ' Returns the season caption stored in _btn_Main_Document_Saison, a field that carries
            ' the same spelling as the property.
            Return _btn_Main_Document_Saison
        End Get
        Set(value As TextType)
            ' Stores the season caption as given. Like the other setters it does not compare the
            ' value with the current one, so assigning the same caption again simply rewrites the
            ' field.
            _btn_Main_Document_Saison = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Projekt' (project) button. Project and Object below are
    ''' separate captions with separate fields.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Projekt' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Project As TextType
        Get
            Return _btn_Main_Document_Project
        End Get
        Set(value As TextType)
            _btn_Main_Document_Project = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Objekt' button. The full member name
    ''' btn_Main_Document_Object is what ties it to the base declaration.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Objekt' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Object As TextType
        Get
            Return _btn_Main_Document_Object
        End Get
        Set(value As TextType)
            ' Stores the object caption. Nothing here keeps it in step with the project caption
            ' above.
            _btn_Main_Document_Object = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'voraussichtlicher Lieferzeitraum' (expected delivery period)
    ''' button, which the member name shortens to ExpectedDelivery.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - voraussichtlicher Lieferzeitraum' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_ExpectedDelivery As TextType
        Get
            ' Returns the expected-delivery caption. The getter has no side effects, so a grid or
            ' form may read it any number of times.
            Return _btn_Main_Document_ExpectedDelivery
        End Get
        Set(value As TextType)
            _btn_Main_Document_ExpectedDelivery = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Wiedervorlage' (resubmission) button, which the member name
    ''' renders as Reminder.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Wiedervorlage' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Reminder As TextType
        Get
            Return _btn_Main_Document_Reminder
        End Get
        Set(value As TextType)
            _btn_Main_Document_Reminder = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Liefer-Art' (delivery type) button while the member is
    ''' called DeliveryCondition. Searching the code for one term will not find the other.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Liefer-Art' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_DeliveryCondition As TextType
        Get
            Return _btn_Main_Document_DeliveryCondition
        End Get
        Set(value As TextType)
            ' Stores the delivery-type caption. It is independent of the dispatch caption that
            ' follows.
            _btn_Main_Document_DeliveryCondition = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Versand-Art' (shipping method) button. It is held in its own
    ''' field, apart from the delivery-type caption above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Versand-Art' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Dispatch As TextType
        Get
            Return _btn_Main_Document_Dispatch
        End Get
        Set(value As TextType)
            _btn_Main_Document_Dispatch = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Container' button, and here the German and English words
    ''' coincide.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Container' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Container As TextType
        Get
            Return _btn_Main_Document_Container
        End Get
        Set(value As TextType)
            _btn_Main_Document_Container = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Umlagen' (cost allocations) button. The plural in the
    ''' description and the singular CostAllocation name refer to the same single caption.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Umlagen' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_CostAllocation As TextType
        Get
            Return _btn_Main_Document_CostAllocation
        End Get
        Set(value As TextType)
            ' Stores the cost-allocation caption, replacing any earlier value with no merge or
            ' append.
            _btn_Main_Document_CostAllocation = value
        End Set
    End Property

    ''' <summary>
    ''' The member name uses DocumentLink while its description speaks of "Übernahme". Renaming
    ''' either one does not change the other, and the grid lists the entry under the member name
    ''' unless a display name is set.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Übernahme' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_DocumentLink As TextType
        Get
            ' Returns the caption for the button the description calls 'Übernahme' (transfer). Its
            ' field follows the member name: _btn_Main_Document_DocumentLink.
            Return _btn_Main_Document_DocumentLink
        End Get
        Set(value As TextType)
            ' Stores the transfer caption. The label lbl_Main_Document_Link near the end is a
            ' different entry of type Text, so this button and that label can be worded
            ' differently.
            _btn_Main_Document_DocumentLink = value
        End Set
    End Property

    ''' <summary>
    ''' Start and end of the automatic billing run are two independent captions with their own
    ''' fields. Changing one leaves the other untouched.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Automatische Rechnungserstellung - Start' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_ControlBilling_Start As TextType
        Get
            ' Returns the caption for starting the automatic billing run ('Automatische
            ' Rechnungserstellung - Start').
            Return _btn_Main_Document_ControlBilling_Start
        End Get
        Set(value As TextType)
            ' Stores the start caption. The heading for the same run is the label
            ' lbl_Main_Document_ControlBilling_Headline, typed Text, which is set separately.
            _btn_Main_Document_ControlBilling_Start = value
        End Set
    End Property

    ''' <summary>
    ''' Declaration order does not set the display order when the grid sorts alphabetically inside a
    ''' category. These two entries then appear wherever their names fall.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Automatische Rechnungserstellung - Ende' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_ControlBilling_End As TextType
        Get
            ' Returns the caption for ending the automatic billing run ('Automatische
            ' Rechnungserstellung - Ende').
            Return _btn_Main_Document_ControlBilling_End
        End Get
        Set(value As TextType)
            _btn_Main_Document_ControlBilling_End = value
        End Set
    End Property

    ''' <summary>
    ''' The position-entry captions share the prefix btn_Main_Document_Position_, which keeps them
    ''' next to each other in an alphabetically sorted grid.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Normal-Position' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Position_Normal As TextType
        Get
            ' Returns the caption for the button that enters a normal item ('Eingabe
            ' Normal-Position').
            Return _btn_Main_Document_Position_Normal
        End Get
        Set(value As TextType)
            ' Stores the normal-item caption. The other Position_ entries below keep their own
            ' fields, so each item-type button has to be labelled separately.
            _btn_Main_Document_Position_Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the button for entering a contingency item ('Eventual-Position'),
    ''' which the member name calls ContingencyItem.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Eventual-Position' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Position_ContingencyItem As TextType
        Get
            Return _btn_Main_Document_Position_ContingencyItem
        End Get
        Set(value As TextType)
            _btn_Main_Document_Position_ContingencyItem = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the button for entering a comment among the document items
    ''' ('Eingabe Kommentar').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Kommentar' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Position_Comment As TextType
        Get
            Return _btn_Main_Document_Position_Comment
        End Get
        Set(value As TextType)
            _btn_Main_Document_Position_Comment = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the button for entering a subtotal ('Zwischensumme'). Only the
    ''' caption is held here, not any total.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Zwischensumme' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Position_SubTotal As TextType
        Get
            Return _btn_Main_Document_Position_SubTotal
        End Get
        Set(value As TextType)
            _btn_Main_Document_Position_SubTotal = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the button for entering a page feed ('Seitenvorschub'), which the
    ''' member name calls FormFeed.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Eingabe Seitenvorschubs' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Position_FormFeed As TextType
        Get
            Return _btn_Main_Document_Position_FormFeed
        End Get
        Set(value As TextType)
            ' Stores the page-feed caption in _btn_Main_Document_Position_FormFeed, separate from
            ' the subtotal and comment captions above.
            _btn_Main_Document_Position_FormFeed = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the 'Artikel-Info' (article info) button. It is the last caption
    ''' of the Position_ group and the last TextType entry declared here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Position - Artikel-Info' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Main_Document_Position_ArticleInfo As TextType
        Get
            ' Returns the article-info caption. Every getter after this point returns a Text value
            ' rather than a TextType one.
            Return _btn_Main_Document_Position_ArticleInfo
        End Get
        Set(value As TextType)
            _btn_Main_Document_Position_ArticleInfo = value
        End Set
    End Property

    ''' <summary>
    ''' From here on the entries are label captions typed as Text, not TextType. Moving a caption
    ''' between the button and label groups needs the base declaration to change as well, not only
    ''' this override.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Zusatzeingabe - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_AdditionalInput_Headline As Text
        Get
            ' Returns the heading for the additional-input area ('Zusatzeingabe - Überschrift'),
            ' the first label caption of type Text.
            Return _lbl_Main_Document_AdditionalInput_Headline
        End Get
        Set(value As Text)
            ' Stores the additional-input heading. The parameter is typed Text to match the base
            ' declaration, so a value of another type can be assigned only if Visual Basic can
            ' convert it to Text.
            _lbl_Main_Document_AdditionalInput_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The commercial-agency headings come as one general heading plus one per document kind:
    ''' offering, order, delivery, bill and credit. Adding a kind here needs a matching abstract or
    ''' overridable member on the base class.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_CommercialAgency_Headline As Text
        Get
            ' Returns the general commercial-agency heading ('Handelsvertretung - Überschrift'),
            ' the general member of the set whose per-kind headings follow.
            Return _lbl_Main_Document_CommercialAgency_Headline
        End Get
        Set(value As Text)
            ' Stores the general heading only. The offering, order, delivery, bill and credit
            ' headings are not derived from it and stay as they were.
            _lbl_Main_Document_CommercialAgency_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the commercial-agency heading for an offering ('Angebot').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Angebot - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_CommercialAgency_Offering_Headline As Text
        Get
            Return _lbl_Main_Document_CommercialAgency_Offering_Headline
        End Get
        Set(value As Text)
            ' Stores the offering heading. Its billing counterpart,
            ' lbl_Main_Document_Billing_Offering_Headline, is a different field and is not updated
            ' with it.
            _lbl_Main_Document_CommercialAgency_Offering_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the commercial-agency heading for an order ('Auftrag').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Auftrag - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_CommercialAgency_Order_Headline As Text
        Get
            Return _lbl_Main_Document_CommercialAgency_Order_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Document_CommercialAgency_Order_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the commercial-agency heading for a delivery note
    ''' ('Lieferschein'), which the member name shortens to Delivery.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Lieferschein - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_CommercialAgency_Delivery_Headline As Text
        Get
            Return _lbl_Main_Document_CommercialAgency_Delivery_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Document_CommercialAgency_Delivery_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the commercial-agency heading for an invoice ('Rechnung'), which
    ''' the member name calls Bill.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Rechnung - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_CommercialAgency_Bill_Headline As Text
        Get
            Return _lbl_Main_Document_CommercialAgency_Bill_Headline
        End Get
        Set(value As Text)
            ' Stores the commercial-agency invoice heading. For example, setting it leaves
            ' lbl_Main_Document_Billing_Bill_Headline unchanged, so both must be set to show the
            ' same word in both places.
            _lbl_Main_Document_CommercialAgency_Bill_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the commercial-agency heading for a credit note ('Gutschrift'),
    ''' the last of that set.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Handelsvertretung - Gutschrift - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_CommercialAgency_Credit_Headline As Text
        Get
            Return _lbl_Main_Document_CommercialAgency_Credit_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Document_CommercialAgency_Credit_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The billing headings repeat the commercial-agency set and add Request, Booking and
    ''' AccountStatement. Each heading is a separate property, so a shared caption must be entered
    ''' once per property.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Billing_Headline As Text
        Get
            ' Returns the general billing heading ('Fakturation - Überschrift'). It is not linked
            ' to the general commercial-agency heading.
            Return _lbl_Main_Document_Billing_Headline
        End Get
        Set(value As Text)
            ' Stores the general billing heading without affecting any of the per-kind billing
            ' headings below.
            _lbl_Main_Document_Billing_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the billing heading for an offering. It mirrors the
    ''' commercial-agency offering heading but reads and writes its own field.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Angebot - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Billing_Offering_Headline As Text
        Get
            Return _lbl_Main_Document_Billing_Offering_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Document_Billing_Offering_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the billing heading for an order ('Auftrag').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Auftrag - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Billing_Order_Headline As Text
        Get
            Return _lbl_Main_Document_Billing_Order_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Document_Billing_Order_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the billing heading for a delivery note ('Lieferschein').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Lieferschein - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Billing_Delivery_Headline As Text
        Get
            Return _lbl_Main_Document_Billing_Delivery_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Document_Billing_Delivery_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the billing heading for an invoice ('Rechnung').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Rechnung - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Billing_Bill_Headline As Text
        Get
            Return _lbl_Main_Document_Billing_Bill_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Document_Billing_Bill_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the billing heading for a credit note ('Gutschrift'), the last
    ''' kind shared with the commercial-agency set.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Gutschrift - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Billing_Credit_Headline As Text
        Get
            Return _lbl_Main_Document_Billing_Credit_Headline
        End Get
        Set(value As Text)
            ' Stores the billing credit-note heading. The three billing headings that follow have
            ' no commercial-agency counterparts among these properties.
            _lbl_Main_Document_Billing_Credit_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the heading for a request to a supplier ('Anfrage beim
    ''' Lieferant'), which the member name shortens to Request.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Anfrage beim Lieferant - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Billing_Request_Headline As Text
        Get
            ' Returns the supplier-request heading, which is held in a different field from both
            ' the Order heading above and the Booking heading below.
            Return _lbl_Main_Document_Billing_Request_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Document_Billing_Request_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the heading for an order placed with a supplier ('Bestellung beim
    ''' Lieferant'). The member name calls it Booking, not Order, which keeps it apart from
    ''' lbl_Main_Document_Billing_Order_Headline.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Bestellung beim Lieferant - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Billing_Booking_Headline As Text
        Get
            Return _lbl_Main_Document_Billing_Booking_Headline
        End Get
        Set(value As Text)
            ' Stores the supplier-order heading in _lbl_Main_Document_Billing_Booking_Headline.
            ' Assigning to Billing_Order_Headline instead would change the other heading and leave
            ' this one as it was.
            _lbl_Main_Document_Billing_Booking_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the heading for an account statement ('Kontoauszug'), the last of
    ''' the Billing_ headings.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Kontoauszug - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Billing_AccountStatement_Headline As Text
        Get
            Return _lbl_Main_Document_Billing_AccountStatement_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Document_Billing_AccountStatement_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This heading belongs to the same category as the billing headings, but its name starts with
    ''' ControlBilling. An alphabetically sorted grid places it by that name, not beside the Billing
    ''' entries declared above it.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Fakturation - Automatische Rechnungserstellung - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_ControlBilling_Headline As Text
        Get
            ' Returns the heading for the automatic billing run. The two ControlBilling_ buttons
            ' hold the start and end captions for the same run.
            Return _lbl_Main_Document_ControlBilling_Headline
        End Get
        Set(value As Text)
            ' Stores the automatic-billing heading and leaves the start and end button captions
            ' untouched.
            _lbl_Main_Document_ControlBilling_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the label for a link ('Verknüpfung'). It is a label of type Text,
    ''' distinct from the DocumentLink button caption.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Verknüpfung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Link As Text
        Get
            Return _lbl_Main_Document_Link
        End Get
        Set(value As Text)
            ' Stores the link label. For example, setting it to a new word leaves
            ' btn_Main_Document_DocumentLink reading back its own earlier caption.
            _lbl_Main_Document_Link = value
        End Set
    End Property

    ''' <summary>
    ''' Date and CreationDate are separate captions. Filling one does not supply a value for the
    ''' other.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Datum' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Date As Text
        Get
            ' Returns the document date label ('Datum') from _lbl_Main_Document_Date.
            Return _lbl_Main_Document_Date
        End Get
        Set(value As Text)
            _lbl_Main_Document_Date = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the label for the creation date ('Erstellungs-Datum').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Erstellungs-Datum' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_CreationDate As Text
        Get
            Return _lbl_Main_Document_CreationDate
        End Get
        Set(value As Text)
            _lbl_Main_Document_CreationDate = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the label for the supplier ('Lieferant'), which the member name
    ''' calls Distributor. The same German word appears in the Request and Booking heading
    ''' descriptions, but those are separate entries.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Lieferant' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Distributor As Text
        Get
            Return _lbl_Main_Document_Distributor
        End Get
        Set(value As Text)
            _lbl_Main_Document_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' The description names this the label for the agent ('Vertreter'), the last entry declared
    ''' here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Vertreter' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Main_Document_Agent As Text
        Get
            ' Returns the agent label. It is a Text entry, separate from the Agent2 and Agent3
            ' button captions, which are TextType.
            Return _lbl_Main_Document_Agent
        End Get
        Set(value As Text)
            ' Stores the agent label only. For example, after it is assigned,
            ' btn_Main_Document_Agent2 and btn_Main_Document_Agent3 still read back their previous
            ' captions.
            _lbl_Main_Document_Agent = value
        End Set
    End Property

#End Region

#End Region


#End Region

End Class
