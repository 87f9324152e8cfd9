Partial Public Class LanguageOptions
   Implements iLanguage_KanBan

#Region "Event"

    ''' <summary>
    ''' Backing field with a _Private suffix instead of the leading underscore used by every other
    ''' member here. Renaming the property does not rename this field, so search for both names.
    ''' </summary>
    Private Message_EventRecordKilled_Private As String

    ''' <summary>
    ''' Category picks the property grid group and Description is the help text administrators see
    ''' while editing. The placeholders listed there (#return#, #Zeit#, #Benutzer#) should match the
    ''' tokens the display code replaces, or editors will use tokens that never get filled in. No
    ''' DesignerSerializationVisibility attribute is set, so the default Visible applies and the
    ''' string value itself is serialized.
    ''' </summary>
    <ComponentModel.Category("Event")>
    <ComponentModel.Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overridable Property Message_EventRecordKilled As String
        Get
            ' Returns the stored string unchanged, so placeholders are still raw tokens at this
            ' point.
            Return Me.Message_EventRecordKilled_Private
        End Get
        Set(value As String)
            ' Stored as given. Nothing here checks that the placeholder tokens are present or
            ' spelled correctly.
            Me.Message_EventRecordKilled_Private = value
        End Set
    End Property

#End Region ' "Event"

#Region "EventType"

    ''' <summary>
    ''' The one button caption in this region, held as TextType where the labels and text fields use
    ''' Text. The field stays Nothing until the setter runs, because no initializer or constructor
    ''' in this file assigns it.
    ''' </summary>
    Private _btn_EventType As TextType
    ''' <summary>
    ''' Content visibility makes the designer serializer write out the members of the held object
    ''' instead of assigning a new reference. That only works while the getter hands back the stored
    ''' instance itself.
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ereignis-Art' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_EventType As TextType
        Get
            ' Returns the stored reference directly. No default object is created here when the
            ' field is Nothing.
            Return Me._btn_EventType
        End Get
        Set(value As TextType)
            ' The reference is kept as passed, with no copy and no check. Nothing is accepted.
            Me._btn_EventType = value
        End Set
    End Property

    ''' <summary>
    ''' None of the backing fields in this file has an initializer, so a caller that reads this
    ''' property before any assignment gets Nothing.
    ''' </summary>
    Private _lbl_EventType_Headline As Text
    ''' <summary>
    ''' Every member of this region uses the same Category string. A different spelling would split
    ''' them into a separate group in the property grid.
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_Headline As Text
        Get
            ' The property is Overridable, so a derived class can return something other than this
            ' field. Code inside this class that reads the field directly will not see an
            ' override's value.
            Return Me._lbl_EventType_Headline
        End Get
        Set(value As Text)
            ' Assigning Nothing clears the caption object. A later read returns Nothing, and
            ' content serialization then has no held object to write out for this member.
            Me._lbl_EventType_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The Register, Search and Selection headlines are three separate fields. Each gets its own
    ''' caption object even when the wording is the same, and translating one leaves the others as
    ''' they were.
    ''' </summary>
    Private _lbl_EventType_Headline_Register As Text
    ''' <summary>
    ''' The category is a string literal repeated on each member rather than a shared constant.
    ''' Renaming the group means editing every attribute in this region, or some members end up in a
    ''' group of their own.
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_Headline_Register As Text
        Get
            ' Returns exactly what the setter stored. When this is Nothing, nothing here falls
            ' back to the main headline.
            Return Me._lbl_EventType_Headline_Register
        End Get
        Set(value As Text)
            ' No event is raised on change, so anything already showing the old value is not told
            ' about the new one.
            Me._lbl_EventType_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Search headline field, kept apart from the Register and Selection fields next to it.
    ''' </summary>
    Private _lbl_EventType_Headline_Search As Text
    ''' <summary>
    ''' This Description text is the help text the property grid shows when the member is selected.
    ''' It does not feed into the stored value.
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_Headline_Search As Text
        Get
            ' Returns the stored Text as it is. No default is supplied, so callers that need a
            ' caption must check for Nothing themselves.
            Return Me._lbl_EventType_Headline_Search
        End Get
        Set(value As Text)
            Me._lbl_EventType_Headline_Search = value
        End Set
    End Property

    Private _lbl_EventType_Headline_Selection As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_Headline_Selection As Text
        Get
            ' The getter has no side effects. The property grid can call it as often as it
            ' refreshes without changing any state.
            Return Me._lbl_EventType_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_EventType_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Label and text field for the same item (lbl_ and txt_ with equal suffixes) are separate
    ''' properties. Changing one caption does not change the other.
    ''' </summary>
    Private _lbl_EventType_Matchcode As Text
    ''' <summary>
    ''' Label caption for the matchcode. Its text-field counterpart is _txt_EventType_Matchcode
    ''' further down, and its list column caption is the String _lsv_clm_EventType_Matchcode.
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_Matchcode As Text
        Get
            Return Me._lbl_EventType_Matchcode
        End Get
        Set(value As Text)
            Me._lbl_EventType_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode, Cost and ExpenditureOfTime each appear three ways in this region: as a label, a
    ''' text field and a list column caption. ContactEvaluation has a label and a text field only.
    ''' </summary>
    Private _lbl_EventType_Cost As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Finanzieller Aufwand' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_Cost As Text
        Get
            Return Me._lbl_EventType_Cost
        End Get
        Set(value As Text)
            ' Whatever value is passed becomes the one later reads return. The setter does not
            ' compare it with the old value, so assigning the same value again changes nothing.
            Me._lbl_EventType_Cost = value
        End Set
    End Property

    ''' <summary>
    ''' Field for the time-effort label. The matching text field is _txt_EventType_ExpenditureOfTime
    ''' and the column caption is _lsv_clm_EventType_ExpenditureOfTime.
    ''' </summary>
    Private _lbl_EventType_ExpenditureOfTime As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Zeit-Aufwand' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_ExpenditureOfTime As Text
        Get
            Return Me._lbl_EventType_ExpenditureOfTime
        End Get
        Set(value As Text)
            Me._lbl_EventType_ExpenditureOfTime = value
        End Set
    End Property

    ''' <summary>
    ''' Contact evaluation has a label and a text field in this region but no lsv_clm_ member, so no
    ''' column caption for it can be read from this class.
    ''' </summary>
    Private _lbl_EventType_ContactEvaluation As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Kontakt-Wertung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_ContactEvaluation As Text
        Get
            Return Me._lbl_EventType_ContactEvaluation
        End Get
        Set(value As Text)
            Me._lbl_EventType_ContactEvaluation = value
        End Set
    End Property

    ''' <summary>
    ''' The briefcase display options come in pairs: a caption plus an _Info text for normal
    ''' display, and the same for separate display. That gives four independent fields.
    ''' </summary>
    Private _lbl_EventType_NormalDisplayInBriefCase As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Anhänge normal anzeigen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_NormalDisplayInBriefCase As Text
        Get
            Return Me._lbl_EventType_NormalDisplayInBriefCase
        End Get
        Set(value As Text)
            Me._lbl_EventType_NormalDisplayInBriefCase = value
        End Set
    End Property

    ''' <summary>
    ''' Info text for normal display. Because it is a separate field, it can be set while
    ''' _lbl_EventType_NormalDisplayInBriefCase is still Nothing, and the other way round.
    ''' </summary>
    Private _lbl_EventType_NormalDisplayInBriefCase_Info As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Anhänge gesondert anzeigen - Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_NormalDisplayInBriefCase_Info As Text
        Get
            Return Me._lbl_EventType_NormalDisplayInBriefCase_Info
        End Get
        Set(value As Text)
            Me._lbl_EventType_NormalDisplayInBriefCase_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the separate-display option, the alternative to the normal-display caption
    ''' above. This class holds only the wording, not which option is chosen.
    ''' </summary>
    Private _lbl_EventType_SeparateDisplayInBriefCase As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Anhänge gesondert anzeigen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_SeparateDisplayInBriefCase As Text
        Get
            Return Me._lbl_EventType_SeparateDisplayInBriefCase
        End Get
        Set(value As Text)
            Me._lbl_EventType_SeparateDisplayInBriefCase = value
        End Set
    End Property

    ''' <summary>
    ''' Info text paired with the separate-display caption above. It is stored and returned
    ''' independently of that caption.
    ''' </summary>
    Private _lbl_EventType_SeparateDisplayInBriefCase_Info As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Anhänge gesondert anzeigen - Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_SeparateDisplayInBriefCase_Info As Text
        Get
            Return Me._lbl_EventType_SeparateDisplayInBriefCase_Info
        End Get
        Set(value As Text)
            Me._lbl_EventType_SeparateDisplayInBriefCase_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for the colour settings. BackColor and FontColor below are the captions grouped
    ''' under it by name, and none of the three stores an actual colour, only wording.
    ''' </summary>
    Private _lbl_EventType_ColorAdjustment_Headline As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbeinstellung - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_ColorAdjustment_Headline As Text
        Get
            Return Me._lbl_EventType_ColorAdjustment_Headline
        End Get
        Set(value As Text)
            Me._lbl_EventType_ColorAdjustment_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the background colour choice. Only text is stored; no colour value is a member
    ''' of this class.
    ''' </summary>
    Private _lbl_EventType_BackColor As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Hintergrundfarbe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_BackColor As Text
        Get
            Return Me._lbl_EventType_BackColor
        End Get
        Set(value As Text)
            Me._lbl_EventType_BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' Font colour caption, the second of the two colour captions under the colour headline.
    ''' </summary>
    Private _lbl_EventType_FontColor As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Schriftfarbe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_FontColor As Text
        Get
            Return Me._lbl_EventType_FontColor
        End Get
        Set(value As Text)
            Me._lbl_EventType_FontColor = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for where colours are used. It is followed by four captions: Meeting, MailTemplate,
    ''' EventTypeList and EventList. Adding a fifth usage means a new field and property with the
    ''' same three attributes.
    ''' </summary>
    Private _lbl_EventType_ColorUsage_Headline As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_ColorUsage_Headline As Text
        Get
            Return Me._lbl_EventType_ColorUsage_Headline
        End Get
        Set(value As Text)
            Me._lbl_EventType_ColorUsage_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The first of the four colour-usage captions. Each is an independent Text, so renaming one
    ''' does not touch the others.
    ''' </summary>
    Private _lbl_EventType_ColorUsage_Meeting As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Termine' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_ColorUsage_Meeting As Text
        Get
            Return Me._lbl_EventType_ColorUsage_Meeting
        End Get
        Set(value As Text)
            Me._lbl_EventType_ColorUsage_Meeting = value
        End Set
    End Property

    Private _lbl_EventType_ColorUsage_MailTemplate As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Mail-Vorlagen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_ColorUsage_MailTemplate As Text
        Get
            Return Me._lbl_EventType_ColorUsage_MailTemplate
        End Get
        Set(value As Text)
            Me._lbl_EventType_ColorUsage_MailTemplate = value
        End Set
    End Property

    ''' <summary>
    ''' EventTypeList and EventList below differ only by "Type" in their names. Mixing them up puts
    ''' the caption on the wrong usage option.
    ''' </summary>
    Private _lbl_EventType_ColorUsage_EventTypeList As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Ereignisart-Listung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_ColorUsage_EventTypeList As Text
        Get
            Return Me._lbl_EventType_ColorUsage_EventTypeList
        End Get
        Set(value As Text)
            Me._lbl_EventType_ColorUsage_EventTypeList = value
        End Set
    End Property

    Private _lbl_EventType_ColorUsage_EventList As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Ereignis-Listung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_ColorUsage_EventList As Text
        Get
            Return Me._lbl_EventType_ColorUsage_EventList
        End Get
        Set(value As Text)
            Me._lbl_EventType_ColorUsage_EventList = value
        End Set
    End Property

    ''' <summary>
    ''' MORE-visit caption, paired by name with the confirmation-address captions further down. MORE
    ''' is used here exactly as it appears in the member names.
    ''' </summary>
    Private _lbl_EventType_VisitForMORE As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - MORE-Besuch' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_VisitForMORE As Text
        Get
            Return Me._lbl_EventType_VisitForMORE
        End Get
        Set(value As Text)
            Me._lbl_EventType_VisitForMORE = value
        End Set
    End Property

    Private _lbl_EventType_ConfirmationMailaddressMORE As Text
    ''' <summary>
    ''' Only a caption is held here. The note on semicolon-separated addresses in the description
    ''' guides the wording; this class does not split or check addresses.
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Mail-Bestätigung an (Mailadressen - Semikolon getrennt) ' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EventType_ConfirmationMailaddressMORE As Text
        Get
            ' Returns the label only. The addresses are entered in a field whose caption comes
            ' from txt_EventType_ConfirmationMailaddressMORE.
            Return Me._lbl_EventType_ConfirmationMailaddressMORE
        End Get
        Set(value As Text)
            Me._lbl_EventType_ConfirmationMailaddressMORE = value
        End Set
    End Property

    ''' <summary>
    ''' First of the text-field captions. Each of the five txt_ members in this region pairs by
    ''' suffix with an lbl_ member above, while many lbl_ members have no txt_ partner.
    ''' </summary>
    Private _txt_EventType_Matchcode As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Art - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_EventType_Matchcode As Text
        Get
            Return Me._txt_EventType_Matchcode
        End Get
        Set(value As Text)
            Me._txt_EventType_Matchcode = value
        End Set
    End Property

    Private _txt_EventType_Cost As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Art - Finanzieller Aufwand' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_EventType_Cost As Text
        Get
            Return Me._txt_EventType_Cost
        End Get
        Set(value As Text)
            Me._txt_EventType_Cost = value
        End Set
    End Property

    Private _txt_EventType_ExpenditureOfTime As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Art - Zeit-Aufwand' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_EventType_ExpenditureOfTime As Text
        Get
            Return Me._txt_EventType_ExpenditureOfTime
        End Get
        Set(value As Text)
            Me._txt_EventType_ExpenditureOfTime = value
        End Set
    End Property

    Private _txt_EventType_ContactEvaluation As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Art - Kontakt-Wertung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_EventType_ContactEvaluation As Text
        Get
            Return Me._txt_EventType_ContactEvaluation
        End Get
        Set(value As Text)
            Me._txt_EventType_ContactEvaluation = value
        End Set
    End Property

    ''' <summary>
    ''' Same description as the matching label above, but this text belongs to the input field, not
    ''' the label.
    ''' </summary>
    Private _txt_EventType_ConfirmationMailaddressMORE As Text
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Art - Mail-Bestätigung an (Mailadressen - Semikolon getrennt) ' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_EventType_ConfirmationMailaddressMORE As Text
        Get
            Return Me._txt_EventType_ConfirmationMailaddressMORE
        End Get
        Set(value As Text)
            Me._txt_EventType_ConfirmationMailaddressMORE = value
        End Set
    End Property

    ''' <summary>
    ''' The list view itself is held as a Text object, while its column captions below are plain
    ''' strings.
    ''' </summary>
    Private _lsv_EventType As Text
    ''' <summary>
    ''' The Description names the list view itself. Its column captions are the three lsv_clm_
    ''' strings that follow: Matchcode, Cost and ExpenditureOfTime.
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Ereignis-Art - Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_EventType As Text
        Get
            Return Me._lsv_EventType
        End Get
        Set(value As Text)
            Me._lsv_EventType = value
        End Set
    End Property

    ''' <summary>
    ''' Column captions are plain String values, so readers get the caption text directly rather
    ''' than through a Text object.
    ''' </summary>
    Private _lsv_clm_EventType_Matchcode As String
    ''' <summary>
    ''' The column descriptions say "Event-Type" where the other members here say "Ereignis-Art".
    ''' Grouping is unaffected because the Category string stays "EventType".
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Event-Type - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_EventType_Matchcode As String
        Get
            ' Returns Nothing until a caption is set. A caller passing it on as a column header
            ' must handle that case.
            Return Me._lsv_clm_EventType_Matchcode
        End Get
        Set(value As String)
            Me._lsv_clm_EventType_Matchcode = value
        End Set
    End Property

    Private _lsv_clm_EventType_Cost As String
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Event-Type - Finanzieller Aufwand' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_EventType_Cost As String
        Get
            Return Me._lsv_clm_EventType_Cost
        End Get
        Set(value As String)
            Me._lsv_clm_EventType_Cost = value
        End Set
    End Property

    ''' <summary>
    ''' Last column caption of the EventType list, making three columns in total that take their
    ''' header text from this class.
    ''' </summary>
    Private _lsv_clm_EventType_ExpenditureOfTime As String
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Event-Type - Zeit-Aufwand' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_EventType_ExpenditureOfTime As String
        Get
            Return Me._lsv_clm_EventType_ExpenditureOfTime
        End Get
        Set(value As String)
            Me._lsv_clm_EventType_ExpenditureOfTime = value
        End Set
    End Property

    ''' <summary>
    ''' According to its description, the delete confirmation supports only #return# for a line
    ''' break. #Zeit# and #Benutzer# are offered only for the already-deleted message.
    ''' </summary>
    Private _msg_EventType_Delete As String
    ''' <summary>
    ''' The placeholder note is joined with vbCrLf, so the property grid's help pane shows the token
    ''' list on a line of its own.
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Ereignis-Art - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_EventType_Delete As String
        Get
            ' Returned raw. For "Delete this entry?#return#This cannot be undone." the caller
            ' receives the literal #return# token and must replace it to get two lines.
            Return Me._msg_EventType_Delete
        End Get
        Set(value As String)
            Me._msg_EventType_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same placeholder set as Message_EventRecordKilled, so keep both descriptions in
    ''' step when tokens change. For example, "Deleted #Zeit##return#by #Benutzer#" is meant to show
    ''' as two lines once the tokens are filled in.
    ''' </summary>
    Private _msg_EventType_Killed As String
    ''' <summary>
    ''' This description repeats the placeholder text of Message_EventRecordKilled word for word,
    ''' built from the same two string parts joined by vbCrLf.
    ''' </summary>
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Ereignis-Art - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_EventType_Killed As String
        Get
            ' Returns the template with its tokens unreplaced. For "Deleted #Zeit#" the #Zeit#
            ' token stays in the string; the date and time appear only where a caller substitutes
            ' them.
            Return Me._msg_EventType_Killed
        End Get
        Set(value As String)
            Me._msg_EventType_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a record that already exists. Per its description, only #return# is available
    ''' here.
    ''' </summary>
    Private _msg_EventType_DoubleRecord As String
    <ComponentModel.Category("EventType")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Ereignis-Art - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_EventType_DoubleRecord As String
        Get
            ' For example, "Matchcode exists already.#return#Please choose another." comes back
            ' unchanged with the token in place. Only #return# is listed for this message, so
            ' #Zeit# or #Benutzer# written here are not among the offered tokens.
            Return Me._msg_EventType_DoubleRecord
        End Get
        Set(value As String)
            Me._msg_EventType_DoubleRecord = value
        End Set
    End Property

#End Region ' "EventType"

#Region "FederalState"

    ''' <summary>
    ''' This region follows the same pattern as EventType: one TextType button, Text objects for
    ''' labels, text fields and the list view, and plain strings for column captions.
    ''' </summary>
    Private _btn_FederalState As TextType
    ''' <summary>
    ''' Category "FederalState" gives these members their own group in the property grid, apart from
    ''' the EventType entries.
    ''' </summary>
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bundesland' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_FederalState As TextType
        Get
            ' Same shape as btn_EventType: a TextType, returned directly and Nothing until
            ' assigned.
            Return Me._btn_FederalState
        End Get
        Set(value As TextType)
            Me._btn_FederalState = value
        End Set
    End Property

    ''' <summary>
    ''' Headline of the federal state region. Like its EventType counterpart, it has separately
    ''' stored Register, Search and Selection variants below.
    ''' </summary>
    Private _lbl_FederalState_Headline As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FederalState_Headline As Text
        Get
            Return Me._lbl_FederalState_Headline
        End Get
        Set(value As Text)
            Me._lbl_FederalState_Headline = value
        End Set
    End Property

    Private _lbl_FederalState_Headline_Register As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FederalState_Headline_Register As Text
        Get
            Return Me._lbl_FederalState_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_FederalState_Headline_Register = value
        End Set
    End Property

    Private _lbl_FederalState_Headline_Search As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FederalState_Headline_Search As Text
        Get
            Return Me._lbl_FederalState_Headline_Search
        End Get
        Set(value As Text)
            Me._lbl_FederalState_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Selection headline, the last of the three variants. Each has its own field, so setting one
    ''' leaves the other two as they were.
    ''' </summary>
    Private _lbl_FederalState_Headline_Selection As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FederalState_Headline_Selection As Text
        Get
            Return Me._lbl_FederalState_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_FederalState_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode label for federal states, separate from lbl_EventType_Matchcode even where both
    ''' carry the same wording.
    ''' </summary>
    Private _lbl_FederalState_Matchcode As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FederalState_Matchcode As Text
        Get
            Return Me._lbl_FederalState_Matchcode
        End Get
        Set(value As Text)
            Me._lbl_FederalState_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Identifier has a label, a text field and a list column caption. All three are independent
    ''' properties and must be translated separately.
    ''' </summary>
    Private _lbl_FederalState_Identifier As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Kennung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FederalState_Identifier As Text
        Get
            Return Me._lbl_FederalState_Identifier
        End Get
        Set(value As Text)
            Me._lbl_FederalState_Identifier = value
        End Set
    End Property

    ''' <summary>
    ''' The State caption pairs with _txt_FederalState_State. Unlike Matchcode and Identifier, it
    ''' has no list column caption in this region.
    ''' </summary>
    Private _lbl_FederalState_State As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Land' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FederalState_State As Text
        Get
            Return Me._lbl_FederalState_State
        End Get
        Set(value As Text)
            Me._lbl_FederalState_State = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field captions for this region cover Matchcode, Identifier and State, one for each
    ''' label with the same suffix.
    ''' </summary>
    Private _txt_FederalState_Matchcode As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Bundesland - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_FederalState_Matchcode As Text
        Get
            Return Me._txt_FederalState_Matchcode
        End Get
        Set(value As Text)
            Me._txt_FederalState_Matchcode = value
        End Set
    End Property

    Private _txt_FederalState_Identifier As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Bundesland - Kennung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_FederalState_Identifier As Text
        Get
            Return Me._txt_FederalState_Identifier
        End Get
        Set(value As Text)
            Me._txt_FederalState_Identifier = value
        End Set
    End Property

    Private _txt_FederalState_State As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Bundesland - Land' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_FederalState_State As Text
        Get
            Return Me._txt_FederalState_State
        End Get
        Set(value As Text)
            Me._txt_FederalState_State = value
        End Set
    End Property

    ''' <summary>
    ''' Content visibility applies here as for the other Text members, so the getter must keep
    ''' returning the stored instance.
    ''' </summary>
    Private _lsv_FederalState As Text
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Bundesland - Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_FederalState As Text
        Get
            Return Me._lsv_FederalState
        End Get
        Set(value As Text)
            Me._lsv_FederalState = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string caption, serialized by value like the other column captions.
    ''' </summary>
    Private _lsv_clm_FederalState_Matchcode As String
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Bundesland - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_FederalState_Matchcode As String
        Get
            ' Returned as a plain String. The federal state list has two column captions here,
            ' this one and Identifier below.
            Return Me._lsv_clm_FederalState_Matchcode
        End Get
        Set(value As String)
            Me._lsv_clm_FederalState_Matchcode = value
        End Set
    End Property

    Private _lsv_clm_FederalState_Identifier As String
    <ComponentModel.Category("FederalState")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Bundesland - Kennung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_FederalState_Identifier As String
        Get
            ' No trimming or length check is done, so the caption reaches callers exactly as it
            ' was entered.
            Return Me._lsv_clm_FederalState_Identifier
        End Get
        Set(value As String)
            ' This is the last member of the class. A new FederalState caption would follow the
            ' same pattern of private field plus Category, Description and Content attributes.
            Me._lsv_clm_FederalState_Identifier = value
        End Set
    End Property

#End Region ' "FederalState"

End Class ' LanguageOptions
