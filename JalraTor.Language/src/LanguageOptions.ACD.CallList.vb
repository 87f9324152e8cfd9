' Holds localizable UI texts for article text-box placeholders and for the ACD screens (call list,
' agent info, QoS, dial pad, mailbox, state views) as Overridable properties on the partial
' LanguageOptions class. The placeholder texts are expanded properties that read and write a
' matching member with the _Private suffix. The button captions are TextType auto-properties, and
' the headline captions and tooltips are String auto-properties. Category and Description
' attributes let a property grid group and explain each entry. No property here validates, trims
' or defaults its value, so whatever is assigned, including Nothing or an empty string, is what
' consumers read back.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Xml.Serialization
Imports JalraTor.Language.Translations

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Public virtual properties"

    ''' <summary>
    ''' Each placeholder property wraps a member of the same name plus _Private, rather than using
    ''' an auto-property. A derived class that overrides only the getter or setter still shares that
    ''' stored value with this base implementation. Renaming either half means renaming the other,
    ''' or the accessors stop compiling.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Artikel-Nummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelArticleNumberDefault_1Normal As String
        Get
            ' The stored value comes back unchanged, with no fallback text when it is Nothing. A
            ' caller that needs a visible default must supply one itself.
            Return Me.Text_TextBoxPlaceHolder_LabelArticleNumberDefault_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value exactly as given: no trimming, null check or change notification.
            ' Empty strings and Nothing are kept as they are.
            Me.Text_TextBoxPlaceHolder_LabelArticleNumberDefault_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrap-the-_Private-member pattern as the article-number placeholder. This entry sits
    ''' next to it in the TextBoxPlaceHolder category, because the property grid groups entries by
    ''' exact category string.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Lieferant Artikel-Nummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelArticleDistributorNumberDefault_1Normal As String
        Get
            ' Reads the distributor placeholder member directly. Nothing links it to the
            ' article-number text, so each must be set on its own.
            Return Me.Text_TextBoxPlaceHolder_LabelArticleDistributorNumberDefault_1Normal_Private
        End Get
        Set(value As String)
            Me.Text_TextBoxPlaceHolder_LabelArticleDistributorNumberDefault_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Article-code placeholder, using the same expanded accessor shape as its neighbours. The
    ''' getter and setter below touch only their own _Private member.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Artikel-Code' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelArticleCodeDefault_1Normal As String
        Get
            ' Returns the stored article-code text unmodified.
            Return Me.Text_TextBoxPlaceHolder_LabelArticleCodeDefault_1Normal_Private
        End Get
        Set(value As String)
            Me.Text_TextBoxPlaceHolder_LabelArticleCodeDefault_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Weight-unit placeholder. It holds free text only; no unit list or format is enforced here.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Gewicht-Einheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelWeightAttributeDefault_1Normal As String
        Get
            ' Reads back the weight-unit placeholder exactly as it was last assigned.
            Return Me.Text_TextBoxPlaceHolder_LabelWeightAttributeDefault_1Normal_Private
        End Get
        Set(value As String)
            Me.Text_TextBoxPlaceHolder_LabelWeightAttributeDefault_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Currency placeholder text. It holds no currency code or symbol logic; the string is
    ''' displayed as-is by whatever binds to it.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Währung' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelCurrencyAttributeDefault_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_LabelCurrencyAttributeDefault_1Normal_Private
        End Get
        Set(value As String)
            ' Assigning replaces the earlier currency text outright, with no merge or fallback to
            ' another language.
            Me.Text_TextBoxPlaceHolder_LabelCurrencyAttributeDefault_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Percent placeholder. Any percent sign or formatting hint must be part of the string itself,
    ''' since nothing here adds one.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Prozent' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelPercentAttributeDefault_1Normal As String
        Get
            ' Returns the percent placeholder as it was stored.
            Return Me.Text_TextBoxPlaceHolder_LabelPercentAttributeDefault_1Normal_Private
        End Get
        Set(value As String)
            Me.Text_TextBoxPlaceHolder_LabelPercentAttributeDefault_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Placeholder for the inward-goods-movement article field. Its grid category is
    ''' TextBoxPlaceHolder even though the field belongs to a document screen, so it appears in the
    ''' grid next to the other placeholders.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Warenzugang - Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentInwardGoodsMovementArticleDefault_1Normal As String
        Get
            ' Plain pass-through read of the inward-goods-movement placeholder member.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentInwardGoodsMovementArticleDefault_1Normal_Private
        End Get
        Set(value As String)
            ' Last placeholder setter: it stores the value unchanged, like the ones above.
            Me.Text_TextBoxPlaceHolder_LabelDocumentInwardGoodsMovementArticleDefault_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The button captions use TextType rather than String. DesignerSerializationVisibility.Content
    ''' tells the designer serializer to write out the members of the TextType instance instead of
    ''' assigning a whole new object. As an auto-property it starts as Nothing until something
    ''' assigns an instance.
    ''' </summary>
    <Category("Acd")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fenster schließen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Acd_Refresh As TextType

    ''' <summary>
    ''' Close-button caption, a TextType auto-property with the same Content serialization as the
    ''' refresh button, so its inner values are persisted member by member.
    ''' </summary>
    <Category("Acd")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fenster schließen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Acd_Close As TextType

    ''' <summary>
    ''' Caption for the create-event button. It is kept in the Acd category so it sits beside the
    ''' other ACD button texts in the grid.
    ''' </summary>
    <Category("Acd")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fenster schließen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Acd_CreateEvent As TextType

    ''' <summary>
    ''' QoS button caption. Its TextType instance is separate from the QoS headline strings further
    ''' down, so changing one does not affect the other.
    ''' </summary>
    <Category("Acd")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fenster schließen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Acd_QoS As TextType

    ''' <summary>
    ''' Caption for the sound-file playback button, stored as TextType with Content serialization
    ''' like the other buttons.
    ''' </summary>
    <Category("Acd")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Wiedergabe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Acd_PlaySoundfile As TextType

    ''' <summary>
    ''' Set-state button caption. It is distinct from the LabelHeadline_AcdSetState strings, which
    ''' label the headline and not the button.
    ''' </summary>
    <Category("Acd")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Status setzen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Acd_SetState As TextType

    ''' <summary>
    ''' From here on, each headline comes as a pair: the _1Normal entry is the label caption, and
    ''' the matching _3ToolTipNormal entry is its tooltip. When adding a label, add both so the
    ''' pattern stays complete. These are String auto-properties with implicit backing fields that
    ''' start as Nothing.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anrufliste' an.")>
    Public Overridable Property LabelHeadline_AcdCallList_Header_1Normal As String

    ''' <summary>
    ''' Tooltip partner of the call-list headline. Its value is independent of the caption and is
    ''' not derived from it.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anrufliste' an.")>
    Public Overridable Property LabelHeadline_AcdCallList_Header_3ToolTipNormal As String

    ''' <summary>
    ''' Headline for the call-list selection area. Its Description reuses the date wording, but the
    ''' property name identifies it separately from the date headline below.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Datum' an.")>
    Public Overridable Property LabelHeadline_AcdCallListSelection_Header_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Datum' an.")>
    Public Overridable Property LabelHeadline_AcdCallListSelection_Header_3ToolTipNormal As String

    ''' <summary>
    ''' Call-list date column headline. It is separate from the selection headline above even though
    ''' the two share a Description.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Datum' an.")>
    Public Overridable Property LabelHeadline_AcdCallListDate_Header_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Datum' an.")>
    Public Overridable Property LabelHeadline_AcdCallListDate_Header_3ToolTipNormal As String

    ''' <summary>
    ''' ACD-group headline in the call list, with its tooltip below.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Acd Gruppe' an.")>
    Public Overridable Property LabelHeadline_AcdCallListAcdGroup_Header_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Acd Gruppe' an.")>
    Public Overridable Property LabelHeadline_AcdCallListAcdGroup_Header_3ToolTipNormal As String

    ''' <summary>
    ''' Agent headline in the call list. It is unrelated to the agent-info headlines, which have
    ''' their own pairs.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Agent' an.")>
    Public Overridable Property LabelHeadline_AcdCallListAgent_Header_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Agent' an.")>
    Public Overridable Property LabelHeadline_AcdCallListAgent_Header_3ToolTipNormal As String

    ''' <summary>
    ''' Call-direction headline. The text is free-form; no mapping to direction values takes place
    ''' here.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Richtung' an.")>
    Public Overridable Property LabelHeadline_AcdCallListDirection_Header_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Richtung' an.")>
    Public Overridable Property LabelHeadline_AcdCallListDirection_Header_3ToolTipNormal As String

    ''' <summary>
    ''' Call-type headline for the call list, paired with the tooltip that follows.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Anrufart' an.")>
    Public Overridable Property LabelHeadline_AcdCallListCallType_Header_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anrufliste - Anrufart' an.")>
    Public Overridable Property LabelHeadline_AcdCallListCallType_Header_3ToolTipNormal As String

    ''' <summary>
    ''' Agent-info screen captions come in three pairs: Header, Details and Overview. Each pair is
    ''' set on its own.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Agenteninformationen anzeigen' an.")>
    Public Overridable Property LabelHeadline_AcdAgentInfo_Header_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Agentendetailinformationen' an.")>
    Public Overridable Property LabelHeadline_AcdAgentInfo_Header_3ToolTipNormal As String

    ''' <summary>
    ''' Details headline of the agent-info screen. Its Description repeats the wording of the
    ''' Overview entry, so the property name is what tells them apart.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Agentendetailinformationen' an.")>
    Public Overridable Property LabelHeadline_AcdAgentInfo_Details_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Agentendetailinformationen' an.")>
    Public Overridable Property LabelHeadline_AcdAgentInfo_Details_3ToolTipNormal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Agentendetailinformationen' an.")>
    Public Overridable Property LabelHeadline_AcdAgentInfo_Overview_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Agentendetailinformationen' an.")>
    Public Overridable Property LabelHeadline_AcdAgentInfo_Overview_3ToolTipNormal As String

    ''' <summary>
    ''' Main-screen agent-info headlines come in two pairs, the plain one and a _View variant, and
    ''' each can hold different text.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Agentinfo' an.")>
    Public Overridable Property LabelHeadline_AcdMain_AgentInfo_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Agentinfo' an.")>
    Public Overridable Property LabelHeadline_AcdMain_AgentInfo_3ToolTipNormal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Agentinfo' an.")>
    Public Overridable Property LabelHeadline_AcdMain_AgentInfo_View_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Agentinfo' an.")>
    Public Overridable Property LabelHeadline_AcdMain_AgentInfo_View_3ToolTipNormal As String

    ''' <summary>
    ''' QoS headlines on the main screen follow the same plain plus _View pairing as agent info.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'QoS' an.")>
    Public Overridable Property LabelHeadline_AcdMain_QoS_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'QoS' an.")>
    Public Overridable Property LabelHeadline_AcdMain_QoS_3ToolTipNormal As String

    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'QoS' an.")>
    Public Overridable Property LabelHeadline_AcdMain_QoS_View_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'QoS' an.")>
    Public Overridable Property LabelHeadline_AcdMain_QoS_View_3ToolTipNormal As String

    ''' <summary>
    ''' Agent-overview headline of the main screen and its tooltip.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Agentenübersicht' an.")>
    Public Overridable Property LabelHeadline_AcdMain_AgentOverview_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Agentenübersicht' an.")>
    Public Overridable Property LabelHeadline_AcdMain_AgentOverview_3ToolTipNormal As String

    ''' <summary>
    ''' Dial-pad headline pair for the main screen.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Wahlblock' an.")>
    Public Overridable Property LabelHeadline_AcdMain_DialPad_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Wahlblock' an.")>
    Public Overridable Property LabelHeadline_AcdMain_DialPad_3ToolTipNormal As String

    ''' <summary>
    ''' Headline pair for the current-calls panel.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Aktuelle Gespräche' an.")>
    Public Overridable Property LabelHeadline_AcdMain_CurrentCalls_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Aktuelle Gespräche' an.")>
    Public Overridable Property LabelHeadline_AcdMain_CurrentCalls_3ToolTipNormal As String

    ''' <summary>
    ''' Mailbox headline pair, placed in the ACD category beside the main-screen entries.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Mailbox' an.")>
    Public Overridable Property LabelHeadline_AcdMailbox_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Mailbox' an.")>
    Public Overridable Property LabelHeadline_AcdMailbox_3ToolTipNormal As String

    ''' <summary>
    ''' Headline pair for the pause-by-ACD label.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Pause durch Acd' an.")>
    Public Overridable Property LabelHeadline_AcdPauseByAcd_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Pause durch Acd' an.")>
    Public Overridable Property LabelHeadline_AcdPauseByAcd_3ToolTipNormal As String

    ''' <summary>
    ''' Set-state headline pair. It is independent of btn_Acd_SetState, which supplies the button
    ''' caption.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Status setzen' an.")>
    Public Overridable Property LabelHeadline_AcdSetState_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Status setzen' an.")>
    Public Overridable Property LabelHeadline_AcdSetState_3ToolTipNormal As String

    ''' <summary>
    ''' State-history headline pair, the last ACD entries in this class. They are plain strings like
    ''' the other headlines.
    ''' </summary>
    <Category("ACD")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Statusverlauf' an.")>
    Public Overridable Property LabelHeadline_AcdStateView_1Normal As String

    <Category("ACD")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Statusverlauf' an.")>
    Public Overridable Property LabelHeadline_AcdStateView_3ToolTipNormal As String

#End Region

End Class
