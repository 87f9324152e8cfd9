' Supplies the captions for the search screen: the filter buttons, the headlines of the
' main-search region, and the general search labels with their tooltips. Every entry is an
' Overridable property that reads and writes its own backing field in the partial LanguageOptions
' class. CategoryAttribute and Description group each entry and give it help text in a property
' grid. The TextType and Text entries are marked DesignerSerializationVisibility.Content, so the
' designer serializes the members of the held object instead of the reference. Most TextType
' setters ignore Nothing, while the Text and String setters store whatever they receive, and no
' getter or setter depends on another being called first.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Search: Beschriftung des Schalflächen "Suche - Filter - "
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Verband' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_AssociationAdditionalInfo() As TextType
        Get
            ' The getter returns the backing field as it stands. Because the setter below never
            ' writes Nothing, the field keeps its last non-null assignment, or its starting value
            ' if nothing was ever assigned.
            Return _btn_Search_Filter_AssociationAdditionalInfo
        End Get
        Set(value As TextType)
            ' The guard turns a Nothing assignment into a no-op. For example, if caption A is set
            ' and then Nothing is set, the getter still returns A rather than Nothing.
            If value IsNot Nothing Then _btn_Search_Filter_AssociationAdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Category "Search" places this entry with the other filter-button captions in a property
    ''' grid, and the Description string becomes the help text shown for the selected entry.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Mitarbeiter' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_UserAdditionalInfo() As TextType
        Get
            ' Reads the user caption directly from its field, with no fallback or lazy creation.
            Return _btn_Search_Filter_UserAdditionalInfo
        End Get
        Set(value As TextType)
            ' This is the same Nothing guard as the association entry: only a non-null TextType
            ' replaces the stored caption.
            If value IsNot Nothing Then _btn_Search_Filter_UserAdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Content serialization makes the designer write out the members of the object held here
    ''' instead of assigning a new object to the property. That is why every entry in this file
    ''' carries this attribute next to a getter that returns the field itself.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Objekt' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_ObjectAdditionalInfo() As TextType
        Get
            Return _btn_Search_Filter_ObjectAdditionalInfo
        End Get
        Set(value As TextType)
            ' Nothing is ignored, so the object caption cannot be cleared through this setter.
            If value IsNot Nothing Then _btn_Search_Filter_ObjectAdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The Description names the general 'Zusatz-Information' button, which is separate from the
    ''' association, user and object variants above.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Zusatz-Information' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_AdditionalInfo() As TextType
        Get
            Return _btn_Search_Filter_AdditionalInfo
        End Get
        Set(value As TextType)
            ' A non-null value replaces the general additional-info caption, and Nothing leaves
            ' the current one in place.
            If value IsNot Nothing Then _btn_Search_Filter_AdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The Article caption begins the first of the TextType entries whose setter has no Nothing
    ''' guard. The others are the Article serial number entry that follows, and the Inventory and
    ''' Other entries later on.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Artikel' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Article() As TextType
        Get
            Return _btn_Search_Filter_Article
        End Get
        Set(value As TextType)
            ' The assignment is unconditional, so setting Nothing clears the caption, and the
            ' getter returns Nothing until a new TextType is assigned.
            _btn_Search_Filter_Article = value
        End Set
    End Property

    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Artikel Seriennummer' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_ArticleSerialNumber() As TextType
        Get
            ' Returns whatever was last assigned, including Nothing, because the setter below
            ' stores every value.
            Return _btn_Search_Filter_ArticleSerialNumber
        End Get
        Set(value As TextType)
            ' Like Article, this setter stores Nothing as given. The two article captions can
            ' therefore be reset to Nothing, while the document caption below cannot.
            _btn_Search_Filter_ArticleSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The 'Belege' caption covers documents in general; the 'Bestellbelege' caption further on is
    ''' a separate entry with its own field.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Belege' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Document() As TextType
        Get
            Return _btn_Search_Filter_Document
        End Get
        Set(value As TextType)
            ' Guarded, so a Nothing assignment keeps the current document caption.
            If value IsNot Nothing Then _btn_Search_Filter_Document = value
        End Set
    End Property

    ''' <summary>
    ''' Its headline counterpart in the MainSearch category is
    ''' lbl_MainSearch_RegionMain_CustomerDistributorInfo_Headline, which is typed Text and stores
    ''' Nothing without a check.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Kd. Lf.-Info' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_CustomerDistributorInfo() As TextType
        Get
            Return _btn_Search_Filter_CustomerDistributorInfo
        End Get
        Set(value As TextType)
            ' A non-null value replaces the caption, and Nothing leaves it untouched.
            If value IsNot Nothing Then _btn_Search_Filter_CustomerDistributorInfo = value
        End Set
    End Property

    ''' <summary>
    ''' This is the second of three customer info captions (distributor, agent, association), each
    ''' with a matching headline among the MainSearch entries.
    ''' </summary>
    <CategoryAttribute("Search"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Kunde-Vertreterinfo' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_CustomerAgentInfo() As TextType
        Get
            Return _btn_Search_Filter_CustomerAgentInfo
        End Get
        Set(value As TextType)
            ' The same Nothing guard applies, so assigning A and then Nothing leaves A stored.
            If value IsNot Nothing Then _btn_Search_Filter_CustomerAgentInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The association info caption completes the customer trio. It is distinct from
    ''' btn_Search_Filter_AssociationAdditionalInfo at the top, which has its own field.
    ''' </summary>
    <CategoryAttribute("Search"),
      Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Kunde-Verbandinfo' ein."),
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_CustomerAssociationInfo() As TextType
        Get
            Return _btn_Search_Filter_CustomerAssociationInfo
        End Get
        Set(value As TextType)
            ' Only non-null values are written to the field.
            If value IsNot Nothing Then _btn_Search_Filter_CustomerAssociationInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The Description names order documents ('Bestellbelege'), kept in a field separate from the
    ''' general document caption.
    ''' </summary>
    <CategoryAttribute("Search"),
      Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Bestellbelege' ein."),
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_DocumentBooking() As TextType
        Get
            Return _btn_Search_Filter_DocumentBooking
        End Get
        Set(value As TextType)
            ' Guarded like the other document caption, so neither document entry can be set to
            ' Nothing through its setter.
            If value IsNot Nothing Then _btn_Search_Filter_DocumentBooking = value
        End Set
    End Property

    ''' <summary>
    ''' The sales volume caption has no MainSearch headline counterpart in this file.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Umsatz' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_SalesVolume() As TextType
        Get
            Return _btn_Search_Filter_SalesVolume
        End Get
        Set(value As TextType)
            ' Assigning Nothing is ignored, and the previous caption remains.
            If value IsNot Nothing Then _btn_Search_Filter_SalesVolume = value
        End Set
    End Property

    ''' <summary>
    ''' The property name says MainAgreement while the Description says 'Vertragsdaten'. Its
    ''' headline counterpart is named lbl_MainSearch_RegionMain_Agreement_Headline, without the Main
    ''' prefix.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Vertragsdaten' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_MainAgreement() As TextType
        Get
            Return _btn_Search_Filter_MainAgreement
        End Get
        Set(value As TextType)
            ' Guarded; only a non-null TextType changes the stored caption.
            If value IsNot Nothing Then _btn_Search_Filter_MainAgreement = value
        End Set
    End Property

    ''' <summary>
    ''' The ticket caption pairs with lbl_MainSearch_RegionMain_Ticket_Headline among the headline
    ''' entries.
    ''' </summary>
    <CategoryAttribute("Search"),
      Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Tickets' ein."),
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Ticket() As TextType
        Get
            Return _btn_Search_Filter_Ticket
        End Get
        Set(value As TextType)
            ' A Nothing value does not overwrite the ticket caption.
            If value IsNot Nothing Then _btn_Search_Filter_Ticket = value
        End Set
    End Property

    ''' <summary>
    ''' The meeting caption ('Termine') has no headline counterpart in the MainSearch category here.
    ''' </summary>
    <CategoryAttribute("Search"),
Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Termine' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Meeting() As TextType
        Get
            Return _btn_Search_Filter_Meeting
        End Get
        Set(value As TextType)
            ' Guarded assignment: set A, then Nothing, and the getter still yields A.
            If value IsNot Nothing Then _btn_Search_Filter_Meeting = value
        End Set
    End Property

    ''' <summary>
    ''' The Inventory caption is the third unguarded TextType entry; the Other entry right after it
    ''' is the fourth.
    ''' </summary>
    <CategoryAttribute("Search"),
      Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Inventur Auswahl' ein."),
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Inventory() As TextType
        Get
            Return _btn_Search_Filter_Inventory
        End Get
        Set(value As TextType)
            ' Stored unconditionally, so Nothing clears the inventory caption.
            _btn_Search_Filter_Inventory = value
        End Set
    End Property

    ''' <summary>
    ''' The 'Sonstige Auswahl' caption, stored the same way as Inventory.
    ''' </summary>
    <CategoryAttribute("Search"),
      Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Sonstige Auswahl' ein."),
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Other() As TextType
        Get
            Return _btn_Search_Filter_Other
        End Get
        Set(value As TextType)
            ' No check is made, and a Nothing here is kept and returned by the getter.
            _btn_Search_Filter_Other = value
        End Set
    End Property

    ''' <summary>
    ''' The dunning letter caption ('Mahnungen') uses the guarded pattern again, as do all remaining
    ''' filter captions.
    ''' </summary>
    <CategoryAttribute("Search"),
      Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Mahnungen' ein."),
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_DunningLetter() As TextType
        Get
            Return _btn_Search_Filter_DunningLetter
        End Get
        Set(value As TextType)
            ' Nothing leaves the dunning letter caption unchanged.
            If value IsNot Nothing Then _btn_Search_Filter_DunningLetter = value
        End Set
    End Property

    ''' <summary>
    ''' The incoming payments caption ('Zahlungseingang') is one of several finance-related filter
    ''' buttons that follow.
    ''' </summary>
    <CategoryAttribute("Search"),
      Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Zahlungseingang' ein."),
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_IncomingPayments() As TextType
        Get
            Return _btn_Search_Filter_IncomingPayments
        End Get
        Set(value As TextType)
            ' Only a non-null value replaces the incoming payments caption.
            If value IsNot Nothing Then _btn_Search_Filter_IncomingPayments = value
        End Set
    End Property

    ''' <summary>
    ''' The commission caption ('Provision') follows the guarded pattern.
    ''' </summary>
    <CategoryAttribute("Search"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Provision' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Provision() As TextType
        Get
            Return _btn_Search_Filter_Provision
        End Get
        Set(value As TextType)
            ' Assigning Nothing keeps the stored commission caption.
            If value IsNot Nothing Then _btn_Search_Filter_Provision = value
        End Set
    End Property

    ''' <summary>
    ''' The account movement caption ('Kontobewegung'), guarded like its neighbours.
    ''' </summary>
    <CategoryAttribute("Search"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Kontobewegung' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_AccountMovement() As TextType
        Get
            Return _btn_Search_Filter_AccountMovement
        End Get
        Set(value As TextType)
            ' The guard skips Nothing, so this caption can only be replaced, never cleared.
            If value IsNot Nothing Then _btn_Search_Filter_AccountMovement = value
        End Set
    End Property

    ''' <summary>
    ''' The event caption pairs with lbl_MainSearch_RegionMain_Event_Headline, whose setter, unlike
    ''' this one, stores Nothing.
    ''' </summary>
    <CategoryAttribute("Search"),
Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Ereignis' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Event() As TextType
        Get
            Return _btn_Search_Filter_Event
        End Get
        Set(value As TextType)
            ' Nothing is dropped, and the existing event caption stays.
            If value IsNot Nothing Then _btn_Search_Filter_Event = value
        End Set
    End Property

    ''' <summary>
    ''' The communication caption pairs with lbl_MainSearch_RegionMain_Communication_Headline among
    ''' the headlines.
    ''' </summary>
    <CategoryAttribute("Search"),
 Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Kommunikation' ein."),
 DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Communication() As TextType
        Get
            Return _btn_Search_Filter_Communication
        End Get
        Set(value As TextType)
            ' Guarded write; a Nothing argument changes nothing.
            If value IsNot Nothing Then _btn_Search_Filter_Communication = value
        End Set
    End Property

    ''' <summary>
    ''' The Description calls this 'Wiedervorlage'; the headline with the same wording is
    ''' lbl_MainSearch_RegionMain_Reminder_Headline.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Wiedervorlage' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Reminder() As TextType
        Get
            Return _btn_Search_Filter_Reminder
        End Get
        Set(value As TextType)
            ' Assigning A and then Nothing leaves A as the reminder caption.
            If value IsNot Nothing Then _btn_Search_Filter_Reminder = value
        End Set
    End Property

    ''' <summary>
    ''' The serial function caption ('Serien-Funktion') has no headline counterpart in this file.
    ''' </summary>
    <CategoryAttribute("Search"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Serien-Funktion' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_SerialFunction() As TextType
        Get
            Return _btn_Search_Filter_SerialFunction
        End Get
        Set(value As TextType)
            ' Only non-null values reach the field.
            If value IsNot Nothing Then _btn_Search_Filter_SerialFunction = value
        End Set
    End Property

    ''' <summary>
    ''' The property name says Constant_Bonus while the Description says 'Gutschein'; the code
    ''' follows the name for the field.
    ''' </summary>
    <CategoryAttribute("Search"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Gutschein' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Constant_Bonus() As TextType
        Get
            Return _btn_Search_Filter_Constant_Bonus
        End Get
        Set(value As TextType)
            ' Guarded, so Nothing keeps the stored caption.
            If value IsNot Nothing Then _btn_Search_Filter_Constant_Bonus = value
        End Set
    End Property

    ''' <summary>
    ''' The cash register booking caption ('Kasse-Buchung') is the last filter-button entry in the
    ''' Search category.
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Kasse-Buchung' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_CashRegister() As TextType
        Get
            Return _btn_Search_Filter_CashRegister
        End Get
        Set(value As TextType)
            ' This is the last guarded setter in this file; the Text and String entries that
            ' follow store Nothing as given.
            If value IsNot Nothing Then _btn_Search_Filter_CashRegister = value
        End Set
    End Property

    ''' <summary>
    ''' MainSearch: Beschriftung des Überschrift Label-Feldes "Suche - Region Haupt - "
    ''' </summary>
    <CategoryAttribute("MainSearch"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Haupt-Stammsatz' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_Main_Headline() As Text
        Get
            ' The MainSearch headlines are typed Text rather than TextType, and each one reads its
            ' underscore-prefixed field directly.
            Return _lbl_MainSearch_RegionMain_Main_Headline
        End Get
        Set(value As Text)
            ' No MainSearch headline setter in this file has a Nothing guard, so assigning Nothing
            ' empties the headline until it is set again.
            _lbl_MainSearch_RegionMain_Main_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Category "MainSearch" groups the region headlines separately from the Search filter buttons,
    ''' while they keep the same Content serialization.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Address' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_Address_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_Address_Headline
        End Get
        Set(value As Text)
            ' Stored as given, including Nothing.
            _lbl_MainSearch_RegionMain_Address_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This headline pairs with btn_Search_Filter_Communication. Nothing passed here is kept, but
    ''' the matching button ignores Nothing.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Kommunikation' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_Communication_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_Communication_Headline
        End Get
        Set(value As Text)
            ' Unconditional write to the communication headline field.
            _lbl_MainSearch_RegionMain_Communication_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Event headline; same unguarded Text pattern as the other MainSearch entries.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Ereignis' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_Event_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_Event_Headline
        End Get
        Set(value As Text)
            ' Nothing replaces the event headline.
            _lbl_MainSearch_RegionMain_Event_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Reminder headline ('Wiedervorlage'), matching the filter button of the same wording.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Wiedervorlage' ein."),
  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_Reminder_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_Reminder_Headline
        End Get
        Set(value As Text)
            ' Stores the reminder headline unconditionally.
            _lbl_MainSearch_RegionMain_Reminder_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Document headline ('Belege'). There is no separate headline for order documents among these
    ''' entries.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Belege' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_Document_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_Document_Headline
        End Get
        Set(value As Text)
            ' A Nothing here clears the document headline.
            _lbl_MainSearch_RegionMain_Document_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The three customer info headlines that start here mirror the three customer info filter
    ''' buttons in the Search category.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Kunden-Lieferantinfo' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_CustomerDistributorInfo_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_CustomerDistributorInfo_Headline
        End Get
        Set(value As Text)
            ' Unconditional write, so the headline can be set to Nothing.
            _lbl_MainSearch_RegionMain_CustomerDistributorInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Agent info headline, the second of the customer trio.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Kunden-Vertreterinfo' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_CustomerAgentInfo_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_CustomerAgentInfo_Headline
        End Get
        Set(value As Text)
            ' Stored as given.
            _lbl_MainSearch_RegionMain_CustomerAgentInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Association info headline, which completes the customer trio.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Kunden-Verbandinfo' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_CustomerAssociationInfo_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_CustomerAssociationInfo_Headline
        End Get
        Set(value As Text)
            ' Nothing is accepted and stored.
            _lbl_MainSearch_RegionMain_CustomerAssociationInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Agreement headline; its filter-button counterpart is named btn_Search_Filter_MainAgreement.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Vertragsdaten' ein."),
  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_Agreement_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_Agreement_Headline
        End Get
        Set(value As Text)
            ' Unguarded assignment of the agreement headline.
            _lbl_MainSearch_RegionMain_Agreement_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Ticket headline, paired with btn_Search_Filter_Ticket.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Ticket' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_Ticket_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_Ticket_Headline
        End Get
        Set(value As Text)
            ' Nothing replaces the ticket headline.
            _lbl_MainSearch_RegionMain_Ticket_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Article headline. Both this entry and the Article filter button store Nothing, so the
    ''' article captions can be cleared in both categories.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Artikel' ein."),
  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_Article_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_Article_Headline
        End Get
        Set(value As Text)
            ' Unconditional write to the article headline field.
            _lbl_MainSearch_RegionMain_Article_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Serial number headline, the last entry in the MainSearch category, paired with the unguarded
    ''' btn_Search_Filter_ArticleSerialNumber.
    ''' </summary>
    <CategoryAttribute("MainSearch"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Suche - Region Haupt - Artikel-Seriennummer' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainSearch_RegionMain_ArticleSerialNumber_Headline() As Text
        Get
            Return _lbl_MainSearch_RegionMain_ArticleSerialNumber_Headline
        End Get
        Set(value As Text)
            ' Stored as given, like every MainSearch headline.
            _lbl_MainSearch_RegionMain_ArticleSerialNumber_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Search: Beschriftung des allgemeinen Label-Feld "Anzahl gefundene Datensätze"
    ''' </summary>
    <CategoryAttribute("Label"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzahl gefundene Datensätze' ein.")>
    Public Overridable Property LabelRecordFound_1Normal() As String
        Get
            ' The plain String labels from here on use fields with a _Private suffix instead of a
            ' leading underscore. Each _1Normal entry holds a label caption, and its
            ' _3ToolTipNormal partner holds the tooltip for the same label.
            Return LabelRecordFound_1Normal_Private
        End Get
        Set(value As String)
            ' No check is made, so Nothing is stored and returned as given.
            LabelRecordFound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' These String entries have no DesignerSerializationVisibility attribute, so the default
    ''' Visible mode applies and the designer serializes the string value itself. Category "Label"
    ''' separates the record-count entries from the "Search" labels below.
    ''' </summary>
    <CategoryAttribute("Label"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzahl gefundene Datensätze' ein.")>
    Public Overridable Property LabelRecordFound_3ToolTipNormal() As String
        Get
            Return LabelRecordFound_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Tooltip text for the found-records label, written without any check.
            LabelRecordFound_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Search: Beschriftung des allgemeinen Label-Feld "Anzahl der aktuell angezeigten Datensätze"
    ''' </summary>
    <CategoryAttribute("Label"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzahl der aktuell angezeigten Datensätze' ein.")>
    Public Overridable Property LabelRecordActShow_1Normal() As String
        Get
            ' Caption for the count of records currently displayed, paired with the tooltip entry
            ' that follows.
            Return LabelRecordActShow_1Normal_Private
        End Get
        Set(value As String)
            LabelRecordActShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip partner of LabelRecordActShow_1Normal, in the same "Label" category.
    ''' </summary>
    <CategoryAttribute("Label"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzahl der aktuell angezeigten Datensätze' ein.")>
    Public Overridable Property LabelRecordActShow_3ToolTipNormal() As String
        Get
            Return LabelRecordActShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stored as given.
            LabelRecordActShow_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Search: Beschriftung des allgemeinen Label-Feld "Suche - Sucheingabe"
    ''' </summary>
    <CategoryAttribute("Search"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suche - Sucheingabe' ein.")>
    Public Overridable Property Label_SearchInput_1Normal() As String
        Get
            ' The search-input caption moves back to category "Search" while keeping the String
            ' caption-and-tooltip pairing.
            Return Label_SearchInput_1Normal_Private
        End Get
        Set(value As String)
            Label_SearchInput_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the search-input label, with no Content serialization attribute.
    ''' </summary>
    <CategoryAttribute("Search"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suche - Sucheingabe' ein.")>
    Public Overridable Property Label_SearchInput_3ToolTipNormal() As String
        Get
            Return Label_SearchInput_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Unconditional assignment of the tooltip string.
            Label_SearchInput_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Search: Beschriftung des allgemeinen Label-Feld "Such-Art"
    ''' </summary>
    <CategoryAttribute("Search"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suche - Such-Art' ein.")>
    Public Overridable Property Label_SearchCharacter_1Normal() As String
        Get
            ' Caption for the search-type label ('Such-Art').
            Return Label_SearchCharacter_1Normal_Private
        End Get
        Set(value As String)
            Label_SearchCharacter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of Label_SearchCharacter_1Normal.
    ''' </summary>
    <CategoryAttribute("Search"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suche - Such-Art' ein.")>
    Public Overridable Property Label_SearchCharacter_3ToolTipNormal() As String
        Get
            Return Label_SearchCharacter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the tooltip as given.
            Label_SearchCharacter_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Search: Beschriftung des allgemeinen Label-Feldes "Suche - Filter"
    ''' </summary>
    <CategoryAttribute("Search"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suche - Filter' ein.")>
    Public Overridable Property Label_SearchFilter_1Normal() As String
        Get
            ' Caption for the general filter label, separate from the individual filter-button
            ' captions at the top of the class.
            Return Label_SearchFilter_1Normal_Private
        End Get
        Set(value As String)
            Label_SearchFilter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the general filter label.
    ''' </summary>
    <CategoryAttribute("Search"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suche - Filter' ein.")>
    Public Overridable Property Label_SearchFilter_3ToolTipNormal() As String
        Get
            Return Label_SearchFilter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Written without a check.
            Label_SearchFilter_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Search: Beschriftung des allgemeinen Label-Feldes "Suche - Filter-Info"
    ''' </summary>
    <CategoryAttribute("Search"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suche - Filter-Info' ein.")>
    Public Overridable Property Label_SearchFilterInfo_1Normal() As String
        Get
            ' Caption for the filter-info label, paired with the tooltip entry below.
            Return Label_SearchFilterInfo_1Normal_Private
        End Get
        Set(value As String)
            Label_SearchFilterInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of Label_SearchFilterInfo_1Normal.
    ''' </summary>
    <CategoryAttribute("Search"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suche - Filter-Info' ein.")>
    Public Overridable Property Label_SearchFilterInfo_3ToolTipNormal() As String
        Get
            Return Label_SearchFilterInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the filter-info tooltip as given.
            Label_SearchFilterInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only entry in category "SearchIncomingShopDocuments" here, and it has no
    ''' _3ToolTipNormal partner. Its field uses a leading underscore rather than the _Private
    ''' suffix.
    ''' </summary>
    <CategoryAttribute("SearchIncomingShopDocuments"), Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche - Eingehende Shopbelege' an.")>
    Public Overridable Property ContextMenu_MarkIncomingShopDocumentAsSeen_1Normal() As String
        Get
            ' Returns the stored string unchanged.
            Return _ContextMenu_MarkIncomingShopDocumentAsSeen_1Normal
        End Get
        Set(value As String)
            ' Unconditional write, including Nothing.
            _ContextMenu_MarkIncomingShopDocumentAsSeen_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Search Article: Beschriftung des allgemeinen Label-Feldes "SuchArtikel"
    ''' </summary>
    <CategoryAttribute("SearchArticle"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche - Stammsatz Artikel' an.")>
    Public Overridable Property LabelHeadline_SearchArticle_1Normal() As String
        Get
            ' The headline caption for article search is in category "SearchArticle" and uses the
            ' _Private field naming.
            Return LabelHeadline_SearchArticle_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_SearchArticle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of LabelHeadline_SearchArticle_1Normal, in the same category.
    ''' </summary>
    <CategoryAttribute("SearchArticle"), Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche - Stammsatz Artikel' an.")>
    Public Overridable Property LabelHeadline_SearchArticle_3ToolTipNormal() As String
        Get
            Return LabelHeadline_SearchArticle_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stored as given.
            LabelHeadline_SearchArticle_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Search: Beschriftung des allgemeinen Label-Feld
    ''' </summary>
    <CategoryAttribute("Search"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Übergreifende Suche - Stammsatz Adresse' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Search_Main_Headline() As Text
        Get
            ' This entry is typed Text like the MainSearch headlines, but sits in category
            ' "Search" with Content serialization. Its Description speaks of the address master
            ' record in the cross-area search.
            Return _lbl_Search_Main_Headline
        End Get
        Set(value As Text)
            ' No Nothing guard, so assigning Nothing clears this headline until it is set again.
            _lbl_Search_Main_Headline = value
        End Set
    End Property


End Class
