' Gathers start-page dashboard wording (headlines, empty-list texts, single-info labels,
' context-menu captions and upselling labels) into independent string properties, so a language is
' changed by assigning or overriding strings. Each Get returns its own backing field and each Set
' stores the incoming value unchanged, with no validation, fallback or change event, so readers
' see exactly the last value written, including Nothing or an empty string. Category("Dashboard")
' groups all of them under one PropertyGrid heading, and each Description supplies the German help
' line shown there. None carries an Implements clause, so none fulfils a member of
' iLanguage_KanBan, which this partial declaration adds to the whole class.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Dashboard Start"

    ''' <summary>
    ''' Text for the empty state of the delivery-note target-time list. Because it is Overridable, a
    ''' derived language class can return a fixed string here, and then an assignment through the
    ''' base setter has no visible effect unless the override calls MyBase.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kein Lieferscheine' ein.")>
    Public Overridable Property Dashboard_DocumentDeliveryInfo_ToTargetTime_NoEntry As String
        Get
            ' Returns the stored text as it is, so code that displays it must be ready for a value
            ' that was never assigned.
            Return _Dashboard_DocumentDeliveryInfo_ToTargetTime_NoEntry
        End Get
        Set(value As String)
            ' Stores the value with no check, so Nothing or an empty string is accepted and
            ' replaces any earlier text.
            _Dashboard_DocumentDeliveryInfo_ToTargetTime_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for the articles-in-production panel. The Description attribute is metadata read by
    ''' designers and TypeDescriptor only, and it has no effect on what the getter returns.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Arikel in Produktion' ein.")>
    Public Overridable Property Dashboard_ArticleInProduction_Headline As String
        Get
            Return _Dashboard_ArticleInProduction_Headline
        End Get
        Set(value As String)
            _Dashboard_ArticleInProduction_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Empty-state text for the articles-in-production panel. It is kept apart from the
    ''' delivery-note placeholder so that the two lists can show different wording.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Kein Lieferscheine' ein.")>
    Public Overridable Property Dashboard_ArticleInProduction_NoEntry As String
        Get
            Return _Dashboard_ArticleInProduction_NoEntry
        End Get
        Set(value As String)
            _Dashboard_ArticleInProduction_NoEntry = value
        End Set
    End Property


    ''' <summary>
    ''' Headline of the single-info panel. The Singel spelling is part of the public name, and
    ''' renaming it breaks each caller and override bound to that name.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Einzel-Infos - Aktuell - Überschrift' ein.")>
    Public Overridable Property Dashboard_SingelInfo_Headline As String
        Get
            Return _Dashboard_SingelInfo_Headline
        End Get
        Set(value As String)
            _Dashboard_SingelInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Shown when the single-info panel has nothing to list. Like the other placeholders, an empty
    ''' value here leaves that panel with no explanatory text.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Einzel-Infos - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_SingelInfo_NoEntry As String
        Get
            Return _Dashboard_SingelInfo_NoEntry
        End Get
        Set(value As String)
            _Dashboard_SingelInfo_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the last billing run. Only the caption is stored here; no date or value is kept
    ''' with it.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Einzel-Infos - letzer Rechnungslauf' ein.")>
    Public Overridable Property Dashboard_SingelInfo_LastBillRunning As String
        Get
            Return _Dashboard_SingelInfo_LastBillRunning
        End Get
        Set(value As String)
            _Dashboard_SingelInfo_LastBillRunning = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the last booking of incoming payments. The trailing space inside its Description
    ''' string affects only the grid's help text, not the stored value.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Einzel-Infos - letzte Buchung von Zahlungseingängen ' ein.")>
    Public Overridable Property Dashboard_SingelInfo_LastBookingFromIncoming As String
        Get
            Return _Dashboard_SingelInfo_LastBookingFromIncoming
        End Get
        Set(value As String)
            _Dashboard_SingelInfo_LastBookingFromIncoming = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the last dunning run. Setting it leaves the other single-info labels unchanged,
    ''' because each property writes only its own field.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
       System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Einzel-Infos - letzter Mahnlauf' ein.")>
    Public Overridable Property Dashboard_SingelInfo_LastDunning As String
        Get
            Return _Dashboard_SingelInfo_LastDunning
        End Get
        Set(value As String)
            _Dashboard_SingelInfo_LastDunning = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the last SEPA creation. The string is stored verbatim, so any punctuation such as
    ''' a trailing colon must be part of the assigned text.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Einzel-Infos - letzte SEPA Erstellung' ein.")>
    Public Overridable Property Dashboard_SingelInfo_LastSepaCreating As String
        Get
            Return _Dashboard_SingelInfo_LastSepaCreating
        End Get
        Set(value As String)
            _Dashboard_SingelInfo_LastSepaCreating = value
        End Set
    End Property

    ''' <summary>
    ''' Label used when a single-info kind is unknown. As a separate property it can be translated
    ''' without affecting the named labels above it.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Einzel-Infos - Unbekannt' ein.")>
    Public Overridable Property Dashboard_SingelInfo_None As String
        Get
            Return _Dashboard_SingelInfo_None
        End Get
        Set(value As String)
            _Dashboard_SingelInfo_None = value
        End Set
    End Property

    ''' <summary>
    ''' First of the context-menu captions. These add DesignerSerializationVisibility.Content, which
    ''' tells the forms designer serializer to write the property's contents rather than treat it as
    ''' a plain value; the headline and label properties above do not carry it.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Excel Export' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_ExcelExport As String
        Get
            Return _cmnu_Dashboard_ExcelExport
        End Get
        Set(value As String)
            _cmnu_Dashboard_ExcelExport = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for jumping to the master record. It is menu text only; this property performs no
    ''' navigation.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Stammsatz' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToMain As String
        Get
            Return _cmnu_Dashboard_GoToMain
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToMain = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening bank details. Since it is Overridable, a derived language class can
    ''' supply it, and a caller holding a LanguageOptions reference then receives the derived text.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Stammsatz' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToBankDetail As String
        Get
            Return _cmnu_Dashboard_GoToBankDetail
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToBankDetail = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening bank details in a separate view. It pairs with the previous caption but
    ''' is stored independently, so changing one leaves the other as it was.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Stammsatz' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToBankDetailSeperate As String
        Get
            Return _cmnu_Dashboard_GoToBankDetailSeperate
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToBankDetailSeperate = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for marking one bank connection as checked. It is kept separate from the
    ''' all-connections caption below so that singular and plural wording can differ.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Bankverbindung geprüft' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_ProofBankConnections As String
        Get
            Return _cmnu_Dashboard_ProofBankConnections
        End Get
        Set(value As String)
            _cmnu_Dashboard_ProofBankConnections = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for marking all bank connections as checked. The setter accepts a string of any
    ''' length, so fitting the text into the menu is left to whoever assigns it.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Alle Bankverbindungen geprüft' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_ProofAllBankConnections As String
        Get
            Return _cmnu_Dashboard_ProofAllBankConnections
        End Get
        Set(value As String)
            _cmnu_Dashboard_ProofAllBankConnections = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for going to the customer contact rhythm. The cmnu_ prefix sets it among the
    ''' context-menu texts, while in the grid it sits under the same Dashboard category as the
    ''' headlines.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Stammsatz' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToCustomerContactRhythm As String
        Get
            Return _cmnu_Dashboard_GoToCustomerContactRhythm
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToCustomerContactRhythm = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for going to an address. Assigning Nothing is allowed and is stored as it is, so the
    ''' getter then returns Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Adresse' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToAddress As String
        Get
            Return _cmnu_Dashboard_GoToAddress
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToAddress = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for opening a document in place. It is the counterpart of the separate-open caption
    ''' that follows.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Beleg' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToDocument As String
        Get
            Return _cmnu_Dashboard_GoToDocument
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToDocument = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for opening a document separately. Menus that read it after an assignment get the
    ''' new text; text already copied into a menu item is not updated, because the setter raises
    ''' nothing.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Beleg separat aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToDocumentSeparate As String
        Get
            Return _cmnu_Dashboard_GoToDocumentSeparate
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToDocumentSeparate = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening the PDF and confirming the document. One string covers both actions, so
    ''' a translation has to express both in a single label.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - PDF öffnen und Beleg bestätigen' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_OpenPdfDocumentAndConfirm As String
        Get
            Return _cmnu_Dashboard_OpenPdfDocumentAndConfirm
        End Get
        Set(value As String)
            _cmnu_Dashboard_OpenPdfDocumentAndConfirm = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for finishing the goods receipt of a position. It holds only text and no completion
    ''' flag.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Wareneingang abschließen' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_SetPositionGoodsReceiptDone As String
        Get
            Return _cmnu_Dashboard_SetPositionGoodsReceiptDone
        End Get
        Set(value As String)
            _cmnu_Dashboard_SetPositionGoodsReceiptDone = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for handing this one document to shipping. It is the single-document counterpart of
    ''' the next property.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Diesen Beleg an den Versand übergeben' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_SendDocumentToShipping As String
        Get
            Return _cmnu_Dashboard_SendDocumentToShipping
        End Get
        Set(value As String)
            _cmnu_Dashboard_SendDocumentToShipping = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for handing all documents with a planned delivery date to shipping. It is kept apart
    ''' from the single-document caption so that the menu can distinguish the two actions.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Alle Belege mit vor. Lieferdatum an den Versand übergeben' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_SendAllDocumentsToShipping As String
        Get
            Return _cmnu_Dashboard_SendAllDocumentsToShipping
        End Get
        Set(value As String)
            _cmnu_Dashboard_SendAllDocumentsToShipping = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for requesting a shipping date for this document. The SetPriority and SetDate
    ''' captions that follow reuse this name as a prefix, but they are independent properties with
    ''' their own fields.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Liefertermin für diesen Beleg beim Versand anfragen' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_RequestShippingDateForDocument As String
        Get
            Return _cmnu_Dashboard_RequestShippingDateForDocument
        End Get
        Set(value As String)
            _cmnu_Dashboard_RequestShippingDateForDocument = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for requesting shipping dates for all documents. As with the other singular and
    ''' plural pairs, these are two fields with no shared state.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Liefertermin für alle Beleg beim Versand anfragen' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_RequestShippingDateForAllDocument As String
        Get
            Return _cmnu_Dashboard_RequestShippingDateForAllDocument
        End Get
        Set(value As String)
            _cmnu_Dashboard_RequestShippingDateForAllDocument = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for setting the priority to high. Together with Normal and Low it forms three
    ''' labels, and nothing here checks that they are filled or differ from one another.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Priorität auf hoch setzen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_RequestShippingDateForDocument_SetPriority_High As String
        Get
            Return _cmnu_Dashboard_RequestShippingDateForDocument_SetPriority_High
        End Get
        Set(value As String)
            _cmnu_Dashboard_RequestShippingDateForDocument_SetPriority_High = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for setting the priority to normal. It is stored as given, so an empty assignment
    ''' leaves only this label empty while High and Low keep their texts.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Priorität auf normal setzen' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_RequestShippingDateForDocument_SetPriority_Normal As String
        Get
            Return _cmnu_Dashboard_RequestShippingDateForDocument_SetPriority_Normal
        End Get
        Set(value As String)
            _cmnu_Dashboard_RequestShippingDateForDocument_SetPriority_Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for setting the priority to low. Each of the three priority captions is its own
    ''' Overridable property, so a derived class can replace one of them without the others.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Priorität auf niedrig setzen' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_RequestShippingDateForDocument_SetPriority_Low As String
        Get
            Return _cmnu_Dashboard_RequestShippingDateForDocument_SetPriority_Low
        End Get
        Set(value As String)
            _cmnu_Dashboard_RequestShippingDateForDocument_SetPriority_Low = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for setting the priority of this document's goods group. The High, Normal and Low
    ''' captions above are separate strings and are not derived from this one.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Priorität für diese Warengruppe des Beleges setzen' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_RequestShippingDateForDocument_SetPriority As String
        Get
            Return _cmnu_Dashboard_RequestShippingDateForDocument_SetPriority
        End Get
        Set(value As String)
            _cmnu_Dashboard_RequestShippingDateForDocument_SetPriority = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for setting the delivery date of this document's goods group. Despite the
    ''' RequestShippingDate prefix, it has its own text and its own backing field.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Liefertermin für diese Warengruppe des Beleges setzen' ein."),
System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_RequestShippingDateForDocument_SetDate As String
        Get
            Return _cmnu_Dashboard_RequestShippingDateForDocument_SetDate
        End Get
        Set(value As String)
            _cmnu_Dashboard_RequestShippingDateForDocument_SetDate = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for going to an event. The getter reads the field on each call, so the latest
    ''' assignment is what the next reader sees.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Ereignis' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToEvent As String

        Get
            Return _cmnu_Dashboard_GoToEvent
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToEvent = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening an event in a separate view. It is the standalone counterpart of the
    ''' previous caption and is set independently of it.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Ereignis separat aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToEventSeperate As String
        Get
            Return _cmnu_Dashboard_GoToEventSeperate
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToEventSeperate = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for going to a meeting. Its wording can be changed at runtime by assigning the
    ''' property, with no rebuild of the class.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Termin' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToMeeting As String
        Get
            Return _cmnu_Dashboard_GoToMeeting
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToMeeting = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening a meeting separately. Leaving it unassigned does not fall back to the
    ''' in-place caption, because no fallback logic exists here.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Termin separat aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToMeetingSeperate As String
        Get
            Return _cmnu_Dashboard_GoToMeetingSeperate
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToMeetingSeperate = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening a follow-up reminder. It carries the same Dashboard category and Content
    ''' serialization setting as the other menu captions.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Wiedervorlage aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToReminder As String
        Get
            Return _cmnu_Dashboard_GoToReminder
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToReminder = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening a follow-up reminder separately. It is paired with the previous
    ''' property, but neither reads the other.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Wiedervorlage separat aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToReminderSeperate As String
        Get
            Return _cmnu_Dashboard_GoToReminderSeperate
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToReminderSeperate = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening an inward goods movement. Overriding it in a derived class replaces both
    ''' accessors, since Visual Basic overrides a property as a whole.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Warenzugang aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToInwardGoodsMovement As String
        Get
            Return _cmnu_Dashboard_GoToInwardGoodsMovement
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToInwardGoodsMovement = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening an inward goods movement separately. It is stored verbatim, with no
    ''' trimming or case change.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Warenzugang separat aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToInwardGoodsMovementSeperate As String
        Get
            Return _cmnu_Dashboard_GoToInwardGoodsMovementSeperate
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToInwardGoodsMovementSeperate = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for going to quality assurance for an inward goods movement. It shares the
    ''' InwardGoodsMovement name stem but keeps its own field.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zur Qualitätssicherung' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToInwardGoodsMovementQM As String
        Get
            Return _cmnu_Dashboard_GoToInwardGoodsMovementQM
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToInwardGoodsMovementQM = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening quality assurance separately. It is the last of the in-place and
    ''' separate navigation pairs, each of which is two independent strings.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Qualitätssicherung separat aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToInwardGoodsMovementQMSeperate As String
        Get
            Return _cmnu_Dashboard_GoToInwardGoodsMovementQMSeperate
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToInwardGoodsMovementQMSeperate = value
        End Set
    End Property


    ''' <summary>
    ''' Label for upselling. It carries the same Content serialization attribute as the menu
    ''' captions, although its name uses the Dashboard_ prefix.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - UpSelling' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Dashboard_Agreement_Upselling As String

        Get
            Return _Dashboard_Agreement_Upselling
        End Get
        Set(value As String)
            _Dashboard_Agreement_Upselling = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the upselling count at a customer. Only the label text is stored; the count itself
    ''' is not held here.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - UpSelling -Anzahl beim Kunden' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Dashboard_Agreement_Upselling_CustomerCount As String

        Get
            Return _Dashboard_Agreement_Upselling_CustomerCount
        End Get
        Set(value As String)
            _Dashboard_Agreement_Upselling_CustomerCount = value
        End Set
    End Property


    ''' <summary>
    ''' Wording for an upselling value of yes. Nothing here maps a Boolean to this text or to the
    ''' matching No wording, so that choice is made by whatever code reads both properties.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - UpSelling - Ja' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Dashboard_Agreement_Upselling_True As String

        Get
            Return _Dashboard_Agreement_Upselling_True
        End Get
        Set(value As String)
            _Dashboard_Agreement_Upselling_True = value
        End Set
    End Property

    ''' <summary>
    ''' Wording for an upselling value of no. It can be set to the same text as the Yes wording
    ''' without any error, since the two setters are independent.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - UpSelling - Nein' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Dashboard_Agreement_Upselling_False As String

        Get
            Return _Dashboard_Agreement_Upselling_False
        End Get
        Set(value As String)
            _Dashboard_Agreement_Upselling_False = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for going to the agreement. Like the other captions, its value is kept for as long
    ''' as this options instance exists.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zum Vertrag' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_GoToAgreement As String
        Get
            Return _cmnu_Dashboard_GoToAgreement
        End Get
        Set(value As String)
            _cmnu_Dashboard_GoToAgreement = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for deleting an agreement. Assigning it only changes the label text; this property
    ''' deletes nothing.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag löschen' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Dashboard_DeleteAgreement As String
        Get
            Return _cmnu_Dashboard_DeleteAgreement
        End Get
        Set(value As String)
            _cmnu_Dashboard_DeleteAgreement = value
        End Set
    End Property

#End Region

End Class
