' Holds the caption texts for the settings panels of a user dashboard: birthday display,
' agreements, overdue agreements, reminders, projects, objects, events and documents, each exposed
' as an overridable Text property over its own field. Every property has the same three
' component-model attributes, so a property grid lists them together under one category with
' German help text, and designer serialization writes the contents of each Text object. The
' accessors only read and write the fields, with no defaults, validation, events or cross-property
' links, so the captions can be read and set in any order. A property returns Nothing until it is
' assigned.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow_User_Dashboard_Settings"
    ''' <summary>
    ''' These three attributes recur on every property in this region. Category files the entry
    ''' under the Workflow_User group of a property grid, Description gives the German help line
    ''' shown for the selected entry, and Content makes the designer serializer write the members of
    ''' the returned Text object instead of replacing the property value.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Geburtstag-Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Birthday_Headline() As Text
        Get
            ' Returns whatever Text was last stored, with no fallback lookup or default, so this
            ' heading caption stays Nothing until it is assigned.
            Return _lbl_Workflow_User_Dashboard_Birthday_Headline
        End Get
        Set(ByVal value As Text)
            ' Assignment is not validated and raises no change notification; Nothing is stored as
            ' is and is then returned by the getter, so code that displays the caption has to cope
            ' with a missing Text.
            _lbl_Workflow_User_Dashboard_Birthday_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Label for the birthday setting that takes a number of days of advance notice; the property
    ''' holds only the caption, not the day count.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Geburtstag - Vorankündigung in Tagen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Birthday_AdvanceNotice() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Birthday_AdvanceNotice
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Birthday_AdvanceNotice = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the birthday background colour used in the lead-up period ('Vorlauf'); it is one
    ''' of three colour captions that, with the two following properties, cover lead-up, trailing
    ''' period and today.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Geburtstag - Hintergrundfarbe Vorlauf' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Birthday_AdvanceBackgroundColor() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Birthday_AdvanceBackgroundColor
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Birthday_AdvanceBackgroundColor = value
        End Set
    End Property
    ''' <summary>
    ''' The name uses "Backlash", and the Description labels the entry 'Hintergrundfarbe Nachlauf',
    ''' the trailing-period colour of the birthday display; keep the name unchanged, because callers
    ''' bind to it and renaming breaks them.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Geburtstag - Hintergrundfarbe Nachlauf' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Birthday_BacklashBackgroundColor() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Birthday_BacklashBackgroundColor
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Birthday_BacklashBackgroundColor = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the colour of a birthday that falls on the current day, the last of the three
    ''' birthday colour captions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Geburtstag - Hintergrundfarbe Heute' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Birthday_CurrentBackgroundColor() As Text
        Get
            ' The getter reads only this one field; none of the birthday captions falls back on
            ' another when it is Nothing.
            Return _lbl_Workflow_User_Dashboard_Birthday_CurrentBackgroundColor
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Birthday_CurrentBackgroundColor = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the block that configures the display of new agreements; the next four
    ''' properties hold the captions of the settings inside that block.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Vertrag-Anzeige - Neue Verträge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Agreement_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Agreement_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Agreement_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Label for choosing how agreements are shown; only the caption text is stored, and the choice
    ''' itself is not held here.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Vertrag - Anzeige-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Agreement_ShowType() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Agreement_ShowType
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Agreement_ShowType = value
        End Set
    End Property
    ''' <summary>
    ''' Label for the date-based variant of the agreement display type, paired with the display-type
    ''' label above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Vertrag - Anzeige-Art - Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Agreement_ShowDateType() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Agreement_ShowDateType
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Agreement_ShowDateType = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the background colour of agreements that are not released ('nicht freigegebene
    ''' Verträge').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Vertrag - Hintergrundfarbe - nicht freigegebene Verträge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Agreement_BackgroundColorNotFree() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Agreement_BackgroundColorNotFree
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Agreement_BackgroundColorNotFree = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the background colour of agreements that are not yet processed ('nicht
    ''' bearbeitete Verträge'); it is separate from the not-released colour caption above, so the
    ''' two can carry different wording.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Vertrag - Hintergrundfarbe - nicht bearbeitete Verträge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Agreement_BackgroundColorNotEdit() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Agreement_BackgroundColorNotEdit
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Agreement_BackgroundColorNotEdit = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the customer-based agreement display; it is a standalone heading, with
    ''' no setting captions beneath it in this region.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Kunden - Vertrag-Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_CustomerAgreement_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_CustomerAgreement_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_CustomerAgreement_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the overdue-agreement block, whose day-threshold and colour labels
    ''' follow directly.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der überfälligen Vertrag-Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_AgreementOverdue_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_AgreementOverdue_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_AgreementOverdue_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Label for the number of days after which an agreement is shown as overdue ('Anzeige nach
    ''' Tagen'); the threshold value is not stored by this property.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Vertrag - Überfällig - Anzeige nach Tagen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_AgreementOverdue_Days() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_AgreementOverdue_Days
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_AgreementOverdue_Days = value
        End Set
    End Property
    ''' <summary>
    ''' Label for the colour used once the overdue threshold of x days is reached; it is tied in
    ''' meaning to the day-threshold label above, although the code does not link the two.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Vertrag - Überfällig - Farbe der Anzeige nach x Tagen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_AgreementOverdue_Color() As Text
        Get
            ' Like every getter here, it has no side effects, so reading the caption repeatedly,
            ' for example on each repaint, changes no state.
            Return _lbl_Workflow_User_Dashboard_AgreementOverdue_Color
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_AgreementOverdue_Color = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the overdue-agreement display grouped by customer ('nach Kunden').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der überfälligen Vertrag-Anzeige - nach Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_CustomerAgreementOverdue_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_CustomerAgreementOverdue_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_CustomerAgreementOverdue_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the list of agreements that are not released; compare the colour caption
    ''' for the same state in the agreement block above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Vertrag-Anzeige - Nicht freigegebene Verträge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Agreement_NotReleased_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Agreement_NotReleased_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Agreement_NotReleased_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the list of agreements that have no start date ('Verträge ohne
    ''' Startdatum').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Vertrag-Anzeige - Verträge ohne Startdatum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Agreement_WithoutStartDate_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Agreement_WithoutStartDate_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Agreement_WithoutStartDate_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the reminder block ('Wiedervorlage'); the three setting labels and the
    ''' nine colour captions that follow belong to it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Wiedervorlage-Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Label for the reminder advance notice in days, parallel to the birthday advance-notice label
    ''' but held in its own field, so the two captions can differ.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - Vorankündigung in Tagen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_AdvanceNotice() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_AdvanceNotice
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_AdvanceNotice = value
        End Set
    End Property
    ''' <summary>
    ''' Label for the selection of which reminders are shown ('Auswahl der Wiedervorlagen').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - Auswahl der Wiedervorlagen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_Selection() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_Selection
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_Selection = value
        End Set
    End Property
    ''' <summary>
    ''' Label for the sort order of the reminder list ('Sortierung').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - Sortierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_Sort() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_Sort
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_Sort = value
        End Set
    End Property
    ''' <summary>
    ''' First of nine reminder colour captions, three groups (Event, DocumentBilling,
    ''' DocumentCommercialAgency) each times three states (Future, Normal, Due). This one is the
    ''' Event colour for entries not yet due and lying in the future.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - Ereignis - nicht fällig (Zukunft)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_Event_BackgroundColorFuture() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_Event_BackgroundColorFuture
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_Event_BackgroundColorFuture = value
        End Set
    End Property
    ''' <summary>
    ''' The Event colour caption for entries dated today that are not yet due; the property name
    ''' says Normal, while the Description says 'nicht fällig (Heute)'.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - Ereignis - nicht fällig (Heute)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_Event_BackgroundColorNormal() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_Event_BackgroundColorNormal
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_Event_BackgroundColorNormal = value
        End Set
    End Property
    ''' <summary>
    ''' The Event colour caption for due entries ('fällige'), closing the Event group of the
    ''' reminder colours.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - Ereignis - fällige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_Event_BackgroundColorDue() As Text
        Get
            ' Returns the stored reference unchanged, so one Text instance assigned to several of
            ' these properties is seen through each of them.
            Return _lbl_Workflow_User_Dashboard_Reminder_Event_BackgroundColorDue
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_Event_BackgroundColorDue = value
        End Set
    End Property
    ''' <summary>
    ''' Start of the DocumentBilling group of reminder colours ('Faktura-Belege'); this one is for
    ''' documents not yet due and dated in the future.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - Faktura-Belege - nicht fällig (Zukunft)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_DocumentBilling_BackgroundColorFuture() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_DocumentBilling_BackgroundColorFuture
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_DocumentBilling_BackgroundColorFuture = value
        End Set
    End Property
    ''' <summary>
    ''' DocumentBilling colour caption for documents dated today that are not yet due, matching the
    ''' Normal naming of the Event group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - Faktura-Belege - nicht fällig (Heute)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_DocumentBilling_BackgroundColorNormal() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_DocumentBilling_BackgroundColorNormal
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_DocumentBilling_BackgroundColorNormal = value
        End Set
    End Property
    ''' <summary>
    ''' DocumentBilling colour caption for the due state, completing the Future, Normal and Due
    ''' captions of this group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - HV-Belege - fällige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_DocumentBilling_BackgroundColorDue() As Text
        Get
            ' Reads only its own field, so changing one group's Due caption leaves the Due
            ' captions of the Event and DocumentCommercialAgency groups untouched.
            Return _lbl_Workflow_User_Dashboard_Reminder_DocumentBilling_BackgroundColorDue
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_DocumentBilling_BackgroundColorDue = value
        End Set
    End Property
    ''' <summary>
    ''' Start of the DocumentCommercialAgency group of reminder colours ('HV-Belege'); this one is
    ''' for documents dated in the future that are not yet due.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - HV-Belege - nicht fällig (Zukunft)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_DocumentCommercialAgency_BackgroundColorFuture() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_DocumentCommercialAgency_BackgroundColorFuture
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_DocumentCommercialAgency_BackgroundColorFuture = value
        End Set
    End Property
    ''' <summary>
    ''' DocumentCommercialAgency colour caption for documents dated today that are not yet due.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - HV-Belege - nicht fällig (Heute)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_DocumentCommercialAgency_BackgroundColorNormal() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_DocumentCommercialAgency_BackgroundColorNormal
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Reminder_DocumentCommercialAgency_BackgroundColorNormal = value
        End Set
    End Property
    ''' <summary>
    ''' DocumentCommercialAgency colour caption for due documents, the last of the nine reminder
    ''' colour captions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Wiedervorlage - HV-Belege - fällige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Reminder_DocumentCommercialAgency_BackgroundColorDue() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Reminder_DocumentCommercialAgency_BackgroundColorDue
        End Get
        Set(ByVal value As Text)
            ' Stores the value without comparing it with the current one, so assigning the same
            ' Text again has no further effect.
            _lbl_Workflow_User_Dashboard_Reminder_DocumentCommercialAgency_BackgroundColorDue = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the project display settings; like the object and event headings that
    ''' follow, it has no setting labels of its own in this region.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Projekt-Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Project_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Project_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Project_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the object display settings ('Objekt-Anzeige').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Objekt-Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Object_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Object_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Object_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the event display settings ('Ereignis-Anzeige'); this heading is
    ''' separate from the Event colour captions of the reminder block.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Ereignis-Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Event_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Event_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Event_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Heading caption for the block of current documents ('Aktuelle HV-Belege'); the five
    ''' background-colour captions that follow, one for each document kind, belong to it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Beleg - Handelsvertretung - Aktuelle HV-Belege' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_CommercialAgency_Headline() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Document_CommercialAgency_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Document_CommercialAgency_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Colour caption for documents of kind offer ('Angebot'), first of the five document-kind
    ''' colours in the order offer, order, delivery note, invoice, credit note.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Handelsvertretung - Heutige HV-Belege - Hintergrundfarbe - Angebot' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Offering() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Offering
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Offering = value
        End Set
    End Property
    ''' <summary>
    ''' Colour caption for documents of kind order ('Auftrag').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Handelsvertretung - Heutige HV-Belege - Hintergrundfarbe - Auftrag' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Order() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Order
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Order = value
        End Set
    End Property
    ''' <summary>
    ''' Colour caption for documents of kind delivery note ('Lieferschein').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Handelsvertretung - Heutige HV-Belege - Hintergrundfarbe - Lieferschein' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Delivery() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Delivery
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Delivery = value
        End Set
    End Property
    ''' <summary>
    ''' Colour caption for documents of kind invoice ('Rechnung').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Handelsvertretung - Heutige HV-Belege - Hintergrundfarbe - Rechnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Bill() As Text
        Get
            Return _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Bill
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Bill = value
        End Set
    End Property
    ''' <summary>
    ''' Colour caption for documents of kind credit note ('Gutschrift'), the last caption in this
    ''' region.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Handelsvertretung - Heutige HV-Belege - Hintergrundfarbe - Gutschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Credit() As Text
        Get
            ' Because the property is Overridable, a derived class can replace this getter, for
            ' example to supply a computed caption, without changing callers that go through the
            ' base type.
            Return _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Credit
        End Get
        Set(ByVal value As Text)
            _lbl_Workflow_User_Dashboard_Document_CommercialAgency_BgColor_Credit = value
        End Set
    End Property
#End Region

End Class
