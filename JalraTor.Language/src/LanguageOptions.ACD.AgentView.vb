' Declares the ACD set of interface texts on LanguageOptions as plain String auto-properties with
' no logic of their own: each value is simply stored and returned. Every property carries
' Category("ACD") and a German Description. System.ComponentModel consumers such as the WinForms
' PropertyGrid read these through TypeDescriptor, grouping the entries under one ACD heading and
' showing the description as help text. Nothing is assigned here, so each property stays Nothing
' until some code sets it, and readers must cope with Nothing. The properties share no state and
' need no call order.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    ' No language class overrides these properties, so they are not Overridable: Mono gives a class at most 32,768 virtual slots.
    Implements iLanguage_KanBan

#Region "ACD"

    ''' <summary>
    ''' Label texts come in pairs that share one stem: the _1Normal property holds the visible
    ''' caption and the matching _3ToolTipNormal property holds the tooltip for the same label.
    ''' Adding a label therefore means adding both properties with the same stem.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Agent Benutzername' an.")>
    Public Property Label_AcdAgentUserName_1Normal As String

    ''' <summary>
    ''' The Category string must match the other entries exactly, character for character, or the
    ''' PropertyGrid files this property under a separate heading.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Agent Benutzername' an.")>
    Public Property Label_AcdAgentUserName_3ToolTipNormal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Agent Computername' an.")>
    Public Property Label_AcdAgentComputerName_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Agent Computername' an.")>
    Public Property Label_AcdAgentComputerName_3ToolTipNormal As String

    ''' <summary>
    ''' Like every property here, the getter returns exactly what was last assigned, and no fallback
    ''' text is substituted when the value is Nothing.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Agent Durchwahl' an.")>
    Public Property Label_AcdAgentDirectDial_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Agent Durchwahl' an.")>
    Public Property Label_AcdAgentDirectDial_3ToolTipNormal As String

    ''' <summary>
    ''' The German Description text is shown verbatim in the grid's help pane; changing it affects
    ''' only that help text, not the stored caption.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Agent Status' an.")>
    Public Property Label_AcdAgentCurrentState_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Agent Status' an.")>
    Public Property Label_AcdAgentCurrentState_3ToolTipNormal As String

    ''' <summary>
    ''' The Description quotes the suggested wording, trailing colon included, only as a hint for
    ''' whoever edits the value; the property itself still starts as Nothing.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Gesamt:' an.")>
    Public Property Label_AcdStateAtWhole_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Gesamt:' an.")>
    Public Property Label_AcdStateAtWhole_3ToolTipNormal As String

    ''' <summary>
    ''' With the PropertyGrid's default categorized-alphabetical sorting, entries inside the ACD
    ''' category are ordered by property name, so the declaration order here does not set the
    ''' display order.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info Acd Pause' an.")>
    Public Property Label_AcdPauseByAcdInfo_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Info Acd Pause' an.")>
    Public Property Label_AcdPauseByAcdInfo_3ToolTipNormal As String

    ''' <summary>
    ''' The AcdSetState* labels are distinct properties from the AcdAgent* ones above, so setting
    ''' one never changes the other, even where the suggested wording overlaps, as with 'Computer'.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Neuer Statuswert' an.")>
    Public Property Label_AcdSetStateNewState_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Neuer Statuswert' an.")>
    Public Property Label_AcdSetStateNewState_3ToolTipNormal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Computer' an.")>
    Public Property Label_AcdSetStateComputer_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Computer' an.")>
    Public Property Label_AcdSetStateComputer_3ToolTipNormal As String

    ''' <summary>
    ''' Names containing AcdMain_ or AcdCallListSelection_ add a second segment between the Acd
    ''' prefix and the field name, but they keep the same caption/tooltip pairing.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonnummer' an.")>
    Public Property Label_AcdMain_PhoneNumber_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonnummer' an.")>
    Public Property Label_AcdMain_PhoneNumber_3ToolTipNormal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzahl Anrufe' an.")>
    Public Property Label_AcdCallListSelection_NumberOfCalls_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Anzahl Anrufe' an.")>
    Public Property Label_AcdCallListSelection_NumberOfCalls_3ToolTipNormal As String

    ''' <summary>
    ''' Renaming any of these properties breaks every reference to it by name. Code that looks
    ''' properties up by their string name, for example through TypeDescriptor, also stops matching,
    ''' so keep the stem and suffix intact.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Dauer Gesamt' an.")>
    Public Property Label_AcdCallListSelection_DurationAtAll_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Dauer Gesamt' an.")>
    Public Property Label_AcdCallListSelection_DurationAtAll_3ToolTipNormal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Dauer Durchschnitt' an.")>
    Public Property Label_AcdCallListSelection_DurationAverage_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Dauer Durchschnitt' an.")>
    Public Property Label_AcdCallListSelection_DurationAverage_3ToolTipNormal As String


    ''' <summary>
    ''' This pair quotes a waiting message about loading data from the CTI server; the properties
    ''' only store the text, and nothing here displays it or tracks loading.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Lade Daten vom CTI-Server. Bitte warten' an.")>
    Public Property Label_AcdMain_LoadingPleaseWait_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Lade Daten vom CTI-Server. Bitte warten' an.")>
    Public Property Label_AcdMain_LoadingPleaseWait_3ToolTipNormal As String

    ''' <summary>
    ''' The ListViewHeadline_* properties hold column header texts and, unlike the Label_* pairs,
    ''' have only a _1Normal variant with no tooltip counterpart.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Bild' an.")>
    Public Property ListViewHeadline_AcdMain_AgentImage_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Agentname' an.")>
    Public Property ListViewHeadline_AcdMain_AgentUserName_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Durchwahl' an.")>
    Public Property ListViewHeadline_AcdMain_AgentDirectDial_1Normal As String

    ''' <summary>
    ''' The agent-list headers (AcdMain_Agent*) and the call-list headers (AcdMain_Call*, from
    ''' CallTime on) are separate properties. The two 'Status', 'Dauer' and 'Gesprächspartner'
    ''' headers can therefore be given different texts.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Status' an.")>
    Public Property ListViewHeadline_AcdMain_AgentUserState_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Gesprächspartner' an.")>
    Public Property ListViewHeadline_AcdMain_AgentPartnerName_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Gesprächspartner-Nr' an.")>
    Public Property ListViewHeadline_AcdMain_AgentPartnerNr_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Dauer' an.")>
    Public Property ListViewHeadline_AcdMain_AgentStateDuration_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Seit' an.")>
    Public Property ListViewHeadline_AcdMain_AgentStatePointInTime_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Computer' an.")>
    Public Property ListViewHeadline_AcdMain_AgentStateComputer_1Normal As String

    ''' <summary>
    ''' The call-list header set starts here with the start time and runs through the partner number
    ''' and group entries below; each column has its own property.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Beginn' an.")>
    Public Property ListViewHeadline_AcdMain_CallTime_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Status' an.")>
    Public Property ListViewHeadline_AcdMain_CallState_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Dauer' an.")>
    Public Property ListViewHeadline_AcdMain_CallDuration_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Agent' an.")>
    Public Property ListViewHeadline_AcdMain_CallAgentName_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Agent-Nr' an.")>
    Public Property ListViewHeadline_AcdMain_CallAgentNr_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Gesprächspartner' an.")>
    Public Property ListViewHeadline_AcdMain_CallPartnerName_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Gesprächspartner-Nr' an.")>
    Public Property ListViewHeadline_AcdMain_CallPartnerNumber_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Gesprächspartner-Nr' an.")>
    Public Property ListViewHeadline_AcdMain_AcdGroup_1Normal As String

    ''' <summary>
    ''' The AcdMailbox headers form a third set of columns, covering date, partner, partner number,
    ''' recording length, size and who listened, again without tooltip variants.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Datum' an.")>
    Public Property ListViewHeadline_AcdMailbox_Date_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Gesprächspartner' an.")>
    Public Property ListViewHeadline_AcdMailbox_PartnerInfo_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Gesprächspartner-Nr' an.")>
    Public Property ListViewHeadline_AcdMailbox_PartnerNr_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Länge' an.")>
    Public Property ListViewHeadline_AcdMailbox_SoundLength_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Größe' an.")>
    Public Property ListViewHeadline_AcdMailbox_SoundSize_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Abgehört von' an.")>
    Public Property ListViewHeadline_AcdMailbox_ListenedBy_1Normal As String

    ''' <summary>
    ''' The AcdMain_Caption* properties hold menu entry and call-list captions directly, without the
    ''' Label_ or ListViewHeadline_ prefixes and without the numbered suffixes.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Bezeichnung für die Anrufliste an.")>
    Public Property AcdMain_CaptionCallList As String

    ''' <summary>
    ''' The View menu caption is a separate property from the captions of its entries, so each entry
    ''' text can be changed without touching the menu title.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Bezeichnung für die 'Ansicht' an.")>
    Public Property AcdMain_CaptionMenuView As String

    <Category("ACD")>
    <Description("Hier geben Sie die Bezeichnung für die 'Agentinfo / Wähleblock anzeigen' an.")>
    Public Property AcdMain_CaptionMenuViewAgentInfoDialPad As String

    <Category("ACD")>
    <Description("Hier geben Sie die Bezeichnung für die 'QOS Anzeigen' an.")>
    Public Property AcdMain_CaptionMenuViewQoS As String

    ''' <summary>
    ''' The AgentImages caption is followed by Show, Small and Normal variants whose names extend
    ''' it, matching the 'Agentenbilder' entries in their descriptions.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Bezeichnung für die 'Agentenbilder' an.")>
    Public Property AcdMain_CaptionMenuViewAgentImages As String

    <Category("ACD")>
    <Description("Hier geben Sie die Bezeichnung für die 'Agentenbilder anzeigen' an.")>
    Public Property AcdMain_CaptionMenuViewAgentImagesShow As String

    <Category("ACD")>
    <Description("Hier geben Sie die Bezeichnung für 'Kleine Bilder anzeigen'an.")>
    Public Property AcdMain_CaptionMenuViewAgentImagesSmall As String

    ''' <summary>
    ''' #Region only folds code in the editor. The grouping in the grid comes from the Category
    ''' attribute alone, so new ACD texts need Category("ACD") wherever they are declared.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Bezeichnung für 'Normale Bilder anzeigen'an.")>
    Public Property AcdMain_CaptionMenuViewAgentImagesNormal As String

#End Region


End Class
