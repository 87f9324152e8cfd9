' Holds the telephony-group captions of LanguageOptions as overridable, designer-visible
' properties, each a plain pass-through to its own backing field. There are two kinds: String
' caption and tooltip pairs for weekday availability, call agents, holidays, tab pages and a
' radio-button area, and Text-typed entries for text boxes and radio buttons, which the designer
' serializes by content. The System.ComponentModel attributes give every property a PropertyGrid
' category and German help text. No property reads another, so they can be assigned in any order.
' Only some Text setters refuse Nothing, and no setter validates its value or raises a change
' notification.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Cti GroupAvailabilityAlways"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Immer Erreichbarkeit' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityAlways_1Normal() As String
        Get
            ' Returns the stored caption exactly as held in the backing field. It is not trimmed,
            ' translated or replaced by a default, so a label receives whatever was last assigned,
            ' Nothing included.
            Return Label_Cti_GroupAvailabilityAlways_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Accepts any string without checks, including Nothing and an empty string. The
            ' guarded Text setters further down behave differently, but every String property in
            ' this file follows this pattern.
            Label_Cti_GroupAvailabilityAlways_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Immer Erreichbarkeit' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityAlways_3ToolTipNormal() As String
        Get
            ' The caption and the tooltip live in separate backing fields, so assigning one leaves
            ' the other unchanged. A complete entry on a form needs both properties set.
            Return Label_Cti_GroupAvailabilityAlways_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilityAlways_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupAvailabilityMonday"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Montag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityMonday_1Normal() As String
        Get
            ' Each weekday has its own pair of backing fields, separate from the Always pair
            ' above. Changing the Always caption therefore does not carry over to Monday through
            ' Sunday.
            Return Label_Cti_GroupAvailabilityMonday_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Plain assignment. For example, setting this to "Mo" changes only the Monday label
            ' text and leaves the Monday tooltip and every other day as they were.
            Label_Cti_GroupAvailabilityMonday_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Montag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityMonday_3ToolTipNormal() As String
        Get
            ' Returns the Monday tooltip field as stored. There is no fallback to the Monday
            ' caption when the tooltip is empty or Nothing.
            Return Label_Cti_GroupAvailabilityMonday_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilityMonday_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupAvailabilityTuesday"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Dienstag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityTuesday_1Normal() As String
        Get
            ' Reads only the Tuesday caption field. The days share no storage and are not indexed
            ' through a common array, so each day must be assigned on its own.
            Return Label_Cti_GroupAvailabilityTuesday_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' A very long or empty string is stored as it is. Any length limit would have to be
            ' applied by the control that displays the text.
            Label_Cti_GroupAvailabilityTuesday_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Dienstag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityTuesday_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupAvailabilityTuesday_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The Tuesday tooltip is set independently of its caption, so the two may be left in
            ' different languages without any error here.
            Label_Cti_GroupAvailabilityTuesday_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupAvailabilityWednesday"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Mittwoch' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityWednesday_1Normal() As String
        Get
            ' Wednesday follows the same pass-through pattern. Its caption and tooltip can diverge
            ' freely because nothing here checks one against the other.
            Return Label_Cti_GroupAvailabilityWednesday_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilityWednesday_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Mittwoch' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityWednesday_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupAvailabilityWednesday_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Storing Nothing is allowed here, and the next read then returns Nothing rather than
            ' an empty string.
            Label_Cti_GroupAvailabilityWednesday_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupAvailabilityThursday"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Donnerstag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityThursday_1Normal() As String
        Get
            ' Only the Thursday caption field is read. Changing the Wednesday or Friday pairs
            ' never affects this value.
            Return Label_Cti_GroupAvailabilityThursday_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilityThursday_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Donnerstag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityThursday_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupAvailabilityThursday_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilityThursday_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupAvailabilityFriday"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Freitag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityFriday_1Normal() As String
        Get
            ' The property is Overridable, so a derived class may replace this getter. Such an
            ' override bypasses this backing field unless it calls MyBase.
            Return Label_Cti_GroupAvailabilityFriday_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilityFriday_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Freitag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilityFriday_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupAvailabilityFriday_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilityFriday_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupAvailabilitySaturday"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Samstag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilitySaturday_1Normal() As String
        Get
            ' Weekend days use exactly the same pattern as weekdays; nothing here treats Saturday
            ' or Sunday specially.
            Return Label_Cti_GroupAvailabilitySaturday_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilitySaturday_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Samstag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilitySaturday_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupAvailabilitySaturday_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilitySaturday_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupAvailabilitySunday"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Sonntag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilitySunday_1Normal() As String
        Get
            ' This is the last of the seven day pairs. Together with the Always pair, the
            ' availability section holds sixteen independent strings.
            Return Label_Cti_GroupAvailabilitySunday_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilitySunday_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe Erreichbarkeit für Sonntag' an.")>
    Public Overridable Property Label_Cti_GroupAvailabilitySunday_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupAvailabilitySunday_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupAvailabilitySunday_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupCallAgentMatchcode"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe - Call-Agent Matchcode' an.")>
    Public Overridable Property Label_Cti_GroupCallAgentMatchcode_1Normal() As String
        Get
            ' This call-agent matchcode caption pair is stored separately from the Text-typed
            ' txt_Cti_Group_CallAgentMatchCode below, so setting one does not update the other.
            ' Note the different casing of Matchcode in the two names; each must be used exactly
            ' as it stands.
            Return Label_Cti_GroupCallAgentMatchcode_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupCallAgentMatchcode_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe - Call-Agent Matchcode' an.")>
    Public Overridable Property Label_Cti_GroupCallAgentMatchcode_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupCallAgentMatchcode_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupCallAgentMatchcode_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupCallAgentPriority"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe - Call-Agent Priorität' an.")>
    Public Overridable Property Label_Cti_GroupCallAgentPriority_1Normal() As String
        Get
            ' The priority caption and tooltip are independent of txt_Cti_Group_CallAgentPriority
            ' further down. A form that shows both must have both kinds assigned.
            Return Label_Cti_GroupCallAgentPriority_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupCallAgentPriority_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe - Call-Agent Priorität' an.")>
    Public Overridable Property Label_Cti_GroupCallAgentPriority_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupCallAgentPriority_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupCallAgentPriority_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupHoliday"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe - Sondertag Matchcode' an.")>
    Public Overridable Property Label_Cti_GroupHolidayMatchcode_1Normal() As String
        Get
            ' These property names end in HolidayMatchcode even though the region is titled
            ' GroupHoliday, so callers must use the full names. The values are stored apart from
            ' txt_Cti_Group_Holiday.
            Return Label_Cti_GroupHolidayMatchcode_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupHolidayMatchcode_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe - Sondertag Matchcode' an.")>
    Public Overridable Property Label_Cti_GroupHolidayMatchcode_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupHolidayMatchcode_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupHolidayMatchcode_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupHolidayAction"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonie-Gruppe - Wenn Sondertag zutrifft' an.")>
    Public Overridable Property Label_Cti_GroupHolidayAction_1Normal() As String
        Get
            ' The holiday-action caption pair is kept separately from the Text-typed
            ' txt_Cti_Group_HolidayAction and its three action-option entries.
            Return Label_Cti_GroupHolidayAction_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupHolidayAction_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonie-Gruppe - Wenn Sondertag zutrifft' an.")>
    Public Overridable Property Label_Cti_GroupHolidayAction_3ToolTipNormal() As String
        Get
            Return Label_Cti_GroupHolidayAction_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Cti_GroupHolidayAction_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Cti Group"

    ''' <summary>
    ''' This category is spelled Telefony_Group, while the redirection and group-type entries use
    ''' Telephony_Group. A PropertyGrid groups by the exact string, so the two appear as separate
    ''' categories. With Content visibility, the designer serializes the members of the Text object
    ''' rather than replacing the object reference.
    ''' </summary>
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_Name() As Text
        Get
            Return _txt_Cti_Group_Name
        End Get
        Set(ByVal value As Text)
            ' Nothing is ignored: the assignment is skipped silently and the previous Text
            ' instance stays in place. This setter therefore cannot clear the field, and a caller
            ' gets no error when it tries.
            If value Is Nothing Then Return
            _txt_Cti_Group_Name = value
        End Set
    End Property


    ''' <summary>
    ''' This setter has no Nothing guard, unlike the name entry above, so Nothing is stored and
    ''' returned by the getter.
    ''' </summary>
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Gruppe - Vermittlung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_PhoneTransfer() As Text
        Get
            Return _txt_Cti_Group_PhoneTransfer
        End Get
        Set(ByVal value As Text)
            ' Once Nothing has been assigned here, any code that reads members of the returned
            ' Text must allow for Nothing.
            _txt_Cti_Group_PhoneTransfer = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Nummer der Warteschlange' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_WaitingQueueNumber() As Text
        Get
            Return _txt_Cti_Group_WaitingQueueNumber
        End Get
        Set(ByVal value As Text)
            ' Uses the same guard as the name entry: a Nothing assignment leaves the earlier Text
            ' in place.
            If value Is Nothing Then Return
            _txt_Cti_Group_WaitingQueueNumber = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Anzahl der Vermittlungsversuche' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_WaitingQueueRedirectionExperiment() As Text
        Get
            ' The property name is used as it stands. Its getter returns the stored Text
            ' unchanged.
            Return _txt_Cti_Group_WaitingQueueRedirectionExperiment
        End Get
        Set(ByVal value As Text)
            ' Guarded like the entries around it; assigning Nothing has no effect.
            If value Is Nothing Then Return
            _txt_Cti_Group_WaitingQueueRedirectionExperiment = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Reaktionszeit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_WaitingQueueReactionTime() As Text
        Get
            Return _txt_Cti_Group_WaitingQueueReactionTime
        End Get
        Set(ByVal value As Text)
            ' Guarded. Only a non-Nothing Text replaces the stored instance.
            If value Is Nothing Then Return
            _txt_Cti_Group_WaitingQueueReactionTime = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Begrüßungsansage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_WaitingQueueGreeting() As Text
        Get
            Return _txt_Cti_Group_WaitingQueueGreeting
        End Get
        Set(ByVal value As Text)
            ' Guarded. For example, assigning Nothing after a valid Text keeps returning that
            ' earlier Text.
            If value Is Nothing Then Return
            _txt_Cti_Group_WaitingQueueGreeting = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Gruppe - Wartemusik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_MusicOnHold() As Text
        Get
            ' The music-on-hold entry is the second of the two unguarded setters in this region.
            Return _txt_Cti_Group_MusicOnHold
        End Get
        Set(ByVal value As Text)
            ' Stores Nothing without complaint, so the getter may then return Nothing.
            _txt_Cti_Group_MusicOnHold = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Call-Agent' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_CallAgentMatchCode() As Text
        Get
            Return _txt_Cti_Group_CallAgentMatchCode
        End Get
        Set(ByVal value As Text)
            ' Guarded. This Text entry is separate from the String caption pair for the call-agent
            ' matchcode above.
            If value Is Nothing Then Return
            _txt_Cti_Group_CallAgentMatchCode = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Priorität des Call-Agent' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_CallAgentPriority() As Text
        Get
            Return _txt_Cti_Group_CallAgentPriority
        End Get
        Set(ByVal value As Text)
            ' Guarded. This is independent of the priority caption and tooltip strings.
            If value Is Nothing Then Return
            _txt_Cti_Group_CallAgentPriority = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Sondertag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_Holiday() As Text
        Get
            Return _txt_Cti_Group_Holiday
        End Get
        Set(ByVal value As Text)
            ' Guarded. This is stored apart from the HolidayMatchcode String pair.
            If value Is Nothing Then Return
            _txt_Cti_Group_Holiday = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Vermittlungseinstellung wenn ein Sondertag zutrifft' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_HolidayActionRedirection() As Text
        Get
            Return _txt_Cti_Group_HolidayActionRedirection
        End Get
        Set(ByVal value As Text)
            ' Guarded. This is one of three holiday action options, each with its own backing
            ' field.
            If value Is Nothing Then Return
            _txt_Cti_Group_HolidayActionRedirection = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Ansage ohne Aufnahme ein Sondertag zutrifft' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_HolidayActionMailboxWithoutRecording() As Text
        Get
            Return _txt_Cti_Group_HolidayActionMailboxWithoutRecording
        End Get
        Set(ByVal value As Text)
            ' Guarded. Assigning Nothing leaves the earlier Text in place.
            If value Is Nothing Then Return
            _txt_Cti_Group_HolidayActionMailboxWithoutRecording = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Ansage mit Aufnahme wenn ein Sondertag zutrifft' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_HolidayActionMailboxWithRecording() As Text
        Get
            Return _txt_Cti_Group_HolidayActionMailboxWithRecording
        End Get
        Set(ByVal value As Text)
            ' Guarded. This is independent of the MailboxWithoutRecording entry just above.
            If value Is Nothing Then Return
            _txt_Cti_Group_HolidayActionMailboxWithRecording = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie Gruppe - Aktion wenn Sondertag zutrifft' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Cti_Group_HolidayAction() As Text
        Get
            Return _txt_Cti_Group_HolidayAction
        End Get
        Set(ByVal value As Text)
            ' This is the last guarded setter. Of the fourteen Text properties in this region,
            ' twelve refuse Nothing; the phone-transfer and music-on-hold entries do not.
            If value Is Nothing Then Return
            _txt_Cti_Group_HolidayAction = value
        End Set
    End Property

#End Region


#Region "Telephony Redirection"

    ''' <summary>
    ''' Category Telephony_Group places this under a different PropertyGrid heading from the
    ''' Telefony_Group entries. The setter below accepts Nothing.
    ''' </summary>
    <Category("Telephony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Gruppe - Vermittlung - Vermittlungseinstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Telephony_Redirection_Redirection() As Text
        Get
            Return _txt_Telephony_Redirection_Redirection
        End Get
        Set(ByVal value As Text)
            ' Unguarded, so Nothing is stored and later returned by the getter.
            _txt_Telephony_Redirection_Redirection = value
        End Set
    End Property

#End Region


#Region "Telephony Redirection Mailbox"

    ''' <summary>
    ''' Same category as the entry above. Its Text is stored independently of the holiday mailbox
    ''' entries in the Cti Group region.
    ''' </summary>
    <Category("Telephony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Gruppe - Vermittlung - Ansage ohne Aufnahme' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Telephony_Redirection_MailboxWithoutRecording() As Text
        Get
            Return _txt_Telephony_Redirection_MailboxWithoutRecording
        End Get
        Set(ByVal value As Text)
            ' Accepts Nothing; there is no guard here.
            _txt_Telephony_Redirection_MailboxWithoutRecording = value
        End Set
    End Property


    <Category("Telephony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Gruppe - Vermittlung - Ansage mit Aufnahme' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Telephony_Redirection_MailboxWithRecording() As Text
        Get
            Return _txt_Telephony_Redirection_MailboxWithRecording
        End Get
        Set(ByVal value As Text)
            ' Accepts Nothing, like its counterpart without recording.
            _txt_Telephony_Redirection_MailboxWithRecording = value
        End Set
    End Property

#End Region


#Region "Telefony Group WaitingQueue"

    ''' <summary>
    ''' Although the property names begin with txt_Telephony, this region uses Telefony_Group, so
    ''' these entries are listed with the Cti entries rather than with the redirection ones.
    ''' </summary>
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Gruppe - Warteschlange - Timeout in Sekunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Telephony_Group_WaitingQueue_Timeout() As Text
        Get
            Return _txt_Telephony_Group_WaitingQueue_Timeout
        End Get
        Set(ByVal value As Text)
            ' No guard: Nothing replaces the stored Text.
            _txt_Telephony_Group_WaitingQueue_Timeout = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Gruppe - Warteschlange - Ansage zur Mailbox' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Telephony_Group_WaitingQueue_AnnouncementToMailbox() As Text
        Get
            Return _txt_Telephony_Group_WaitingQueue_AnnouncementToMailbox
        End Get
        Set(ByVal value As Text)
            ' Unguarded assignment of the Text reference.
            _txt_Telephony_Group_WaitingQueue_AnnouncementToMailbox = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Gruppe - Warteschlange - Mailboxansage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Telephony_Group_WaitingQueue_AnnouncementMailbox() As Text
        Get
            Return _txt_Telephony_Group_WaitingQueue_AnnouncementMailbox
        End Get
        Set(ByVal value As Text)
            ' Unguarded. The two announcement entries have separate fields, so setting one leaves
            ' the other unchanged.
            _txt_Telephony_Group_WaitingQueue_AnnouncementMailbox = value
        End Set
    End Property

#End Region


#Region "Cti GroupCallAgents & GroupAvailability"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Telefonie-Gruppe Warteschlange' an.")>
    Public Overridable Property TabPage_Cti_GroupWaitingQueue_1Normal() As String
        Get
            ' Tab-page captions are plain Strings without a Content visibility attribute, so the
            ' designer treats them as simple values rather than serializing their members.
            Return TabPage_Cti_GroupWaitingQueue_1Normal_Private
        End Get
        Set(ByVal value As String)
            TabPage_Cti_GroupWaitingQueue_1Normal_Private = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Telefonie-Gruppe Vermittlung' an.")>
    Public Overridable Property TabPage_Cti_GroupRedirection_1Normal() As String
        Get
            ' Returns the stored caption as it is, Nothing included.
            Return TabPage_Cti_GroupRedirection_1Normal_Private
        End Get
        Set(ByVal value As String)
            TabPage_Cti_GroupRedirection_1Normal_Private = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Telefonie-Gruppe Agenten' an.")>
    Public Overridable Property TabPage_Cti_GroupCallAgents_1Normal() As String
        Get
            ' Pass-through getter with no default substituted.
            Return TabPage_Cti_GroupCallAgents_1Normal_Private
        End Get
        Set(ByVal value As String)
            TabPage_Cti_GroupCallAgents_1Normal_Private = value
        End Set
    End Property


    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Telefonie-Gruppe Erreichbarkeit' an.")>
    Public Overridable Property TabPage_Cti_GroupAvailability_1Normal() As String
        Get
            ' Independent of the sixteen availability caption strings above; only the tab page's
            ' own caption is returned.
            Return TabPage_Cti_GroupAvailability_1Normal_Private
        End Get
        Set(ByVal value As String)
            TabPage_Cti_GroupAvailability_1Normal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupHoliday"

    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Telefonie-Gruppe Sondertage' an.")>
    Public Overridable Property TabPage_Cti_GroupHoliday_1Normal() As String
        Get
            ' This region title matches the earlier GroupHoliday region, but this property holds
            ' only the tab-page caption.
            Return TabPage_Cti_GroupHoliday_1Normal_Private
        End Get
        Set(ByVal value As String)
            TabPage_Cti_GroupHoliday_1Normal_Private = value
        End Set
    End Property

#End Region


#Region "Cti GroupAutoBreakWhenNotAvailable"

    ' First Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Telefonie-Gruppe Agenten automatisch bei Nicht-Erreichen auf Pause stellen' an.")>
    Public Overridable Property RadioButton_Cti_GroupAutoBreakWhenNotAvailable_1Normal() As String
        Get
            ' This area has one caption field and one tooltip field, not one string per radio
            ' button.
            Return RadioButton_Cti_GroupAutoBreakWhenNotAvailable_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButton_Cti_GroupAutoBreakWhenNotAvailable_1Normal_Private = value
        End Set
    End Property

    ' Third Parameter
    <Category("Telefony_Group")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Telefonie-Gruppe Agenten automatisch bei Nicht-Erreichen auf Pause stellen' an.")>
    Public Overridable Property RadioButton_Cti_GroupAutoBreakWhenNotAvailable_3ToolTipNormal() As String
        Get
            Return RadioButton_Cti_GroupAutoBreakWhenNotAvailable_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Stores any value, including Nothing, without checks.
            RadioButton_Cti_GroupAutoBreakWhenNotAvailable_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "GroupType"

    ''' <summary>
    ''' The three group-type radio-button entries use the Telephony_Group category and Content
    ''' serialization. None of their setters guards against Nothing.
    ''' </summary>
    <Category("Telephony_Group")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppen-Art - Gruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Telephony_GroupType_Group() As Text
        Get
            Return _rad_Telephony_GroupType_Group
        End Get
        Set(ByVal value As Text)
            _rad_Telephony_GroupType_Group = value
        End Set
    End Property


    ''' <summary>
    ''' The name DirectDail must be matched exactly, since designer serialization writes property
    ''' names.
    ''' </summary>
    <Category("Telephony_Group")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppen-Art - Durchwahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Telephony_GroupType_DirectDail() As Text
        Get
            Return _rad_Telephony_GroupType_DirectDail
        End Get
        Set(ByVal value As Text)
            ' Unguarded, so Nothing is stored and returned.
            _rad_Telephony_GroupType_DirectDail = value
        End Set
    End Property


    <Category("Telephony_Group")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppen-Art - Vermittlung (Rufumleitung)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Telephony_GroupType_PhoneTransfer() As Text
        Get
            Return _rad_Telephony_GroupType_PhoneTransfer
        End Get
        Set(ByVal value As Text)
            ' This is the last setter in this section. Like the other two radio entries, it
            ' replaces the Text reference with no checks.
            _rad_Telephony_GroupType_PhoneTransfer = value
        End Set
    End Property

#End Region


End Class
