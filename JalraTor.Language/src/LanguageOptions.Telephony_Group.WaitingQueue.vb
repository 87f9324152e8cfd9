' Holds the caption and tooltip texts that LanguageOptions supplies for the telephony-group
' screens: call-info labels, group headlines, group field labels, waiting-queue settings,
' advertisement audio-file labels and the headlines of the redirection cases. Every member is an
' Overridable property, so a subclass can replace any single text. Each carries
' System.ComponentModel Description and Category attributes, so a property browser shows the
' German description as help text and groups entries by the exact category string. The plain
' String captions come in pairs: a _1Normal caption and a _3ToolTipNormal tooltip. Most of these
' pairs read and write a matching _Private field directly, so the property and its field always
' show the same value. The Text and TextType properties are marked for Content serialization, so
' the designer writes out the members of the held object instead of assigning a new object.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' The three call-info texts are auto-implemented, so unlike the Cti captions further down
    ''' there is no named _Private field to reach them by. Their Category "CTI" gives them a
    ''' property-browser heading of their own, separate from both telephony categories.
    ''' </summary>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Dauer' an."),
     Category("CTI")>
    Public Overridable Property Label_PhoneCallInfoDuration_3ToolTipNormal As String
    ''' <summary>
    ''' The status caption pairs with the tooltip below. The "Dauer" caption, by contrast, has only
    ''' its tooltip declared here.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Status' an."),
     Category("CTI")>
    Public Overridable Property Label_PhoneCallInfoState_1Normal As String
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Status' an."),
     Category("CTI")>
    Public Overridable Property Label_PhoneCallInfoState_3ToolTipNormal As String

    ''' <summary>
    ''' This is auto-implemented with no guard, so assigning Nothing replaces the caption object.
    ''' The two button properties that follow ignore Nothing instead.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Telefonie - Gruppe' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Telephony_Group As TextType

    ''' <summary>
    ''' Categories are compared as exact strings. "Telefony_Group" and "Telephony_Group" are
    ''' therefore two separate headings in a property browser, and this button is not listed next to
    ''' btn_Telephony_Group. To move a property between the headings, change only this string.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Telefonie - Agent setzten' ein."), Category("Telefony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Cti_Group_SetCallAgent As TextType
        Get
            ' This returns the stored reference itself, because TextType is a reference type (the
            ' setter tests it with IsNot). A caller that edits members of the returned object
            ' therefore changes the caption held here.
            Return _btn_Cti_Group_SetCallAgent
        End Get
        Set(value As TextType)
            ' Assigning Nothing is silently ignored and the previous TextType stays in place. For
            ' example, setting the property to Nothing and reading it back returns the old object,
            ' not Nothing. The same applies when the designer assigns a value.
            If value IsNot Nothing Then _btn_Cti_Group_SetCallAgent = value
        End Set
    End Property

    ''' <summary>
    ''' This follows the same Nothing-guarded pattern with its own field, _btn_Cti_Group_SetHoliday.
    ''' Its description speaks of setting a special day (Sondertag), so it belongs with the
    ''' SpecialDays redirection headline at the end rather than with the holiday headlines.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Telefonie - Sondertag setzten' ein."), Category("Telefony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Cti_Group_SetHoliday As TextType
        Get
            Return _btn_Cti_Group_SetHoliday
        End Get
        Set(value As TextType)
            ' A rejected Nothing here leaves only this field unchanged;
            ' _btn_Cti_Group_SetCallAgent is not affected.
            If value IsNot Nothing Then _btn_Cti_Group_SetHoliday = value
        End Set
    End Property

    ''' <summary>
    ''' The String headline captions have no guard. Assigning Nothing stores Nothing in the _Private
    ''' field, and the getter then returns Nothing, so UI code reading these must cope with an empty
    ''' caption.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Telefonie-Gruppe' an."),
     Category("Telefony_Group")>
    Public Overridable Property LabelHeadline_Cti_Group_1Normal As String
        Get
            Return Me.LabelHeadline_Cti_Group_1Normal_Private
        End Get
        Set(value As String)
            ' The value goes straight into LabelHeadline_Cti_Group_1Normal_Private without
            ' validation or change notification. Code that writes the field directly bypasses any
            ' override of this Overridable setter.
            Me.LabelHeadline_Cti_Group_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The tooltip has its own field, separate from the caption's, so the two texts can differ.
    ''' Setting one never changes the other.
    ''' </summary>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Telefonie-Gruppe' an."),
     Category("Telefony_Group")>
    Public Overridable Property LabelHeadline_Cti_Group_3ToolTipNormal As String
        Get
            Return Me.LabelHeadline_Cti_Group_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_Cti_Group_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline for the list of groups that have been created ("Angelegte Gruppen"). It
    ''' pairs with the tooltip property that follows.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Gruppen' an."),
     Category("Telefony_Group")>
    Public Overridable Property LabelHeadline_Cti_GroupRegister_1Normal As String
        Get
            Return Me.LabelHeadline_Cti_GroupRegister_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_Cti_GroupRegister_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Gruppen' an."),
     Category("Telefony_Group")>
    Public Overridable Property LabelHeadline_Cti_GroupRegister_3ToolTipNormal As String
        Get
            Return Me.LabelHeadline_Cti_GroupRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_Cti_GroupRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline for the group search area. Like the other headline pairs, it is a plain
    ''' pass-through to a _Private field.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Gruppen' an."),
     Category("Telefony_Group")>
    Public Overridable Property LabelHeadline_Cti_GroupSearch_1Normal As String
        Get
            Return Me.LabelHeadline_Cti_GroupSearch_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_Cti_GroupSearch_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Gruppen' an."),
     Category("Telefony_Group")>
    Public Overridable Property LabelHeadline_Cti_GroupSearch_3ToolTipNormal As String
        Get
            Return Me.LabelHeadline_Cti_GroupSearch_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_Cti_GroupSearch_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The advertisement labels use "Telephony_Group". lbl_Cti_Group_PhoneTransfer, declared
    ''' between them, uses "Telefony_Group", so this run of adjacent declarations is split across
    ''' two headings in a category-sorted property browser.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Audio-File - Werbeeinblendungen' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_AudioFile_Advertisment_Headline As Text
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Gruppe - Vermittlung' ein."), Category("Telefony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Cti_Group_PhoneTransfer As Text
    ''' <summary>
    ''' Advertisements 1 to 3 are separate properties, not an indexed collection. Code that picks a
    ''' label by advertisement number has to map that number to the property name itself.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Audio-File - Werbeeinblendung 1' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_AudioFile_Advertisment1 As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Audio-File - Werbeeinblendung 2' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_AudioFile_Advertisment2 As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Audio-File - Werbeeinblendung 3' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_AudioFile_Advertisment3 As Text

    ''' <summary>
    ''' The general repeat label and its Day, Week and Month variants are separate Text objects.
    ''' Each period's caption is translated and serialized on its own, and the description of each
    ''' states a maximum repetition per customer for that period.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Audio-File - Werbeeinblendung - maximale Wiederholung pro Kunde' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_AudioFile_Advertisment_Repeat As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Audio-File - Werbeeinblendung - maximale Wiederholung pro Kunde am Tag' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_AudioFile_Advertisment_Repeat_Day As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Audio-File - Werbeeinblendung - maximale Wiederholung pro Kunde in der Woche' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_AudioFile_Advertisment_Repeat_Week As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Audio-File - Werbeeinblendung - maximale Wiederholung pro Kunde im Monat' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_AudioFile_Advertisment_Repeat_Month As Text

    ''' <summary>
    ''' This is the caption pair for the group name ("Gruppen-Name"), kept in the two _Private
    ''' fields named after Matchcode.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie Gruppen-Name' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupMatchcode_1Normal As String
        Get
            Return Me.Label_Cti_GroupMatchcode_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupMatchcode_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie Gruppen-Name' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupMatchcode_3ToolTipNormal As String
        Get
            Return Me.Label_Cti_GroupMatchcode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupMatchcode_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption pair for the group type ("Gruppen-Art"). Caption and tooltip are stored
    ''' separately, like every pair in this class.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie Gruppen-Art' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupCharacter_1Normal As String
        Get
            Return Me.Label_Cti_GroupCharacter_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupCharacter_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie Gruppen-Art' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupCharacter_3ToolTipNormal As String
        Get
            Return Me.Label_Cti_GroupCharacter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupCharacter_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' These are the label texts for the waiting-queue number field of a group. They are
    ''' independent of the lbl_Telephony_Group_WaitingQueue_* Text labels further down.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Warteschlange-Nummer' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueNumber_1Normal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueNumber_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueNumber_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Warteschlange-Nummer' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueNumber_3ToolTipNormal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueNumber_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the caption pair for the number of redirection attempts ("Vermittlungsversuche"). It
    ''' goes by the description, since the property name says Experiment.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Vermittlungsversuche' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueRedirectionExperiment_1Normal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueRedirectionExperiment_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueRedirectionExperiment_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Vermittlungsversuche' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueRedirectionExperiment_3ToolTipNormal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueRedirectionExperiment_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueRedirectionExperiment_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the caption for the reaction time field. The unit shown next to it comes from the
    ''' separate ReactionTimeAttribute pair below.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Reaktionszeit' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueReactionTime_1Normal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueReactionTime_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueReactionTime_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Reaktionszeit' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueReactionTime_3ToolTipNormal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueReactionTime_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueReactionTime_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The unit-of-seconds text has its own caption and tooltip pair, so the unit wording can be
    ''' translated without touching the reaction-time caption.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Reaktionszeit Einheit-Sekunden' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueReactionTimeAttribute_1Normal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueReactionTimeAttribute_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueReactionTimeAttribute_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Reaktionszeit Einheit-Sekunden' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueReactionTimeAttribute_3ToolTipNormal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueReactionTimeAttribute_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueReactionTimeAttribute_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the caption pair for the option that puts agents on break automatically when they
    ''' cannot be reached.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Agenten automatisch bei Nicht-Erreichen auf Pause stellen' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupAutoBreakWhenNotAvailable_1Normal As String
        Get
            Return Me.Label_Cti_GroupAutoBreakWhenNotAvailable_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupAutoBreakWhenNotAvailable_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Agenten automatisch bei Nicht-Erreichen auf Pause stellen' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupAutoBreakWhenNotAvailable_3ToolTipNormal As String
        Get
            Return Me.Label_Cti_GroupAutoBreakWhenNotAvailable_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupAutoBreakWhenNotAvailable_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the caption pair for the greeting announcement ("Begrüßungsansage") of the waiting
    ''' queue.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Begrüßungsansage' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueGreeting_1Normal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueGreeting_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueGreeting_1Normal_Private = value
        End Set
    End Property
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Begrüßungsansage' an."),
     Category("Telefony_Group")>
    Public Overridable Property Label_Cti_GroupWaitingQueueGreeting_3ToolTipNormal As String
        Get
            Return Me.Label_Cti_GroupWaitingQueueGreeting_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Cti_GroupWaitingQueueGreeting_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Music on hold uses an auto-implemented Text label, not a String pair. The caption is
    ''' therefore whatever Text object is assigned, and Nothing is accepted.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Wartemusik' ein."), Category("Telefony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Cti_Group_MusicOnHold As Text

    ''' <summary>
    ''' These four waiting-queue labels (setting, timeout in seconds, announcement to mailbox,
    ''' mailbox announcement) all use "Telefony_Group". They are listed under that heading, not with
    ''' the redirection headlines below.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Warteschlange - Warteschlange (Einstellung)' ein."), Category("Telefony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_WaitingQueue_WaitingQueue As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Warteschlange - Timeout in Sekunden' ein."), Category("Telefony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_WaitingQueue_Timeout As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Warteschlange - Ansage zur Mailbox' ein."), Category("Telefony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_WaitingQueue_AnnouncementToMailbox As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Warteschlange - Mailboxansage' ein."), Category("Telefony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_WaitingQueue_AnnouncementMailbox As Text

    ''' <summary>
    ''' Each redirection case has its own headline label: agents busy or on break, no agents logged
    ''' in, call outside reachability, queue timeout, queue full, holidays of both kinds, and
    ''' special days. All of them use "Telephony_Group".
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Vermittlung - Agenten besetzt oder in Pause - Überschrift' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_Redirection_AgentsBusy_Headline As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Vermittlung - Keine Agenten angemeldet - Überschrift' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_Redirection_NoAgents_Headline As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Vermittlung - Anruf außerhalb der Erreichbarkeit - Überschrift' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_Redirection_NoReachability_Headline As Text
    ''' <summary>
    ''' This headline belongs to the case where a caller's time in the queue runs out. The
    ''' waiting-queue timeout label above captions the setting itself.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Vermittlung - Warteschlange-Timeout - Überschrift' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_Redirection_WaitingQueueTimeOut_Headline As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Vermittlung - Warteschlange voll - Überschrift' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_Redirection_WaitingQueueFull_Headline As Text
    ''' <summary>
    ''' Go by the descriptions here. FederalHolidays is described as nationwide holidays
    ''' ("Bundeseinheitlich"), and NationalHolidays, below, as state-specific ones
    ''' ("Länderspezifisch").
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Vermittlung - Feiertags (Bundeseinheitlich) - Überschrift' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_Redirection_FederalHolidays_Headline As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Vermittlung - Feiertags (Länderspezifisch) - Überschrift' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_Redirection_NationalHolidays_Headline As Text
    ''' <summary>
    ''' This is the headline for special days, the same kind of day that btn_Cti_Group_SetHoliday's
    ''' description refers to.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Gruppe - Vermittlung - Sondertage - Überschrift' ein."), Category("Telephony_Group"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_Group_Redirection_SpecialDays_Headline As Text

End Class
