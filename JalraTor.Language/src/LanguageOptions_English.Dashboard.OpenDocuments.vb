' Holds the English dashboard captions as properties that override members of LanguageOptions,
' each a plain get and set over its own backing field with no validation, defaulting or change
' notification. Every property carries the Category attribute "Dashboard" and a Description, so a
' PropertyGrid showing this object lists them together in one group with the German help text
' under each. The String members hold headlines, empty-list messages, status wordings and count
' wordings for the dashboard panels, and the members prefixed cmnu_ hold context-menu captions.
' One member, lbl_Dashboard_CSNews_Viewer, holds a Text object instead of a String. No member
' reads or writes another member's field, so they can be read or set in any order.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Dashboard"

    ''' <summary>
    ''' Warenzugänge/Rechnung
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for InwardGoodsMovement Bill</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Rechnung' ein.")>
    Public Overrides Property Dashboard_InwardGoodsMovement_Bill As String
        Get
            ' Returns the stored caption exactly as last assigned, with no fallback text; if
            ' nothing was ever assigned, callers get whatever the backing field currently holds,
            ' so a blank or Nothing value is passed on unchanged.
            Return _Dashboard_InwardGoodsMovement_Bill
        End Get
        Set(ByVal value As String)
            ' Stores the value verbatim: Nothing, an empty string and leading or trailing spaces
            ' are all kept, and a later assignment simply replaces the earlier text without
            ' raising any event.
            _Dashboard_InwardGoodsMovement_Bill = value
        End Set
    End Property

    ''' <summary>
    ''' Warenzugänge/OpenQualityAssurance/Headline
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for InwardGoodsMovement OpenQualityAssurance</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Offene Qualitätsprüfungen - Überschrift' ein.")>
    Public Overrides Property Dashboard_InwardGoodsMovement_OpenQualityAssurance_Headline As String
        Get
            ' Headline for the open quality-assurance panel of inward goods movements; it pairs
            ' with the NoEntry property below, whose Description marks it as the wording for when
            ' none are present, so both are usually reworded together.
            Return _Dashboard_InwardGoodsMovement_OpenQualityAssurance_Headline
        End Get
        Set(ByVal value As String)
            ' Assignment only overwrites the field; nothing checks length or content, and because
            ' the property is an Overrides member, its name must stay in step with the
            ' LanguageOptions declaration or the class no longer compiles.
            _Dashboard_InwardGoodsMovement_OpenQualityAssurance_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Warenzugänge/OpenQualityAssurance/NoEntry
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for InwardGoodsMovement OpenQualityAssurance</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Warenzugänge - Offene Qualitätsprüfungen - Keine vorhanden' ein.")>
    Public Overrides Property Dashboard_InwardGoodsMovement_OpenQualityAssurance_NoEntry As String
        Get
            ' Empty-state text for the same quality-assurance panel; it is held apart from the
            ' headline so the heading can stay fixed while only this line changes.
            Return _Dashboard_InwardGoodsMovement_OpenQualityAssurance_NoEntry
        End Get
        Set(ByVal value As String)
            _Dashboard_InwardGoodsMovement_OpenQualityAssurance_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBooking/Headline
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBooking</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Bestellungen - Überschrift' ein.")>
    Public Overrides Property Dashboard_Document_OpenBooking_Headline As String
        Get
            ' Headline for the open-booking panel of the documents section; its Description
            ' describes the panel as open orders (Offene Bestellungen), which is the meaning the
            ' text should carry.
            Return _Dashboard_Document_OpenBooking_Headline
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBooking_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBooking/NoEntry
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBooking</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Bestellungen - Keine offenen Bestellungen vorhanden' ein.")>
    Public Overrides Property Dashboard_Document_OpenBooking_NoEntry As String
        Get
            ' Empty-state counterpart to the open-booking headline, for the case its Description
            ' gives as no open orders existing.
            Return _Dashboard_Document_OpenBooking_NoEntry
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBooking_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/Headline
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Überschrift' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_Headline As String
        Get
            ' Headline for the open-bills panel; the properties that follow for this panel split
            ' into one no-entry text, one no-state text, seven State texts and two PayedState
            ' texts, each stored in its own field.
            Return _Dashboard_Document_OpenBill_Headline
        End Get
        Set(ByVal value As String)
            ' Overwrites only the open-bills headline; none of the State or PayedState texts for
            ' the same panel are touched by this assignment.
            _Dashboard_Document_OpenBill_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/NoEntry
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Keine offenen Rechnungen vorhanden' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_NoEntry As String
        Get
            ' Text for the open-bills panel when there are no open bills, distinct from NoState
            ' below, which its Description ties to the case where no bill types exist.
            Return _Dashboard_Document_OpenBill_NoEntry
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/NoState
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Keine Rechnungsarten vorhanden' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_NoState As String
        Get
            ' NoState covers a missing set of bill types rather than a missing set of bills, so
            ' the two empty-state texts of this panel can carry different wording.
            Return _Dashboard_Document_OpenBill_NoState
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_NoState = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/State/Unpayed
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill State</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Offen' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_State_Unpayed As String
        Get
            ' First of the seven State texts, the plain open status; each status wording is held
            ' in its own property and field, and nothing here maps a bill's status to one of them.
            Return _Dashboard_Document_OpenBill_State_Unpayed
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_State_Unpayed = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/State/UnpayedPostPaymentTarget
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill State</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Offen über Zahlungsziel' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_State_UnpayedPostPaymentTarget As String
        Get
            ' Status text for an open bill that is past its payment target, per its Description;
            ' it is separate from the plain open status so the two cases can be worded
            ' differently.
            Return _Dashboard_Document_OpenBill_State_UnpayedPostPaymentTarget
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_State_UnpayedPostPaymentTarget = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/State/AccountStatement
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill State</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Kontoauszug' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_State_AccountStatement As String
        Get
            ' Status text for the account-statement stage of an open bill; like every State text
            ' it is returned unchanged, with no placeholder or number handling of its own.
            Return _Dashboard_Document_OpenBill_State_AccountStatement
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_State_AccountStatement = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/State/Dunning1
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill State</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Erste Mahnung' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_State_Dunning1 As String
        Get
            ' Dunning1, Dunning2 and Dunning3 hold the first, second and third reminder texts as
            ' three separate properties, so the level number lives in the property name and not in
            ' any formatting done here.
            Return _Dashboard_Document_OpenBill_State_Dunning1
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_State_Dunning1 = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/State/Dunning2
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill State</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Zweite Mahnung' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_State_Dunning2 As String
        Get
            ' Second reminder level; nothing links this value to Dunning1 or Dunning3, so
            ' rewording one level leaves the other two as they were.
            Return _Dashboard_Document_OpenBill_State_Dunning2
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_State_Dunning2 = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/State/Dunning3
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill State</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Dritte Mahnung' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_State_Dunning3 As String
        Get
            ' Third reminder level, the last of the numbered dunning texts in this set.
            Return _Dashboard_Document_OpenBill_State_Dunning3
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_State_Dunning3 = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/State/Unknown
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill State</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Status Dritte Mahnung' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_State_Unknown As String
        Get
            ' Unknown is the seventh State text beside the six named ones; its getter, like the
            ' others, returns the stored field without substituting any default when the field is
            ' empty.
            Return _Dashboard_Document_OpenBill_State_Unknown
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_State_Unknown = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/PayedState/CompleteUnpayed
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill PayedState</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Komplett offen' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_PayedState_CompleteUnpayed As String
        Get
            ' PayedState texts describe how much of a bill has been paid and form a pair kept
            ' apart from the State texts, so the status captions and the payment captions can be
            ' changed independently.
            Return _Dashboard_Document_OpenBill_PayedState_CompleteUnpayed
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_PayedState_CompleteUnpayed = value
        End Set
    End Property

    ''' <summary>
    ''' Belege/OpenBill/PayedState/PartialPayed
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Document OpenBill PayedState</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Belege - Offene Rechnungen - Teilweise bezahlt' ein.")>
    Public Overrides Property Dashboard_Document_OpenBill_PayedState_PartialPayed As String
        Get
            ' Partial-payment counterpart to CompleteUnpayed; these two are the only payment
            ' wordings in this set.
            Return _Dashboard_Document_OpenBill_PayedState_PartialPayed
        End Get
        Set(ByVal value As String)
            _Dashboard_Document_OpenBill_PayedState_PartialPayed = value
        End Set
    End Property

    ''' <summary>
    ''' Objekte/Headline
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Object</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Objekte - Aktuell - Überschrift' ein.")>
    Public Overrides Property Dashboard_Object_Headline As String
        Get
            ' Headline for the current-objects panel, paired with Dashboard_Object_NoEntry below
            ' for the empty case.
            Return _Dashboard_Object_Headline
        End Get
        Set(ByVal value As String)
            _Dashboard_Object_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Objekte/NoEntry
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Object</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Objekte - Keine vorhanden' ein.")>
    Public Overrides Property Dashboard_Object_NoEntry As String
        Get
            ' Empty-state text for the objects panel, returned as stored.
            Return _Dashboard_Object_NoEntry
        End Get
        Set(ByVal value As String)
            _Dashboard_Object_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Headline
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Aktuell - Überschrift' ein.")>
    Public Overrides Property Dashboard_Project_Headline As String
        Get
            ' Headline for the current-projects panel; the nine count properties below hold
            ' per-project wording for customers, events and documents, three forms each.
            Return _Dashboard_Project_Headline
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/NoEntry
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Keine Projekte vorhanden' ein.")>
    Public Overrides Property Dashboard_Project_NoEntry As String
        Get
            ' Empty-state text for when there are no projects at all, as opposed to the count
            ' texts, which describe the records attached to one project.
            Return _Dashboard_Project_NoEntry
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Main/Count/None
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project Main Count</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Keine Kunden zum Projekt' ein.")>
    Public Overrides Property Dashboard_Project_MainCount_None As String
        Get
            ' None, One and More form a three-way set for the number of customers on a project; by
            ' their Descriptions, a project with no customers uses None, one with a single
            ' customer uses One, and one with, say, three customers uses More. Nothing in this
            ' class picks among them.
            Return _Dashboard_Project_MainCount_None
        End Get
        Set(ByVal value As String)
            ' Setting None leaves One and More unchanged; each form of the count wording has to be
            ' assigned on its own.
            _Dashboard_Project_MainCount_None = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Main/Count/One
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project Main Count</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Ein Kunden zum Projekt' ein.")>
    Public Overrides Property Dashboard_Project_MainCount_One As String
        Get
            ' Singular wording for exactly one customer; kept apart from More so the singular and
            ' plural forms can differ.
            Return _Dashboard_Project_MainCount_One
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_MainCount_One = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Main/Count/More
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project Main Count</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Mehrere Kunden zum Projekt' ein.")>
    Public Overrides Property Dashboard_Project_MainCount_More As String
        Get
            ' Plural wording for several customers; the property only returns the stored string,
            ' so any insertion of the actual number happens outside it.
            Return _Dashboard_Project_MainCount_More
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_MainCount_More = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Event/Count/None
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project Event Count</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Keine Ereignisse zum Projekt' ein.")>
    Public Overrides Property Dashboard_Project_EventCount_None As String
        Get
            ' Event counts follow the same None, One and More split as the customer counts but use
            ' independent fields, so changing the customer wording leaves these untouched.
            Return _Dashboard_Project_EventCount_None
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_EventCount_None = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Event/Count/One
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project Event Count</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Ein Ereignis zum Projekt' ein.")>
    Public Overrides Property Dashboard_Project_EventCount_One As String
        Get
            ' Singular event wording, for a project with exactly one event according to its
            ' Description.
            Return _Dashboard_Project_EventCount_One
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_EventCount_One = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Event/Count/More
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project Event Count</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Mehrere Ereignisse zum Projekt' ein.")>
    Public Overrides Property Dashboard_Project_EventCount_More As String
        Get
            ' Plural event wording, for a project with several events.
            Return _Dashboard_Project_EventCount_More
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_EventCount_More = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Document/Count/None
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project Document Count</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Keine Belege zum Projekt' ein.")>
    Public Overrides Property Dashboard_Project_DocumentCount_None As String
        Get
            ' Document counts form the third None, One and More set; by their Descriptions a
            ' project with no documents uses None, one with a single document uses One and one
            ' with, for instance, four uses More.
            Return _Dashboard_Project_DocumentCount_None
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_DocumentCount_None = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Document/Count/One
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project Document Count</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Ein Beleg zum Projekt' ein.")>
    Public Overrides Property Dashboard_Project_DocumentCount_One As String
        Get
            ' Singular document wording.
            Return _Dashboard_Project_DocumentCount_One
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_DocumentCount_One = value
        End Set
    End Property

    ''' <summary>
    ''' Projekte/Document/Count/More
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Project Document Count</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Projekte - Mehrere Belege zum Projekt' ein.")>
    Public Overrides Property Dashboard_Project_DocumentCount_More As String
        Get
            ' Plural document wording, the last of the nine count texts.
            Return _Dashboard_Project_DocumentCount_More
        End Get
        Set(ByVal value As String)
            _Dashboard_Project_DocumentCount_More = value
        End Set
    End Property

    ''' <summary>
    ''' Verträge/Headline
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Verträge</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge - Neu - Überschrift' ein.")>
    Public Overrides Property Dashboard_Agreement_Headline As String
        Get
            ' Headline for the agreements panel; its Description describes the panel as new
            ' agreements, and Dashboard_Agreement_NoEntry holds the empty case.
            Return _Dashboard_Agreement_Headline
        End Get
        Set(ByVal value As String)
            _Dashboard_Agreement_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Verträge/NoEntry
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Verträge</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Verträge - Keine neuen Verträge vorhanden' ein.")>
    Public Overrides Property Dashboard_Agreement_NoEntry As String
        Get
            ' Empty-state text for when no new agreements exist.
            Return _Dashboard_Agreement_NoEntry
        End Get
        Set(ByVal value As String)
            _Dashboard_Agreement_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Tickets/Headline
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Ticket</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tickets - Aktuell - Überschrift' ein.")>
    Public Overrides Property Dashboard_Ticket_Headline As String
        Get
            ' Headline for the current-tickets panel, paired with Dashboard_Ticket_NoEntry below.
            Return _Dashboard_Ticket_Headline
        End Get
        Set(ByVal value As String)
            _Dashboard_Ticket_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Tickets/NoEntry
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for Ticket</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Tickets - Keine vorhanden' ein.")>
    Public Overrides Property Dashboard_Ticket_NoEntry As String
        Get
            ' Empty-state text for the tickets panel.
            Return _Dashboard_Ticket_NoEntry
        End Get
        Set(ByVal value As String)
            _Dashboard_Ticket_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Eintrag ist neu
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Is new</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Eintrag - Neu' ein.")>
    Public Overrides Property Dashboard_EntryIsNew As String
        Get
            ' Marker text for an entry that is new; unlike the Headline and NoEntry pairs above,
            ' it is not tied to one panel by its name or Description.
            Return _Dashboard_EntryIsNew
        End Get
        Set(ByVal value As String)
            _Dashboard_EntryIsNew = value
        End Set
    End Property

    ''' <summary>
    ''' Keine Einträge vorhanden
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>No entries</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Eintrag - Keine Einträge vorhanden' ein.")>
    Public Overrides Property Dashboard_NoContainer As String
        Get
            ' General no-entries text, separate from each panel's own NoEntry property, so
            ' changing it does not alter any panel-specific empty text.
            Return _Dashboard_NoContainer
        End Get
        Set(ByVal value As String)
            _Dashboard_NoContainer = value
        End Set
    End Property

    ''' <summary>
    ''' Bearbeitungsmodus
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Editing mode</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Eintrag - Bearbeitungsmodus' ein.")>
    Public Overrides Property Dashboard_EditContainer As String
        Get
            ' Caption for the editing mode of a dashboard entry; Dashboard_EditInfoText below
            ' holds the info text that goes with it.
            Return _Dashboard_EditContainer
        End Get
        Set(ByVal value As String)
            _Dashboard_EditContainer = value
        End Set
    End Property

    ''' <summary>
    ''' Bearbeitungsmodus im Eigenschaftenfenster
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Info text for editing mode</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Eintrag - Bearbeitungsmodus - Info-Text' ein.")>
    Public Overrides Property Dashboard_EditInfoText As String
        Get
            ' Info text for editing mode; it is stored and returned like the short captions, so a
            ' longer multi-sentence value is accepted without change.
            Return _Dashboard_EditInfoText
        End Get
        Set(ByVal value As String)
            _Dashboard_EditInfoText = value
        End Set
    End Property

    ''' <summary>
    ''' CS-News/Headline
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for CS-News</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - CS-News - Aktuell - Überschrift' ein.")>
    Public Overrides Property Dashboard_CSNews_Headline As String
        Get
            ' Headline for the CS-News panel, paired with Dashboard_CSNews_NoEntry for the empty
            ' case and Dashboard_CSNews_Show for the show-news caption.
            Return _Dashboard_CSNews_Headline
        End Get
        Set(ByVal value As String)
            _Dashboard_CSNews_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' CS-News/NoEntry
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for CS-News</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - CS-News - Keine vorhanden' ein.")>
    Public Overrides Property Dashboard_CSNews_NoEntry As String
        Get
            ' Empty-state text for the CS-News panel.
            Return _Dashboard_CSNews_NoEntry
        End Get
        Set(ByVal value As String)
            _Dashboard_CSNews_NoEntry = value
        End Set
    End Property

    ''' <summary>
    ''' CS-News/Show
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks>Text for CS-News</remarks>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - CS-News - Neuigkeit anzeigen' ein.")>
    Public Overrides Property Dashboard_CSNews_Show As String
        Get
            ' Caption for showing a news item, kept apart from the viewer label below, which holds
            ' a Text object rather than a String.
            Return _Dashboard_CSNews_Show
        End Get
        Set(ByVal value As String)
            _Dashboard_CSNews_Show = value
        End Set
    End Property

    ''' <summary>
    ''' This property holds a Text object, and the Content visibility setting tells the designer
    ''' serializer to write out the object's own members rather than the property value as a whole;
    ''' its Description calls it the label caption for the show-news viewer.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Dashboard - CS-News - Neuigkeit anzeigen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Dashboard_CSNews_Viewer As Text
        Get
            ' Returns the held Text value as it stands; no instance is created here, so a
            ' never-assigned field comes back as it was initialised.
            Return _lbl_Dashboard_CSNews_Viewer
        End Get
        Set(ByVal value As Text)
            ' Replaces the held Text with the assigned value; Nothing is accepted, so later reads
            ' can return Nothing.
            _lbl_Dashboard_CSNews_Viewer = value
        End Set
    End Property

    ''' <summary>
    ''' The cmnu_ properties that follow hold context-menu captions; they are Strings yet carry the
    ''' same Content serialization setting as the Text label above.
    ''' </summary>
    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Stammsatz' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_GoToMain As String
        Get
            ' Caption for the menu entry that goes to the main record.
            Return _cmnu_Dashboard_GoToMain
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_GoToMain = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Adresse' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_GoToAddress As String
        Get
            ' Caption for the menu entry that goes to the address.
            Return _cmnu_Dashboard_GoToAddress
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_GoToAddress = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Beleg' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_GoToDocument As String
        Get
            ' Caption for going to a document, paired with cmnu_Dashboard_GoToDocumentSeparate,
            ' whose Description describes calling the document up separately.
            Return _cmnu_Dashboard_GoToDocument
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_GoToDocument = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Beleg seperat aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_GoToDocumentSeparate As String
        Get
            ' Separate-opening caption for documents; the event and meeting captions below follow
            ' the same go-to and separate pairing.
            Return _cmnu_Dashboard_GoToDocumentSeparate
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_GoToDocumentSeparate = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Ereignis' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_GoToEvent As String
        Get
            ' Caption for going to an event, paired with cmnu_Dashboard_GoToEventSeperate.
            Return _cmnu_Dashboard_GoToEvent
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_GoToEvent = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Ereignis seperat aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_GoToEventSeperate As String
        Get
            ' The Seperate spelling differs from GoToDocumentSeparate; because this is an
            ' Overrides member, its name has to match the base declaration, so renaming it only
            ' here would stop the class compiling.
            Return _cmnu_Dashboard_GoToEventSeperate
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_GoToEventSeperate = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zu Termin' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_GoToMeeting As String
        Get
            ' Caption for going to a meeting, paired with cmnu_Dashboard_GoToMeetingSeperate,
            ' which uses the same Seperate spelling.
            Return _cmnu_Dashboard_GoToMeeting
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_GoToMeeting = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Termin seperat aufrufen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_GoToMeetingSeperate As String
        Get
            ' Separate-opening caption for meetings.
            Return _cmnu_Dashboard_GoToMeetingSeperate
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_GoToMeetingSeperate = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zum Vertrag' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_GoToAgreement As String
        Get
            ' Caption for going to an agreement; the four captions after it set or clear an
            ' agreement's confirmed and completed states.
            Return _cmnu_Dashboard_GoToAgreement
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_GoToAgreement = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag auf bestätigt setzen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_AgreementToConfirm As String
        Get
            ' AgreementToConfirm and AgreementToNotConfirm form a set and unset pair of menu
            ' captions; each is stored independently, so both must be worded to match each other.
            Return _cmnu_Dashboard_AgreementToConfirm
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_AgreementToConfirm = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag auf nicht bestätigt setzen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_AgreementToNotConfirm As String
        Get
            ' Caption for setting an agreement back to not confirmed.
            Return _cmnu_Dashboard_AgreementToNotConfirm
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_AgreementToNotConfirm = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag auf vollständig bearbeitet setzen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_AgreementToComplete As String
        Get
            ' AgreementToComplete and AgreementToNotComplete form the second set and unset pair,
            ' for marking an agreement as fully processed or not.
            Return _cmnu_Dashboard_AgreementToComplete
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_AgreementToComplete = value
        End Set
    End Property

    <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Vertrag auf nicht vollständig bearbeitet setzen' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Dashboard_AgreementToNotComplete As String
        Get
            ' Caption for setting an agreement back to not fully processed, the last caption in
            ' the Dashboard group.
            Return _cmnu_Dashboard_AgreementToNotComplete
        End Get
        Set(ByVal value As String)
            _cmnu_Dashboard_AgreementToNotComplete = value
        End Set
    End Property
#End Region

End Class
