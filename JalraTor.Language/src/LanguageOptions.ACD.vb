Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' The $ type character makes this an auto-implemented String property. It stays Nothing until
    ''' something assigns it, so any text never set reaches callers as Nothing.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Große Bilder anzeigen'an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionMenuViewAgentImagesLarge$

    ''' <summary>
    ''' This is a String with no initializer, so reading it before any assignment yields Nothing
    ''' rather than an empty string.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Nur anwesende Agenten anzeigen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionMenuViewOnlyActiveAgents$

    ''' <summary>
    ''' A property grid shows the Description text when this entry is selected. Category("ACD")
    ''' files it in the same group as every other ACD text in this section.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Nur aktive Gespräche anzeigen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionMenuViewOnlyActiveCalls$

    ''' <summary>
    ''' "() As String" and the $ suffix declare the same type, so the two forms can be mixed freely
    ''' in this class.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Alle Gruppen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_NameOfAllAcdGroups() As String

    ''' <summary>
    ''' Renaming any of these properties changes a public member name, so every piece of code that
    ''' reads or writes it by that name must change as well.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Details anzeigen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionCMnueShowAgentDetails$

    ''' <summary>
    ''' Each caption has its own setter, so assigning this text has no effect on the neighbouring
    ''' captions.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Nachricht senden' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionCMnueSendMessage$

    ''' <summary>
    ''' Because the property is Overridable, a derived class can return a fixed caption from its own
    ''' Get without touching what the base class stores.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Anrufen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionCMnueCallAgent$

    ''' <summary>
    ''' The attributes are written fully qualified here even though System.ComponentModel is
    ''' imported. Both forms resolve to the same attribute classes that the AddressCharacter region
    ''' uses in their short form.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Status setzen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionCMnueSetAgentState$

    ''' <summary>
    ''' By default a property grid sorts the entries within a category by name, not by declaration
    ''' order, so the order of these declarations does not decide the order an editor shows.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Statusverlauf anzeigen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionCMnueViewAgentStates$

    ''' <summary>
    ''' There is no length or format check, so any string is accepted as given, including an empty
    ''' one.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für die Mailbox an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_NameOfAcdMailbox$

    ''' <summary>
    ''' This property holds only the display text for the permission. Nothing in this class ties it
    ''' to a permission check.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für die Berechtigung ACD-Administrator an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_NameOfAcdAdmin$

    ''' <summary>
    ''' The $ suffix is a type character and not part of the name, so code can refer to this
    ''' property with or without it.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Gehe zu Stammdatensatz' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionCMnueGoToMain$


    ''' <summary>
    ''' The property is auto-implemented, so an assignment raises no notification. Anything already
    ''' showing the old text keeps it until it reads the property again.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Nummer wählen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CaptionCMnueDial$

    ''' <summary>
    ''' This property and the next four have no Caption in their names, but the attributes still
    ''' place them in the ACD category.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Mailboxaufzeichnung abspielen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CMnueListenToMailbox$

    ''' <summary>
    ''' Removing either attribute would only change how an editor presents the property, not what it
    ''' stores.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Anrufdetails' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CMnueCallDetails$

    ''' <summary>
    ''' This property stores only a caption. This class does not create the event itself.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Ereignis anlegen' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CMnueCreateEvent$

    ''' <summary>
    ''' This property and the next one hold the texts that their descriptions name as 'Agent' and
    ''' 'Gesprächspartner', and each is stored separately.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Agent' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CMnueAgentAction$

    ''' <summary>
    ''' An override in a derived class replaces both accessors, so the base storage is no longer
    ''' reached through this property unless the override calls MyBase.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Gesprächspartner' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property AcdMain_CMnuePartnerAction$

    ''' <summary>
    ''' Every text here is Overridable, so a derived language class can replace a single caption and
    ''' inherit the rest.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des ACD-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_NameOfAcdModule() As String

    ''' <summary>
    ''' The module names carry the ACD category like Acd_NameOfAcdModule, so an editor lists them
    ''' together with the menu captions.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Wählen-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_MakeCall$

    ''' <summary>
    ''' The $ form used here and the As String form above produce identical String members.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Anrufliste-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_PhoneCallList$

    ''' <summary>
    ''' Empty parentheses on a property with no parameters mean the same as leaving them out.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des QOS-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_NameOfQoSModule() As String

    ''' <summary>
    ''' Nothing is returned until this property is assigned. This class supplies no fallback text
    ''' for an unrecognized caller.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung für einen nicht erkannten Anrufernamen an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_UnknownCallerName() As String

    ''' <summary>
    ''' From here through Acd_QoS_AHT, each label has its own storage, so the texts for the separate
    ''' figures can differ.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des QOS-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_QoS_WaitingQueue() As String

    ''' <summary>
    ''' This text is independent of Acd_QoS_WaitingQueue, so setting one leaves the other unchanged.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des QOS-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_QoS_Talking() As String

    ''' <summary>
    ''' This property stores only a label. No count or figure is kept here.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des QOS-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_QoS_Available() As String

    ''' <summary>
    ''' CallsTaken and CallsMissed are separate texts, so either one can be translated without
    ''' touching the other.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des QOS-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_QoS_CallsTaken() As String

    ''' <summary>
    ''' Reading this property before assignment returns Nothing, as with every auto-implemented text
    ''' here.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des QOS-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_QoS_CallsMissed() As String

    ''' <summary>
    ''' This property holds a label only. No percentage or threshold is stored with it.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des QOS-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_QoS_ServiceLevel() As String

    ''' <summary>
    ''' This is the last of the QoS texts. The status texts that follow use the same ACD category,
    ''' so all of them appear in one editor group.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des QOS-Moduls an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property Acd_QoS_AHT() As String

    ' hier kommen die ACD Stati in die LanguageOptions

    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Angemeldet' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_LoggedIn$

    ''' <summary>
    ''' LoggedIn and LoggedOut are separate strings. Nothing here requires the two texts to differ.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Abgemeldet' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_LoggedOut$

    ''' <summary>
    ''' Each call direction in this run, inbound or outbound and with or without the Intern prefix,
    ''' gets its own text property.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Abgemeldet' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_Inbound$

    ''' <summary>
    ''' Outbound is kept apart from Inbound, so one text can change without affecting the other.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Abgemeldet' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_Outbound$

    ''' <summary>
    ''' The Intern variants are separate from Inbound and Outbound, so Intern calls can be labelled
    ''' differently.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Abgemeldet' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_InternInbound$

    ''' <summary>
    ''' Like its Inbound counterpart, this text has no default until it is assigned.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Abgemeldet' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_InternOutbound$

    ''' <summary>
    ''' This property and Pause below are distinct, which keeps the two pause texts apart.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Pause durch ACD' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_PauseByACD$

    ''' <summary>
    ''' This property stores the text for the state that its description names 'Nachbearbeitung'.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Nachbearbeitung' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_Rework$

    ''' <summary>
    ''' Assigning this text leaves PauseByACD and ShortPause unchanged.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Pause' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_Pause$

    ''' <summary>
    ''' The description names 'BSU', while the property keeps the name ShortPause as declared.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'BSU' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_ShortPause$

    ''' <summary>
    ''' MeetingIntern and MeetingExtern have separate storage, so each one can be worded
    ''' independently.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Meeting (intern)' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_MeetingIntern$

    ''' <summary>
    ''' Like every text in this class, this one can be overridden on its own in a derived language
    ''' class.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Meeting (extern)' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_MeetingExtern$

    ''' <summary>
    ''' This is the last agent state before Ringback, which carries its own summary above.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Ausser Haus' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_OutOfOffice$

    ''' <summary>
    ''' This agent state and the call state EnumAcd_AcdCallState_Ringback are separate properties,
    ''' so the same word can be worded differently for agents and for calls.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des Status 'Rückfrage' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdState_Ringback$

    ' hier kommen die ACD Call-Stati in die LanguageOptions

    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Unbekannt' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_Unknown$

    ''' <summary>
    ''' The call-state texts after Unknown each have their own auto-implemented storage.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Hört Begrüßung' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_ListeningToGreeting$

    ''' <summary>
    ''' This text is independent of the greeting and mailbox texts around it.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Wartet in Warteschlange' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_WaitingInQueue$

    ''' <summary>
    ''' ListeningToMailbox and TalkingToMailbox are two properties, so the two mailbox phases can
    ''' have different texts.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Hört Mailboxansage' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_ListeningToMailbox$

    ''' <summary>
    ''' No text is shared between this property and ListeningToMailbox.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Spricht auf Mailbox' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_TalkingToMailbox$

    ''' <summary>
    ''' This is independent of EnumAcd_AcdState_Ringback. Changing one text leaves the other as it
    ''' was.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Rückfrage' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_Ringback$

    ''' <summary>
    ''' Missed and Connected are separate entries, so each outcome has its own text.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Nicht verbunden' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_Missed$

    ''' <summary>
    ''' Reading this before assignment returns Nothing, like the other call states.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Verbunden' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_Connected$

    ''' <summary>
    ''' Connecting is kept apart from Connected, so the two phases read differently.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Wird verbunden' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_Connecting$

    ''' <summary>
    ''' This is the last call-state text. The filter texts that follow use the same ACD category.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Bezeichnung des AnrufStatus 'Getrennt' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public overridable Property EnumAcd_AcdCallState_Disconnected$

    ''' <summary>
    ''' Group, agent, direction and call-type filters each get their own 'All' text, so each list
    ''' can word its catch-all entry differently.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Elements für 'Alle' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public Overridable Property Other_AcdMain_AcdGroup_All_1Normal As String

    ''' <summary>
    ''' The agent list's 'All' text does not share storage with the group list's text above.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Elements für 'Alle' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public Overridable Property Other_AcdMain_AcdAgent_All_1Normal As String

    ''' <summary>
    ''' The direction filter has its own 'All' entry, separate from the group and agent filters.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Elements für 'Alle' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public Overridable Property Other_AcdMain_AcdDirection_All_1Normal As String

    ''' <summary>
    ''' Outbound and Inbound filter texts are independent of the agent states
    ''' EnumAcd_AcdState_Outbound and EnumAcd_AcdState_Inbound.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Elements für 'Ausgehend' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public Overridable Property Other_AcdMain_AcdDirection_Outbound_1Normal As String

    ''' <summary>
    ''' Assigning this text changes only the inbound filter entry.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Elements für 'Eingehend' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public Overridable Property Other_AcdMain_AcdDirection_Inbound_1Normal As String

    ''' <summary>
    ''' The call-type filter gets its own 'All' text, which is the fourth separate catch-all string.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Elements für 'Alle' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public Overridable Property Other_AcdMain_AcdCallType_All_1Normal As String


    ''' <summary>
    ''' Extern and Intern call-type texts are stored separately from the direction texts.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Elements für 'Extern' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public Overridable Property Other_AcdMain_AcdCallType_Extern_1Normal As String

    ''' <summary>
    ''' This is the last ACD text. Everything after it falls under the AddressCharacter category
    ''' instead.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Elements für 'Intern' an.")>
    <System.ComponentModel.CategoryAttribute("ACD")>
    Public Overridable Property Other_AcdMain_AcdCallType_Intern_1Normal As String

#Region "AddressCharacter"

    ''' <summary>
    ''' Attribute arguments must be constant expressions. Joining string literals with &amp; keeps
    ''' this description constant, but a variable or function call in its place would be rejected by
    ''' the language.
    ''' </summary>
    <Category("AddressCharacter")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für '" &
                 "Adress-Art" & "' an.")>
    Public Overridable Property LabelHeadline_SelectionAddressCharacterBox_1Normal As String
        Get
            ' Unlike the ACD texts above, this property is backed by an explicit field. A derived
            ' class that overrides it without calling MyBase leaves that field at its old value.
            Return LabelHeadline_SelectionAddressCharacterBox_1Normal_Private
        End Get
        Set(value As String)
            ' The value is stored exactly as given. Nothing and empty strings are not replaced by
            ' a default.
            LabelHeadline_SelectionAddressCharacterBox_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip is a separate property from the headline label, so either can change without
    ''' affecting the other.
    ''' </summary>
    <Category("AddressCharacter")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für '" &
                 "Adress-Art" & "' an.")>
    Public Overridable Property LabelHeadline_SelectionAddressCharacterBox_3ToolTipNormal As String
        Get
            ' Get returns the field directly, so a value stored through Set comes back unchanged
            ' on the next read.
            Return LabelHeadline_SelectionAddressCharacterBox_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter makes no comparison with the old value and raises no notification, so
            ' assigning the same text again just overwrites it.
            LabelHeadline_SelectionAddressCharacterBox_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Shipping and billing list items are distinct properties, so each list-view entry is
    ''' captioned independently.
    ''' </summary>
    <Category("AddressCharacter")>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich '" &
                 "Anzeige - Lieferadresse" & "' an.")>
    Public Overridable Property ListViewItem_AddressCharacterShippingAddress_1Normal As String
        Get
            ' This property reads a field distinct from the billing item's field, so the shipping
            ' and billing texts never share storage.
            Return ListViewItem_AddressCharacterShippingAddress_1Normal_Private
        End Get
        Set(value As String)
            ' Any value is stored as given, including Nothing.
            ListViewItem_AddressCharacterShippingAddress_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Category("AddressCharacter") groups this property with the headline texts in an editor,
    ''' apart from the ACD group above.
    ''' </summary>
    <Category("AddressCharacter")>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich '" &
                 "Anzeige - Rechnungsadresse" & "' an.")>
    Public Overridable Property ListViewItem_AddressCharacterBillingAddress_1Normal As String
        Get
            ' This follows the same explicit-field pattern as the other address texts. An override
            ' of only Get or only Set is not possible in VB, so a derived class must override both
            ' accessors together.
            Return ListViewItem_AddressCharacterBillingAddress_1Normal_Private
        End Get
        Set(value As String)
            ' The setter mirrors the shipping property: the field takes the value unchanged, and
            ' later reads through Get return it.
            ListViewItem_AddressCharacterBillingAddress_1Normal_Private = value
        End Set
    End Property


#End Region ' "AddressCharacter"


End Class
