' Holds display texts, such as captions, labels, text-field and list-view texts and one message,
' as public properties grouped under a "Dashboard" category and a "State" category. Every property
' pairs a Get and a Set over an underscore-prefixed field of the same name, with no checks,
' defaults, conversion or change events, so a read returns exactly the last value stored. The
' Category attribute sorts each entry into its group in a property grid. Description supplies the
' help text shown for the selected entry. DesignerSerializationVisibility.Content tells the
' designer serializer to write out the contents of each value instead of the value itself. All
' properties are Overridable, so a derived class can change how a single text is read or stored,
' and the class declares that it implements iLanguage_KanBan.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Dashboard"

    ''' <summary>
    ''' The Dashboard region holds only String properties, so each entry is one plain text with no
    ''' nested members for Content serialization to walk into. The property name is part of the
    ''' public surface and is what designer-generated code assigns, so it has to stay exactly as it
    ''' stands; renaming it breaks every caller and any generated assignment that uses it.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag löschen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_DisplayOtherCustomers As String
        Get
            ' Returns the field directly. Before any Set, this is whatever the field was
            ' initialized to, and no fallback caption is substituted when that is Nothing, so
            ' whatever displays it receives Nothing unchanged.
            Return _cmnu_Dashboard_DisplayOtherCustomers
        End Get
        Set(value As String)
            ' Accepts any string, including Nothing or an empty string, and replaces the previous
            ' caption outright. For example, after setting "Show others" and then Nothing, the
            ' getter returns Nothing rather than "Show others".
            _cmnu_Dashboard_DisplayOtherCustomers = value
        End Set
    End Property
    ''' <summary>
    ''' This caption has its own field, separate from the ...Search variant below. Setting one
    ''' leaves the other untouched, so each must be assigned on its own if both are to differ from
    ''' their initial values.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag an den anderen Kunden transferieren' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_MoveTempTalbeAgreementToCustomer As String
        Get
            Return _cmnu_Dashboard_MoveTempTalbeAgreementToCustomer
        End Get
        Set(value As String)
            _cmnu_Dashboard_MoveTempTalbeAgreementToCustomer = value
        End Set
    End Property
    ''' <summary>
    ''' This is the second of the two transfer captions. Nothing in this class copies or derives it
    ''' from cmnu_Dashboard_MoveTempTalbeAgreementToCustomer.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag an einen anderen Kunden übertragen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_MoveTempTalbeAgreementToCustomerSearch As String
        Get
            Return _cmnu_Dashboard_MoveTempTalbeAgreementToCustomerSearch
        End Get
        Set(value As String)
            _cmnu_Dashboard_MoveTempTalbeAgreementToCustomerSearch = value
        End Set
    End Property
    ''' <summary>
    ''' Stored separately from any non-separate "go to agreement" text. This file holds no such
    ''' counterpart, so this property is the only agreement-navigation caption kept here.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zum Vertrag separat' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToAgreementSeperate As String
        Get
            Return _cmnu_Dashboard_GoToAgreementSeperate
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToAgreementSeperate = value
        End Set
    End Property
    ''' <summary>
    ''' The confirm and not-confirm captions are independent fields. Assigning a translation to one
    ''' does not fill in its opposite, so a language set that fills only one leaves the other at its
    ''' initial value.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag auf bestätigt setzen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_AgreementToConfirm As String
        Get
            ' Because the getter is Overridable, a derived class can return a computed text here,
            ' and every reader of this property then sees that override instead of the stored
            ' field.
            Return _cmnu_Dashboard_AgreementToConfirm
        End Get
        Set(value As String)
            _cmnu_Dashboard_AgreementToConfirm = value
        End Set
    End Property
    ''' <summary>
    ''' This is the negative counterpart of cmnu_Dashboard_AgreementToConfirm. The two setters share
    ''' no state, so their order of assignment does not matter.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag auf nicht bestätigt setzen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_AgreementToNotConfirm As String
        Get
            Return _cmnu_Dashboard_AgreementToNotConfirm
        End Get
        Set(value As String)
            _cmnu_Dashboard_AgreementToNotConfirm = value
        End Set
    End Property
    ''' <summary>
    ''' The complete and not-complete pair follows the same independent-field layout. Each
    ''' property's Description is attribute metadata only and is never read or checked by the getter
    ''' or setter.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag auf vollständig bearbeitet setzen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_AgreementToComplete As String
        Get
            Return _cmnu_Dashboard_AgreementToComplete
        End Get
        Set(value As String)
            _cmnu_Dashboard_AgreementToComplete = value
        End Set
    End Property
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag auf nicht vollständig bearbeitet setzen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_AgreementToNotComplete As String
        Get
            ' A derived class that overrides only this getter, and not the setter, still stores
            ' assigned values in the field, but readers see whatever the override returns.
            Return _cmnu_Dashboard_AgreementToNotComplete
        End Get
        Set(value As String)
            _cmnu_Dashboard_AgreementToNotComplete = value
        End Set
    End Property
    ''' <summary>
    ''' The ticket navigation captions come as a plain and a "Seperate" variant, each in its own
    ''' field, just like the agreement navigation entry above.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zum Ticket' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToTicket As String
        Get
            Return _cmnu_Dashboard_GoToTicket
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToTicket = value
        End Set
    End Property
    ''' <summary>
    ''' Keep this name as it stands. Generated designer code and callers reference the property by
    ''' this exact identifier.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Ticket seperat aufrufen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToTicketSeperate As String
        Get
            Return _cmnu_Dashboard_GoToTicketSeperate
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToTicketSeperate = value
        End Set
    End Property
    ''' <summary>
    ''' Starting work on a ticket and closing it (next property) are separate captions. No state
    ''' links them, so setting one has no effect on the other.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Ticket in Bearbeitung übernehmen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_TicketBeginToEdit As String
        Get
            Return _cmnu_Dashboard_TicketBeginToEdit
        End Get
        Set(value As String)
            _cmnu_Dashboard_TicketBeginToEdit = value
        End Set
    End Property
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Ticket beenden ohne Meldung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_TicketClose As String
        Get
            Return _cmnu_Dashboard_TicketClose
        End Get
        Set(value As String)
            _cmnu_Dashboard_TicketClose = value
        End Set
    End Property
    ''' <summary>
    ''' The three "mark" entries from here on each have their own field. Tell them apart by property
    ''' name when editing them in code.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Als erledigt kennzeichen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_MarkAsDone As String
        Get
            Return _cmnu_Dashboard_MarkAsDone
        End Get
        Set(value As String)
            _cmnu_Dashboard_MarkAsDone = value
        End Set
    End Property
    ''' <summary>
    ''' Stores a single string. Unlike the Text-typed properties in the State region, it has no
    ''' nested members for the designer to serialize.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Als erledigt kennzeichen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_MarkAsReaded As String
        Get
            Return _cmnu_Dashboard_MarkAsReaded
        End Get
        Set(value As String)
            _cmnu_Dashboard_MarkAsReaded = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of cmnu_Dashboard_MarkAsReaded. Clearing this caption to Nothing does not touch
    ''' the caption for marking as read.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Als erledigt kennzeichen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_RemoveReaded As String
        Get
            Return _cmnu_Dashboard_RemoveReaded
        End Get
        Set(value As String)
            _cmnu_Dashboard_RemoveReaded = value
        End Set
    End Property
    ''' <summary>
    ''' The remove and change-worker captions form the last Dashboard pair. Both are plain strings
    ''' stored without validation.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Bearbeiter entfernen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_WorkerRemove As String
        Get
            Return _cmnu_Dashboard_WorkerRemove
        End Get
        Set(value As String)
            _cmnu_Dashboard_WorkerRemove = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last Dashboard entry. Adding a new entry here means following the same pattern:
    ''' the three attributes, an Overridable property and a matching underscore field.
    ''' </summary>
    <ComponentModel.Category("Dashboard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Bearbeiter festlegen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_WorkerChange As String
        Get
            Return _cmnu_Dashboard_WorkerChange
        End Get
        Set(value As String)
            _cmnu_Dashboard_WorkerChange = value
        End Set
    End Property
#End Region

#Region "State"

    ''' <summary>
    ''' btn_State is the only TextType-typed property in this file. With Content visibility,
    ''' designer-generated code reads this getter and sets members on the returned object instead of
    ''' calling the setter with a new one, so if the field holds Nothing there are no members to
    ''' write.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Land' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_State As TextType
        Get
            ' Every reader shares the object returned here, not a copy made by this getter.
            ' Whether later changes to its members are visible elsewhere depends on TextType
            ' itself.
            Return _btn_State
        End Get
        Set(value As TextType)
            _btn_State = value
        End Set
    End Property
    ''' <summary>
    ''' From here on, the State region switches to the Text type for labels and text fields, while
    ''' list-view columns and the message stay String. Changing a property's type changes what
    ''' Content serialization writes for it.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Headline As Text
        Get
            Return _lbl_State_Headline
        End Get
        Set(value As Text)
            _lbl_State_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' The headline, register-headline, search-headline and selection-headline texts are four
    ''' separate fields. Assigning one never fills the others.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Headline_Register As Text
        Get
            Return _lbl_State_Headline_Register
        End Get
        Set(value As Text)
            _lbl_State_Headline_Register = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Headline_Search As Text
        Get
            Return _lbl_State_Headline_Search
        End Get
        Set(value As Text)
            _lbl_State_Headline_Search = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Headline_Selection As Text
        Get
            Return _lbl_State_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_State_Headline_Selection = value
        End Set
    End Property
    ''' <summary>
    ''' lbl_State_Name has a text-field counterpart, txt_State_Name, further down. The two are
    ''' separate properties with separate fields, so a label text and a text-field text can differ.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Name' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Name As Text
        Get
            Return _lbl_State_Name
        End Get
        Set(value As Text)
            _lbl_State_Name = value
        End Set
    End Property
    ''' <summary>
    ''' This label pairs with txt_State_Identifier, and the list column lsv_clm_State_Identifier
    ''' holds a third, String-typed text for the same subject.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Länderkennung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Identifier As Text
        Get
            Return _lbl_State_Identifier
        End Get
        Set(value As Text)
            _lbl_State_Identifier = value
        End Set
    End Property
    ''' <summary>
    ''' This label has no txt_ counterpart in this file. The same holds for the three "active"
    ''' labels below.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Europäische Union' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_EU As Text
        Get
            Return _lbl_State_EU
        End Get
        Set(value As Text)
            _lbl_State_EU = value
        End Set
    End Property
    ''' <summary>
    ''' Pairs with txt_State_EDIIdentifier. The getter returns the stored Text object and does no
    ''' formatting.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - EDI-Kennung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_EDIIdentifier As Text
        Get
            Return _lbl_State_EDIIdentifier
        End Get
        Set(value As Text)
            _lbl_State_EDIIdentifier = value
        End Set
    End Property
    ''' <summary>
    ''' This prefix label has two relatives: txt_State_Prefix and the String column
    ''' lsv_clm_State_Prefix. All three are set independently.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Ländervorwahl' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Prefix As Text
        Get
            Return _lbl_State_Prefix
        End Get
        Set(value As Text)
            _lbl_State_Prefix = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Sprache' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Language As Text
        Get
            Return _lbl_State_Language
        End Get
        Set(value As Text)
            _lbl_State_Language = value
        End Set
    End Property
    ''' <summary>
    ''' This is one of three "active" labels (delivery, packet, transport). Each is a plain Text
    ''' property with no logic tying it to the surcharge labels that follow.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferung erlaubt' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_DeliveryActive As Text
        Get
            Return _lbl_State_DeliveryActive
        End Get
        Set(value As Text)
            _lbl_State_DeliveryActive = value
        End Set
    End Property
    ''' <summary>
    ''' This headline label sits above the surcharge labels. It is stored like the rest, so nothing
    ''' enforces that the surcharge texts below are set whenever this one is.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_DeliveryAddition_Headline As Text
        Get
            Return _lbl_State_DeliveryAddition_Headline
        End Get
        Set(value As Text)
            _lbl_State_DeliveryAddition_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' This name uses Delivery_ where its neighbours use DeliveryAddition_. Keep each name exactly
    ''' as written, since callers bind to the identifier, not to its pattern.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Paket erlaubt' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Delivery_PacketActive As Text
        Get
            Return _lbl_State_Delivery_PacketActive
        End Get
        Set(value As Text)
            _lbl_State_Delivery_PacketActive = value
        End Set
    End Property
    ''' <summary>
    ''' Net and gross are separate caption fields, and this class performs no calculation between
    ''' them. Setting the net label leaves the gross label as it was.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Paket (Netto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_DeliveryAddition_PacketNetSum As Text
        Get
            Return _lbl_State_DeliveryAddition_PacketNetSum
        End Get
        Set(value As Text)
            _lbl_State_DeliveryAddition_PacketNetSum = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Paket (Brutto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_DeliveryAddition_PacketGrossSum As Text
        Get
            Return _lbl_State_DeliveryAddition_PacketGrossSum
        End Get
        Set(value As Text)
            _lbl_State_DeliveryAddition_PacketGrossSum = value
        End Set
    End Property
    ''' <summary>
    ''' The transport "active" label mirrors lbl_State_Delivery_PacketActive for the transport case,
    ''' and is likewise independent of its net and gross labels.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Spedition erlaubt' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_Delivery_TransportActive As Text
        Get
            Return _lbl_State_Delivery_TransportActive
        End Get
        Set(value As Text)
            _lbl_State_Delivery_TransportActive = value
        End Set
    End Property
    ''' <summary>
    ''' This is the transport counterpart of lbl_State_DeliveryAddition_PacketNetSum, with the same
    ''' rule that no gross value is derived from it.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Spedition (Netto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_DeliveryAddition_TransportNetSum As Text
        Get
            Return _lbl_State_DeliveryAddition_TransportNetSum
        End Get
        Set(value As Text)
            _lbl_State_DeliveryAddition_TransportNetSum = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Spedition (Brutto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_State_DeliveryAddition_TransportGrossSum As Text
        Get
            Return _lbl_State_DeliveryAddition_TransportGrossSum
        End Get
        Set(value As Text)
            _lbl_State_DeliveryAddition_TransportGrossSum = value
        End Set
    End Property
    ''' <summary>
    ''' Text-field text for the name, stored apart from lbl_State_Name. Overriding one property in a
    ''' derived class has no effect on the other.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Name' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_State_Name As Text
        Get
            Return _txt_State_Name
        End Get
        Set(value As Text)
            _txt_State_Name = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Länderkennung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_State_Identifier As Text
        Get
            Return _txt_State_Identifier
        End Get
        Set(value As Text)
            _txt_State_Identifier = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - EDI-Kennung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_State_EDIIdentifier As Text
        Get
            Return _txt_State_EDIIdentifier
        End Get
        Set(value As Text)
            _txt_State_EDIIdentifier = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Ländervorwahl' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_State_Prefix As Text
        Get
            Return _txt_State_Prefix
        End Get
        Set(value As Text)
            _txt_State_Prefix = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Sprache' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_State_Language As Text
        Get
            Return _txt_State_Language
        End Get
        Set(value As Text)
            _txt_State_Language = value
        End Set
    End Property
    ''' <summary>
    ''' The four txt_ surcharge properties mirror the four lbl_ surcharge properties one to one,
    ''' each in its own field.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Lieferzuschlag für das Land - Paket (Netto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_State_DeliveryAddition_PacketNetSum As Text
        Get
            Return _txt_State_DeliveryAddition_PacketNetSum
        End Get
        Set(value As Text)
            _txt_State_DeliveryAddition_PacketNetSum = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Lieferzuschlag für das Land - Paket (Brutto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_State_DeliveryAddition_PacketGrossSum As Text
        Get
            Return _txt_State_DeliveryAddition_PacketGrossSum
        End Get
        Set(value As Text)
            _txt_State_DeliveryAddition_PacketGrossSum = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Lieferzuschlag für das Land - Spedition (Netto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_State_DeliveryAddition_TransportNetSum As Text
        Get
            Return _txt_State_DeliveryAddition_TransportNetSum
        End Get
        Set(value As Text)
            _txt_State_DeliveryAddition_TransportNetSum = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last Text-typed text-field property. The list-view entries that follow mix one
    ''' Text property with several String properties.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Lieferzuschlag für das Land - Spedition (Brutto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_State_DeliveryAddition_TransportGrossSum As Text
        Get
            Return _txt_State_DeliveryAddition_TransportGrossSum
        End Get
        Set(value As Text)
            _txt_State_DeliveryAddition_TransportGrossSum = value
        End Set
    End Property
    ''' <summary>
    ''' lsv_State is Text-typed, while its column captions below are plain Strings. Changing the
    ''' list's text does not rename any column.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Land - Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_State As Text
        Get
            Return _lsv_State
        End Get
        Set(value As Text)
            _lsv_State = value
        End Set
    End Property
    ''' <summary>
    ''' Each column caption is a separate String. Their order here does not set the display order of
    ''' the columns.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Land - Kennung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_State_Identifier As String
        Get
            Return _lsv_clm_State_Identifier
        End Get
        Set(value As String)
            _lsv_clm_State_Identifier = value
        End Set
    End Property
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Land - Bezeichnung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_State_Name As String
        Get
            Return _lsv_clm_State_Name
        End Get
        Set(value As String)
            _lsv_clm_State_Name = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last column caption. It is independent of both prefix properties above, even
    ''' though all three name the same subject.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Land - Vorwahl' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_State_Prefix As String
        Get
            Return _lsv_clm_State_Prefix
        End Get
        Set(value As String)
            _lsv_clm_State_Prefix = value
        End Set
    End Property
    ''' <summary>
    ''' This Description is built by joining two literals with vbNewLine and tells editors that
    ''' #return# marks a line break in the message text.
    ''' </summary>
    <ComponentModel.Category("State")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Land - Löschen' ein." & vbNewLine &
                                "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_State_Delete As String
        Get
            ' Returns the raw message with any #return# markers unreplaced. For example,
            ' "Delete?#return#Sure" comes back exactly as stored, so turning the marker into a
            ' line break falls to whoever displays the message.
            Return _msg_State_Delete
        End Get
        Set(value As String)
            ' Stores the message as given. No placeholder is checked or expanded when the value is
            ' set, so a missing or misspelled marker passes through unnoticed.
            _msg_State_Delete = value
        End Set
    End Property
#End Region

End Class
