' Declares localisable UI texts for the telephony group, C.T.I. redirection and telephony
' audio-file screens as properties of the partial LanguageOptions class. Two shapes of property
' appear: auto-implemented properties of type Text or TextType, and String properties that pass
' straight through to private backing fields. Only the two txt_Cti_Redirection setters refuse
' Nothing. Description and Category attributes from System.ComponentModel label and group each
' entry in a designer property grid, and DesignerSerializationVisibility.Content makes the
' designer serialise the members of the contained object instead of its reference. Each property
' is independent, so no call order is required and no value is computed.
Option Explicit On
Option Strict On

Partial Public Class LanguageOptions
    ' No language class overrides these properties, so they are not Overridable: Mono gives a class at most 32,768 virtual slots.
    Implements iLanguage_KanBan

#Region " Telehony "

#Region " Radio Button "

    ''' <summary>Liefert oder setzt die Beschriftung eines Vermittlungs-RadioButtons.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppe - Vermittlung - Keine Reaktion' ein."), System.ComponentModel.Category("Telephony_Group")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property rad_Telephony_Redirection_NoReaction As Text

    ''' <summary>Liefert oder setzt die Beschriftung eines Vermittlungs-RadioButtons.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppe - Vermittlung - Ansage ohne Aufnahme' ein."), System.ComponentModel.Category("Telephony_Group")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property rad_Telephony_Redirection_MailboxWithoutRecording As Text

    ''' <summary>Liefert oder setzt die Beschriftung eines Vermittlungs-RadioButtons.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppe - Vermittlung - Ansage mit Aufnahme' ein."), System.ComponentModel.Category("Telephony_Group")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property rad_Telephony_Redirection_MailboxWithRecording As Text

    ''' <summary>Liefert oder setzt die Beschriftung eines Vermittlungs-RadioButtons.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppe - Vermittlung - Vermitteln' ein."), System.ComponentModel.Category("Telephony_Group")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property rad_Telephony_Redirection_Redirection As Text

    ''' <summary>Liefert oder setzt die Beschriftung eines Vermittlungs-RadioButtons.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppe - Vermittlung - Trennen' ein."), System.ComponentModel.Category("Telephony_Group")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property rad_Telephony_Redirection_Disconnect As Text

    ''' <summary>Liefert oder setzt die Beschriftung eines Vermittlungs-RadioButtons.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppe - Vermittlung - Warteschlange' ein."), System.ComponentModel.Category("Telephony_Group")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property rad_Telephony_Redirection_WaitingQueue As Text

    ''' <summary>Liefert oder setzt die Beschriftung eines Warteschlangen RadioButtons.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppe - Warteschlange - mit Timeout' ein."), System.ComponentModel.Category("Telephony_Group")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property rad_Telephony_WaitingQueue_WithTimeout As Text

    ''' <summary>Liefert oder setzt die Beschriftung eines Warteschlangen RadioButtons.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppe - Warteschlange - ohne Timeout' ein."), System.ComponentModel.Category("Telephony_Group")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property rad_Telephony_WaitingQueue_WithoutTimeout As Text

    ''' <summary>Liefert oder setzt die Beschriftung eines Warteschlangen RadioButtons.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Telefonie - Gruppe - Warteschlange - mit Timeout nach Vermittlungsversuchen' ein."), System.ComponentModel.Category("Telephony_Group")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property rad_Telephony_WaitingQueue_RedirectionExperiment As Text

#End Region

#Region " ListView "

#Region " ListView Item "

#Region " ListView Item: Cti - Group "

    ''' <summary>Liefert oder setzt den Hilfetext.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Telefonie-Gruppe' an."), System.ComponentModel.Category("Telefony_Group")>
    Public Property ListView_Cti_Group_1Normal As String
        Get
            ' Returns the stored help text as-is, with no default or fallback, so a value that was
            ' never assigned comes back exactly as the backing field holds it.
            Return Me.ListView_Cti_Group_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the value without trimming or validation, so Nothing and empty strings are
            ' accepted and become what the getter returns.
            Me.ListView_Cti_Group_1Normal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die ToolTip Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Telefonie-Gruppe' an."), System.ComponentModel.Category("Telefony_Group")>
    Public Property ListView_Cti_Group_3ToolTipNormal As String
        Get
            ' Paired with ListView_Cti_Group_1Normal through the 1Normal/3ToolTipNormal suffix
            ' scheme used throughout; the getter reads only the tooltip field, so caption and
            ' tooltip stay separate and can differ freely.
            Return Me.ListView_Cti_Group_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Overwrites the tooltip unconditionally, and because there is no Nothing guard here,
            ' unlike the txt_Cti_Redirection setters, assigning Nothing leaves the tooltip as
            ' Nothing.
            Me.ListView_Cti_Group_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region " ListView Item: Cti-Telefon Gruppen Match "

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Telefonie-Gruppe Matchcode' an."), System.ComponentModel.Category("Telefony_Group")>
    Public Property ListViewHeadline_Cti_GroupMatchcode_1Normal As String
        Get
            ' Returns the headline for the group matchcode search column from its own field, which
            ' shares no storage with the group list texts above.
            Return Me.ListViewHeadline_Cti_GroupMatchcode_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Any string, including Nothing, replaces the previous headline, so code reading it
            ' must cope with Nothing.
            Me.ListViewHeadline_Cti_GroupMatchcode_1Normal_Private = value
        End Set
    End Property

#End Region

#Region " ListView Item: Cti-Telefon Group Character "

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Telefonie-Gruppe-Art' an."), System.ComponentModel.Category("Telefony_Group")>
    Public Property ListViewHeadline_Cti_GroupCharacter_1Normal As String
        Get
            ' Uses the same pass-through pattern as the matchcode headline: the getter performs no
            ' lookup or language switch and only returns the field for the group-character
            ' headline.
            Return Me.ListViewHeadline_Cti_GroupCharacter_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Plain assignment with no change notification, since the setter raises no event.
            Me.ListViewHeadline_Cti_GroupCharacter_1Normal_Private = value
        End Set
    End Property

#End Region

#Region " ListView Item: Cti-Group-Agents - Matchcode "

    ''' <summary>Liefert oder setzt die Überschrift.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Telefonie-Gruppe - Anzeige-Agents - Matchcode' an."), System.ComponentModel.Category("Telefony_Group")>
    Public Property ListViewHeadline_Cti_GroupAgentsMatchcode_1Normal As String
        Get
            ' Reads the agents-matchcode headline, whose value is whatever was last assigned, so a
            ' change of language must reassign it for the new text to be returned here.
            Return Me.ListViewHeadline_Cti_GroupAgentsMatchcode_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Assignment is the only way the agents-matchcode headline changes, because nothing in
            ' this property derives it from other fields.
            Me.ListViewHeadline_Cti_GroupAgentsMatchcode_1Normal_Private = value
        End Set
    End Property

#End Region

#Region " ListView Item: Cti-Group-Agents - Priority "

    ''' <summary>Liefert oder setzt die Überschrift.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Telefonie-Gruppe - Anzeige-Agents - Priorität' an."), System.ComponentModel.Category("Telefony_Group")>
    Public Property ListViewHeadline_Cti_GroupAgentsPriority_1Normal As String
        Get
            ' Returns the agents-priority headline, which is only a caption; the property holds no
            ' priority values or ordering.
            Return Me.ListViewHeadline_Cti_GroupAgentsPriority_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Replaces the caption without checks, so a Nothing value is stored and later returned
            ' as Nothing.
            Me.ListViewHeadline_Cti_GroupAgentsPriority_1Normal_Private = value
        End Set
    End Property

#End Region

#Region " ListView Item: Cti-Group-Holiday - Matchcode "

    ''' <summary>Liefert oder setzt die Überschrift.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Telefonie-Gruppe - Anzeige-Sondertag - Matchcode' an."), System.ComponentModel.Category("Telefony_Group")>
    Public Property ListViewHeadline_Cti_GroupHolidayMatchcode_1Normal As String
        Get
            ' Returns the special-day matchcode headline from a field separate from the action
            ' headline below, so both columns can be titled independently.
            Return Me.ListViewHeadline_Cti_GroupHolidayMatchcode_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the special-day matchcode headline, and an empty string is kept as empty, not
            ' replaced by a default.
            Me.ListViewHeadline_Cti_GroupHolidayMatchcode_1Normal_Private = value
        End Set
    End Property

#End Region

#Region " ListView Item: Cti-Group-Holiday - Action "

    ''' <summary>Liefert oder setzt die Überschrift.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Telefonie-Gruppe - Anzeige-Sondertag - Aktion' an."), System.ComponentModel.Category("Telefony_Group")>
    Public Property ListViewHeadline_Cti_GroupHolidayAction_1Normal As String
        Get
            ' Returns the special-day action headline; because String is immutable, handing out
            ' the field directly cannot let a caller change the stored caption.
            Return Me.ListViewHeadline_Cti_GroupHolidayAction_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No guard is applied, so assigning Nothing is accepted here, in contrast to the
            ' Text-typed txt_Cti_Redirection properties further down.
            Me.ListViewHeadline_Cti_GroupHolidayAction_1Normal_Private = value
        End Set
    End Property

#End Region

#End Region

#Region " Message - Box "

#Region " Message - Box - Delete "

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen von Telefonie-Gruppe(en) ein."), System.ComponentModel.Category("Telefony_Group")>
    Public Property Message_Cti_GroupDelete As String
        Get
            ' Returns the delete-confirmation message for telephony groups verbatim, because the
            ' property does no formatting or placeholder substitution.
            Return Me.Message_Cti_GroupDelete_Private
        End Get
        Set(ByVal value As String)
            ' Stores the delete message as given; the Description lists no placeholders for this
            ' entry, unlike the record-killed message below.
            Me.Message_Cti_GroupDelete_Private = value
        End Set
    End Property

#End Region

#Region " Message Box Record Killed "

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.Category("Telefony_Group")>
    Public Property Message_Cti_GroupRecordKilled As String
        Get
            ' Returns the raw template, leaving the #return#, #Zeit# and #Benutzer# placeholders
            ' named in the Description untouched, since this getter performs no replacement.
            Return Me.Message_Cti_GroupRecordKilled_Private
        End Get
        Set(ByVal value As String)
            ' Stores the template as given and does not check that all three placeholders are
            ' present, so text saved without one of them comes back without that token.
            Me.Message_Cti_GroupRecordKilled_Private = value
        End Set
    End Property

#End Region

#Region " Message Box Double Record "

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass die Telefonie-Gruppe bereits im System vorhanden ist."), System.ComponentModel.Category("Telefony_Group")>
    Public Property Message_Cti_GroupDoubleRecord As String
        Get
            ' Returns the duplicate-group message unchanged; its Description lists no
            ' placeholders, so the stored string is the whole message.
            Return Me.Message_Cti_GroupDoubleRecord_Private
        End Get
        Set(ByVal value As String)
            ' Stores the duplicate-group message, accepting Nothing and empty text alike.
            Me.Message_Cti_GroupDoubleRecord_Private = value
        End Set
    End Property

#End Region

#Region " Missing Data "

#Region "Missing Sound"

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, für das Fehlen einer Ansage." & vbCrLf & "Platzhalter #return# - für Umbruch"), System.ComponentModel.Category("Telefony_Group")> _
    Public Property Message_Cti_GroupMissingSoundfile As String
        Get
            ' Returns the missing-sound-file message including any literal #return# token, which
            ' the Description reserves for a line break; the getter leaves the token unexpanded.
            Return Me.Message_Cti_GroupMissingSoundfile_Private
        End Get
        Set(ByVal value As String)
            ' Assignment keeps the #return# token as typed, because the setter does not convert it
            ' to vbCrLf or any other line break.
            Me.Message_Cti_GroupMissingSoundfile_Private = value
        End Set
    End Property

#End Region

#Region "Missing Redirection"

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, für das Fehlen einer Vermittlung." & vbCrLf & "Platzhalter #return# - für Umbruch"), System.ComponentModel.Category("Telefony_Group")> _
    Public Property Message_Cti_GroupMissingRedirection As String
        Get
            ' Returns the missing-redirection message, which, like the missing-sound entry, may
            ' contain the #return# line-break token left unexpanded here.
            Return Me.Message_Cti_GroupMissingRedirection_Private
        End Get
        Set(ByVal value As String)
            ' Stores the message verbatim, with no length limit and no check that the #return#
            ' token is spelt correctly.
            Me.Message_Cti_GroupMissingRedirection_Private = value
        End Set
    End Property

#End Region

#End Region

#Region " Message Box CallAgent Double Record "

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass der Agent bereits im System hinterlegt wurde."), System.ComponentModel.Category("Telefony_Group")>
    Public Property Message_Cti_GroupCallAgentDoubleRecord As String
        Get
            ' Returns the duplicate-agent message from its own field, separate from the
            ' duplicate-group and duplicate-special-day messages, so each duplicate case can be
            ' worded differently.
            Return Me.Message_Cti_GroupCallAgentDoubleRecord_Private
        End Get
        Set(ByVal value As String)
            ' Overwrites the duplicate-agent message, accepting Nothing, which is later returned
            ' as Nothing.
            Me.Message_Cti_GroupCallAgentDoubleRecord_Private = value
        End Set
    End Property

#End Region

#Region " Message Box Holiday Double Record "

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass der Sondertag bereits im System hinterlegt wurde."), System.ComponentModel.Category("Telefony_Group")>
    Public Property Message_Cti_GroupHolidayDoubleRecord As String
        Get
            ' Returns the duplicate special-day message verbatim; no placeholders are listed for
            ' it, so the stored text needs no substitution.
            Return Me.Message_Cti_GroupHolidayDoubleRecord_Private
        End Get
        Set(ByVal value As String)
            ' Plain store into the special-day duplicate field, with no change notification
            ' raised.
            Me.Message_Cti_GroupHolidayDoubleRecord_Private = value
        End Set
    End Property

#End Region

#End Region

#Region " ContextMenu "

#Region " ContextMenu Cti - Call-Agent "

#Region "CallAgent - Edit"

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Agent - bearbeiten' an."), System.ComponentModel.Category("ContextMenu")>
    Public Property ContextMenuCallAgentEdit_1Normal As String
        Get
            ' Returns the caption of the agent-edit context-menu entry; its Category is
            ' ContextMenu, so a property grid lists it apart from the Telefony_Group entries
            ' around it.
            Return Me.ContextMenuCallAgentEdit_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Sets the agent-edit menu caption without checks; the matching tooltip lives in a
            ' separate field and is not updated along with it.
            Me.ContextMenuCallAgentEdit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Agent - bearbeiten' an."), System.ComponentModel.Category("ContextMenu")>
    Public Property ContextMenuCallAgentEdit_3ToolTipNormal As String
        Get
            ' Returns the tooltip for the agent-edit menu entry, which is kept in its own field so
            ' caption and tooltip can be translated independently.
            Return Me.ContextMenuCallAgentEdit_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing is accepted here and leaves the agent-edit tooltip as Nothing.
            Me.ContextMenuCallAgentEdit_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "CallAgent - Remove"

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Agent - entfernen' an."), System.ComponentModel.Category("ContextMenu")>
    Public Property ContextMenuCallAgentRemove_1Normal As String
        Get
            ' Returns the agent-remove menu caption, which mirrors the edit pair above with the
            ' same 1Normal/3ToolTipNormal split.
            Return Me.ContextMenuCallAgentRemove_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the agent-remove caption verbatim; the property performs no removal itself
            ' and only holds the label text.
            Me.ContextMenuCallAgentRemove_1Normal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Agent - entfernen' an."), System.ComponentModel.Category("ContextMenu")>
    Public Property ContextMenuCallAgentRemove_3ToolTipNormal As String
        Get
            ' Returns the agent-remove tooltip from its own backing field.
            Return Me.ContextMenuCallAgentRemove_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Overwrites the agent-remove tooltip unconditionally, including with Nothing or an
            ' empty string.
            Me.ContextMenuCallAgentRemove_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#End Region

#End Region

#Region " Konstanten "

#Region " Schaltflächen "

    ''' <summary>Liefert oder setzt die Beschriftung der Schaltfläche.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Konstanten - Telefonie - Vermittlung' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property btn_Constant_Telephony_Redirection As TextType
#End Region

#End Region

#End Region

#End Region

#Region " C.T.I. - Weiterleitung "

#Region " Konstanten "

#Region " Label Headline "

#Region " Label Headline Cti - C.T.I. - Weiterleitung "

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'C.T.I.-Vermittlung' an."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property LabelHeadline_Cti_Redirection_1Normal As String
        Get
            ' Returns the caption of the C.T.I. redirection headline label; this String property
            ' is separate from the Text-typed lbl_Telephony_Redirection_Headline, so the two are
            ' read and set independently.
            Return Me.LabelHeadline_Cti_Redirection_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the headline caption without validation, and every LabelHeadline_Cti property
            ' in this region follows the same pass-through.
            Me.LabelHeadline_Cti_Redirection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die ToolTip Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'C.T.I.-Vermittlung' an."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property LabelHeadline_Cti_Redirection_3ToolTipNormal As String
        Get
            ' Returns the headline tooltip, which is the 3ToolTipNormal partner of the caption
            ' above.
            Return Me.LabelHeadline_Cti_Redirection_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Tooltip assignment accepts any string, Nothing included, and replaces the earlier
            ' one.
            Me.LabelHeadline_Cti_Redirection_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region " Label Headline Cti - Register "

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Vermittlungen' an."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property LabelHeadline_Cti_RedirectionRegister_1Normal As String
        Get
            ' Returns the caption for the headline over the list of existing redirections; it is
            ' independent of lbl_Telephony_Redirection_Register_Headline, which holds a Text
            ' object instead of a String.
            Return Me.LabelHeadline_Cti_RedirectionRegister_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the register headline caption exactly as given.
            Me.LabelHeadline_Cti_RedirectionRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die ToolTip Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Vermittlungen' an."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property LabelHeadline_Cti_RedirectionRegister_3ToolTipNormal As String
        Get
            ' Returns the tooltip for the register headline from its own field.
            Return Me.LabelHeadline_Cti_RedirectionRegister_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Plain assignment with no Nothing guard, so setting Nothing clears the tooltip.
            Me.LabelHeadline_Cti_RedirectionRegister_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region " Label Headline Cti - Search "

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Vermittlungen' an."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property LabelHeadline_Cti_RedirectionSearch_1Normal As String
        Get
            ' Returns the caption for the redirection-search headline, and, like the others,
            ' supplies no default when nothing was assigned.
            Return Me.LabelHeadline_Cti_RedirectionSearch_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the search headline caption verbatim.
            Me.LabelHeadline_Cti_RedirectionSearch_1Normal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die ToolTip Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Vermittlungen' an."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property LabelHeadline_Cti_RedirectionSearch_3ToolTipNormal As String
        Get
            ' Returns the tooltip for the search headline from its own field.
            Return Me.LabelHeadline_Cti_RedirectionSearch_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Replaces the search headline tooltip, accepting Nothing and empty strings.
            Me.LabelHeadline_Cti_RedirectionSearch_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#End Region

#Region " Labels "

    ''' <summary>Liefert oder setzt die Beschriftung des Labels</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Vermittlung - Überschrift' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property lbl_Telephony_Redirection_Headline As Text

    ''' <summary>Liefert oder setzt die Beschriftung des Labels</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Vermittlung - Auflistung - Überschrift' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property lbl_Telephony_Redirection_Register_Headline As Text

    ''' <summary>Liefert oder setzt die Beschriftung des Labels</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Vermittlung - Suche - Überschrift' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property lbl_Telephony_Redirection_Search_Headline As Text

    ''' <summary>Liefert oder setzt die Beschriftung des Labels</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Vermittlung - Matchcode' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property lbl_Telephony_Redirection_Matchcode As Text

    ''' <summary>Liefert oder setzt die Beschriftung des Labels</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Vermittlung - Art der Vermittlung' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property lbl_Telephony_Redirection_Type As Text

    ''' <summary>Liefert oder setzt die Beschriftung eines Label-Feldes.</summary>
    ''' <value>The text.</value>
    ''' <returns>The text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Vermittlung - Anschluss-Nummer' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property lbl_Telephony_Redirection_Number As Text

#End Region

#Region " Textbox "

#Region " Name "

    ''' <summary>Liefert oder setzt die Beschriftung des Textfeldes.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'C.T.I. Weiterleitung - Name' ein."), System.ComponentModel.Category("Cti_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Cti_Redirection_Name As Text
        Get
            ' Returns the stored Text reference itself, not a copy, so changes a caller makes
            ' through it are seen by every later reader of this property.
            Return Me._txt_Cti_Redirection_Name
        End Get
        Set(ByVal value As Text)
            ' Nothing is ignored rather than stored, so the getter keeps returning the last
            ' non-null Text; a Content-serialised property is normally filled member by member
            ' rather than replaced, so this guard mainly affects explicit assignments.
            If value IsNot Nothing Then
                ' Only a non-null Text reaches the field, so assigning A and then Nothing leaves A
                ' in place; the object is stored by reference, so later edits the caller makes to
                ' A show through here.
                Me._txt_Cti_Redirection_Name = value
            End If
        End Set
    End Property

#End Region

#Region " Number "

    ''' <summary>Liefert oder setzt die Beschriftung des Textfeldes.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'C.T.I. Weiterleitung - Nummer' ein."), System.ComponentModel.Category("Cti_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Cti_Redirection_Number As Text
        Get
            ' Returns the Text held for the number field by reference, so reads and writes through
            ' it act on the same instance.
            Return Me._txt_Cti_Redirection_Number
        End Get
        Set(ByVal value As Text)
            ' Uses the same guard as the name field, so once this property holds an object, its
            ' setter can never reset it to Nothing.
            If value IsNot Nothing Then
                ' Stores the caller's Text instance itself, so setting T1, then Nothing, then T2
                ' leaves T2, and the Nothing in between has no effect.
                Me._txt_Cti_Redirection_Number = value
            End If
        End Set
    End Property

#End Region

#End Region

#Region " Radio Button "

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'C.T.I. Weiterleitung-Art Extern' an."), System.ComponentModel.Category("WorkflowProgram")>
    Public Property RadioButton_Cti_RedirectionCharacterExtern_1Normal As String
        Get
            ' Returns the caption for the external redirection-type radio button; its Category is
            ' WorkflowProgram, so a property grid places it outside the Cti_Redirection group.
            Return Me.RadioButton_Cti_RedirectionCharacterExtern_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the external-type caption verbatim.
            Me.RadioButton_Cti_RedirectionCharacterExtern_1Normal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'C.T.I. Weiterleitung-Art Extern' an."), System.ComponentModel.Category("WorkflowProgram")>
    Public Property RadioButton_Cti_RedirectionCharacterExtern_3ToolTipNormal As String
        Get
            ' Returns the tooltip paired with the external-type caption.
            Return Me.RadioButton_Cti_RedirectionCharacterExtern_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Tooltip assignment accepts Nothing, unlike the txt_Cti_Redirection setters.
            Me.RadioButton_Cti_RedirectionCharacterExtern_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'C.T.I. Weiterleitung-Art Intern' an."), System.ComponentModel.Category("WorkflowProgram")>
    Public Property RadioButton_Cti_RedirectionCharacterIntern_1Normal As String
        Get
            ' Returns the caption for the internal redirection-type radio button, which is stored
            ' separately from the external one so the two options can be labelled independently.
            Return Me.RadioButton_Cti_RedirectionCharacterIntern_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the internal-type caption without checks.
            Me.RadioButton_Cti_RedirectionCharacterIntern_1Normal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'C.T.I. Weiterleitung-Art Intern' an."), System.ComponentModel.Category("WorkflowProgram")>
    Public Property RadioButton_Cti_RedirectionCharacterIntern_3ToolTipNormal As String
        Get
            ' Returns the internal-type tooltip from its own field.
            Return Me.RadioButton_Cti_RedirectionCharacterIntern_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Replaces the internal-type tooltip, and empty text is kept as empty.
            Me.RadioButton_Cti_RedirectionCharacterIntern_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region " ListView "

#Region " ListView Cti - Redirection "

    ''' <summary>Liefert oder setzt den Hilfetext.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'C.T.I. Weiterleitung' an."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property ListView_Cti_Redirection_1Normal As String
        Get
            ' Returns the help text for C.T.I. redirection list items, which is separate from the
            ' telephony-group list help text held in ListView_Cti_Group_1Normal.
            Return Me.ListView_Cti_Redirection_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the redirection list help text exactly as given.
            Me.ListView_Cti_Redirection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>Liefert oder setzt die ToolTip Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'C.T.I. Weiterleitung' an."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property ListView_Cti_Redirection_3ToolTipNormal As String
        Get
            ' Returns the redirection list tooltip from its own field.
            Return Me.ListView_Cti_Redirection_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Overwrites the redirection list tooltip with any string, Nothing included.
            Me.ListView_Cti_Redirection_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region " ListView Column "

#Region " ListView Column Matchcode "

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Telefonie - Vermittlung - Matchcode' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property lsv_clm_Telephony_Redirection_Matchcode As String

#End Region

#Region " ListView Column Redirection - Character "

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Telefonie - Vermittlung - Weiterleitung-Art' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property lsv_clm_Telephony_Redirection_Type As String

#End Region

#Region " ListView Column Number "

    ''' <summary>Liefert oder setzt die Beschriftung.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Telefonie - Vermittlung - Anschluss-Nummer' ein."), System.ComponentModel.Category("Telephony_Redirection")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property lsv_clm_Telephony_Redirection_Number As String

#End Region

#End Region

#End Region

#Region " Message - Box "

#Region " Message Box Delete "

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen von Vermittlung(en) ein."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property Message_Cti_RedirectionDelete As String
        Get
            ' Returns the confirmation text for deleting redirections; it is distinct from
            ' Message_Cti_GroupDelete, so group and redirection deletions can be worded
            ' differently.
            Return Me.Message_Cti_RedirectionDelete_Private
        End Get
        Set(ByVal value As String)
            ' Stores the delete message verbatim; its Description lists no placeholder for it.
            Me.Message_Cti_RedirectionDelete_Private = value
        End Set
    End Property

#End Region

#Region " Message Box Record Killed "

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property Message_Cti_RedirectionRecordKilled As String
        Get
            ' Returns the raw record-killed template for redirections with its #return#, #Zeit#
            ' and #Benutzer# tokens intact; it follows the same placeholder rules as the group
            ' version but uses its own field.
            Return Me.Message_Cti_RedirectionRecordKilled_Private
        End Get
        Set(ByVal value As String)
            ' Stores the template unchanged, so placeholders are neither validated nor expanded
            ' here.
            Me.Message_Cti_RedirectionRecordKilled_Private = value
        End Set
    End Property

#End Region

#Region " Message Box Double Record "

    ''' <summary>Liefert oder setzt die Nachricht.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass die Vermittlung bereits im System vorhanden ist."), System.ComponentModel.Category("Cti_Redirection")>
    Public Property Message_Cti_RedirectionDoubleRecord As String
        Get
            ' Returns the duplicate-redirection message exactly as stored.
            Return Me.Message_Cti_RedirectionDoubleRecord_Private
        End Get
        Set(ByVal value As String)
            ' Stores the duplicate-redirection message, accepting Nothing, which the getter then
            ' returns unchanged.
            Me.Message_Cti_RedirectionDoubleRecord_Private = value
        End Set
    End Property

#End Region

#End Region

#End Region

#End Region

#Region " Telefonie - Audio-Datei "

#Region " Konstanten "

#Region "Schaltflächen"

    ''' <summary>Liefert oder setzt die Beschriftung der Schaltfläche.</summary>
    ''' <value>Der Text.</value>
    ''' <returns>Der Text.</returns>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Konstanten - Telefonie - Audio-Datei' ein."), System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property btn_Constant_Telephony_AudioFile As TextType

#End Region

#End Region

#End Region

End Class
