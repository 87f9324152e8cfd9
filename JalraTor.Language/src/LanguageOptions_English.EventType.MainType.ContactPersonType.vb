' Holds the English captions and messages for the contact person type, event type and main type
' screens as overriding properties of LanguageOptions. Each property reads and writes its own
' underscore-prefixed field. The attributes drive the design-time PropertyGrid: CategoryAttribute
' files each entry under ContactPersonType, EventType or MainType, DescriptionAttribute supplies
' the help text, and DesignerSerializationVisibility.Content tells the designer serializer to
' write out the contents of the value rather than a reference to it. No property validates,
' converts or raises a change notification, so a read returns exactly what was last assigned, and
' assignments can happen in any order because no two properties share a field. Message properties
' keep their #return#, #Zeit# and #Benutzer# placeholders verbatim; nothing in this class
' substitutes them.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "ContactPersonType"

#Region "Control - Text"

    ''' <summary>
    ''' Beschriftung des Labels für 'Partner-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_ContactPersonType_Headline_Selection As Text
        Get
            ' Returns the caption for the heading above the contact person type selection list.
            ' The getter supplies no default or fallback of its own, so whatever the field holds,
            ' even an unassigned value, reaches the caller unchanged.
            Return _lbl_ContactPersonType_Headline_Selection
        End Get
        Set(ByVal SetValue As Text)
            ' Stores the incoming value with no validation. Any value, including Nothing, becomes
            ' the new caption, and nothing here tells a control that is already showing the old
            ' caption to update.
            _lbl_ContactPersonType_Headline_Selection = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Partner-Art - Matchcode'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Matchcode' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_ContactPersonType_Matchcode As Text
        Get
            ' Returns the caption for the label beside the contact person type matchcode field. It
            ' shares the ContactPersonType category with its neighbours, so the PropertyGrid lists
            ' them together.
            Return _lbl_ContactPersonType_Matchcode
        End Get
        Set(ByVal SetValue As Text)
            ' Overwrites the previous matchcode label caption outright. No event is raised, so
            ' controls that were already captioned keep the old text until they read this property
            ' again.
            _lbl_ContactPersonType_Matchcode = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Partner-Art - Aktiviert Datensatz'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Aktiviert Datensatz' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_ContactPersonType_ActiveCharacter As Text
        Get
            ' Returns the caption for the label next to the active-record flag of a contact person
            ' type. It is independent of the lsv_clm_ContactPersonType_Active column header, which
            ' has its own String field.
            Return _lbl_ContactPersonType_ActiveCharacter
        End Get
        Set(ByVal SetValue As Text)
            _lbl_ContactPersonType_ActiveCharacter = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Partner-Art - Matchcode'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Partner-Art - Matchcode' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_ContactPersonType_Matchcode As Text
        Get
            ' Returns the setting for the matchcode text box. Like the labels it is typed Text, so
            ' the designer serializes its contents under the same Content visibility rule.
            Return _txt_ContactPersonType_Matchcode
        End Get
        Set(ByVal SetValue As Text)
            _txt_ContactPersonType_Matchcode = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View für 'Partner-Art - Auflistung'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View für 'Partner-Art - Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_ContactPersonType As Text
        Get
            ' Returns the setting for the contact person type list view. This one is typed Text,
            ' while the column headers that follow are plain String values.
            Return _lsv_ContactPersonType
        End Get
        Set(ByVal SetValue As Text)
            _lsv_ContactPersonType = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Partner-Art - Matchcode'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Partner-Art - Matchcode' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_ContactPersonType_Matchcode As String
        Get
            ' Returns the matchcode column header as a String rather than as the Text type used by
            ' the label properties, so callers receive the header text directly.
            Return _lsv_clm_ContactPersonType_Matchcode
        End Get
        Set(ByVal SetValue As String)
            ' An empty string is stored like any other value. Nothing here swaps in a default
            ' header, so an empty assignment produces an empty header.
            _lsv_clm_ContactPersonType_Matchcode = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Partner-Art - aktiviert Daten'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Partner-Art - aktiviert Daten' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_ContactPersonType_Active As String
        Get
            ' Returns the header of the column that shows whether a contact person type record is
            ' active. It is kept separate from the label caption for the same flag.
            Return _lsv_clm_ContactPersonType_Active
        End Get
        Set(ByVal SetValue As String)
            _lsv_clm_ContactPersonType_Active = SetValue
        End Set
    End Property

#End Region

#Region "Description - Info"

    ''' <summary>
    ''' Nachricht für 'Partner-Art - Löschen'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType")> _
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Partner-Art - Löschen' ein." & vbNewLine & _
    "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_ContactPersonType_Delete As String
        Get
            ' Returns the delete message template exactly as stored. The DescriptionAttribute
            ' documents #return# as the line-break placeholder, and this getter leaves it
            ' unexpanded in the returned text.
            Return _msg_ContactPersonType_Delete
        End Get
        Set(ByVal SetValue As String)
            ' The template is saved verbatim, so a placeholder must be spelled exactly as
            ' #return#. Any other spelling is kept as literal text.
            _msg_ContactPersonType_Delete = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Partner-Art - Bereits Gelöscht'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType")> _
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Partner-Art - Bereits Gelöscht' ein." & vbNewLine & _
    "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_ContactPersonType_Killed As String
        Get
            ' Returns the already-deleted message template. Per its DescriptionAttribute it may
            ' contain #return# for a line break, #Zeit# for the deletion date and time, and
            ' #Benutzer# for the user who deleted the record. All three come back unexpanded.
            Return _msg_ContactPersonType_Killed
        End Get
        Set(ByVal SetValue As String)
            ' Stores the already-deleted template as given. A template without #Zeit# or
            ' #Benutzer# is accepted, since no check runs here.
            _msg_ContactPersonType_Killed = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Partner-Art - Bereits Vorhanden'.
    ''' </summary>
    <CategoryAttribute("ContactPersonType")> _
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Partner-Art - Bereits Vorhanden' ein." & vbNewLine & _
    "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_ContactPersonType_DoubleRecord As String
        Get
            ' Returns the message template for a contact person type that already exists. Its
            ' description documents only the #return# placeholder.
            Return _msg_ContactPersonType_DoubleRecord
        End Get
        Set(ByVal SetValue As String)
            ' Replaces the duplicate-record template. Like the other message setters it keeps the
            ' string unchanged, placeholders included.
            _msg_ContactPersonType_DoubleRecord = SetValue
        End Set
    End Property

#End Region

#End Region

#Region "EventType"

#Region "Control - Text"

    ''' <summary>
    ''' Beschriftung für die Schaltfläche 'Ereignis-Art'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Ereignis-Art' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_EventType As TextType
        Get
            ' Returns the event type button setting. It is typed TextType, unlike the Text-typed
            ' labels and the String-typed column headers in this region.
            Return _btn_EventType
        End Get
        Set(ByVal SetValue As TextType)
            ' Stores the button setting with no check. The MainType button has its own field, so
            ' changing this one never affects it.
            _btn_EventType = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Überschrift'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Überschrift' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_Headline As Text
        Get
            ' Returns the caption for the main heading of the event type screen. It is stored
            ' apart from the Register, Search and Selection headings that follow.
            Return _lbl_EventType_Headline
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_Headline = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_Headline_Register As Text
        Get
            ' Returns the register-list heading. The Register, Search and Selection headings carry
            ' identical description text but have three separate fields, so setting one leaves the
            ' other two untouched.
            Return _lbl_EventType_Headline_Register
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_Headline_Register = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_Headline_Search As Text
        Get
            ' Returns the search-list heading, which is stored independently of the Register and
            ' Selection headings despite their matching PropertyGrid description.
            Return _lbl_EventType_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_Headline_Search = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_Headline_Selection As Text
        Get
            ' Returns the selection-list heading for event types. Its ContactPersonType
            ' counterpart is a separate property in a different category.
            Return _lbl_EventType_Headline_Selection
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_Headline_Selection = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Matchcode'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Matchcode' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_Matchcode As Text
        Get
            ' Returns the caption for the label beside the event type matchcode field. The
            ' matching text box and column header settings have their own fields.
            Return _lbl_EventType_Matchcode
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_Matchcode = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Finanzieller Aufwand'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Finanzieller Aufwand' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_Cost As Text
        Get
            ' Returns the caption for the label of the financial cost field of an event type.
            Return _lbl_EventType_Cost
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_Cost = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Zeit-Aufwand'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Zeit-Aufwand' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_ExpenditureOfTime As Text
        Get
            ' Returns the caption for the label of the time-expenditure field. It is paired with
            ' txt_EventType_ExpenditureOfTime and the lsv_clm_EventType_ExpenditureOfTime column
            ' header, each stored separately.
            Return _lbl_EventType_ExpenditureOfTime
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_ExpenditureOfTime = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Kontakt-Wertung'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Kontakt-Wertung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_ContactEvaluation As Text
        Get
            ' Returns the caption for the label of the contact evaluation field of an event type.
            Return _lbl_EventType_ContactEvaluation
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_ContactEvaluation = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Farbeinstellung - Überschrift'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbeinstellung - Überschrift' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_ColorAdjustment_Headline As Text
        Get
            ' Returns the heading caption for the colour settings group, which sits above the back
            ' colour and font colour labels.
            Return _lbl_EventType_ColorAdjustment_Headline
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_ColorAdjustment_Headline = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Hintergrundfarbe'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Hintergrundfarbe' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_BackColor As Text
        Get
            ' Returns the caption for the label of the event type background colour setting.
            Return _lbl_EventType_BackColor
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_BackColor = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Schriftfarbe'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Schriftfarbe' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_FontColor As Text
        Get
            ' Returns the caption for the label of the event type font colour setting. It is
            ' stored independently of the background colour caption.
            Return _lbl_EventType_FontColor
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_FontColor = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - Überschrift'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - Überschrift' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_ColorUsage_Headline As Text
        Get
            ' Returns the heading caption for the group that chooses where the event type colours
            ' apply. The three choices below have their own captions.
            Return _lbl_EventType_ColorUsage_Headline
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_ColorUsage_Headline = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Termine'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Termine' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_ColorUsage_Meeting As Text
        Get
            ' Returns the caption for the colour-usage choice that applies the colours to
            ' meetings.
            Return _lbl_EventType_ColorUsage_Meeting
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_ColorUsage_Meeting = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Ereignisart-Listung'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Ereignisart-Listung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_ColorUsage_EventTypeList As Text
        Get
            ' Returns the caption for the colour-usage choice that applies the colours in the
            ' event type list.
            Return _lbl_EventType_ColorUsage_EventTypeList
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_ColorUsage_EventTypeList = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Ereignis-Listung'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - Farbverwendung Auswahl - bei Ereignis-Listung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_ColorUsage_EventList As Text
        Get
            ' Returns the caption for the colour-usage choice that applies the colours in the
            ' event list. It is distinct from the event type list choice just above.
            Return _lbl_EventType_ColorUsage_EventList
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_ColorUsage_EventList = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Ereignis-Art - MORE-Besuch'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Art - MORE-Besuch' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_EventType_VisitForMORE As Text
        Get
            ' Returns the caption for the label of the VisitForMORE setting of an event type.
            Return _lbl_EventType_VisitForMORE
        End Get
        Set(ByVal SetValue As Text)
            _lbl_EventType_VisitForMORE = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ereignis-Art - Matchcode'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Art - Matchcode' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_EventType_Matchcode As Text
        Get
            ' Returns the setting for the event type matchcode text box. It is typed Text, the
            ' same as the matching label.
            Return _txt_EventType_Matchcode
        End Get
        Set(ByVal SetValue As Text)
            _txt_EventType_Matchcode = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ereignis-Art - Finanzieller Aufwand'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Art - Finanzieller Aufwand' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_EventType_Cost As Text
        Get
            ' Returns the setting for the event type cost text box.
            Return _txt_EventType_Cost
        End Get
        Set(ByVal SetValue As Text)
            _txt_EventType_Cost = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ereignis-Art - Zeit-Aufwand'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Art - Zeit-Aufwand' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_EventType_ExpenditureOfTime As Text
        Get
            ' Returns the setting for the event type time-expenditure text box.
            Return _txt_EventType_ExpenditureOfTime
        End Get
        Set(ByVal SetValue As Text)
            _txt_EventType_ExpenditureOfTime = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ereignis-Art - Kontakt-Wertung'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Art - Kontakt-Wertung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_EventType_ContactEvaluation As Text
        Get
            ' Returns the setting for the event type contact evaluation text box. Of the three
            ' columns below, none shows contact evaluation.
            Return _txt_EventType_ContactEvaluation
        End Get
        Set(ByVal SetValue As Text)
            _txt_EventType_ContactEvaluation = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View für 'Ereignis-Art - Auflistung'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View für 'Ereignis-Art - Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_EventType As Text
        Get
            ' Returns the setting for the event type list view. It is typed Text, while its column
            ' headers are Strings.
            Return _lsv_EventType
        End Get
        Set(ByVal SetValue As Text)
            _lsv_EventType = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Event-Type - Matchcode'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Event-Type - Matchcode' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_EventType_Matchcode As String
        Get
            ' Returns the matchcode column header of the event type list as a plain String.
            Return _lsv_clm_EventType_Matchcode
        End Get
        Set(ByVal SetValue As String)
            _lsv_clm_EventType_Matchcode = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Event-Type - Finanzieller Aufwand'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Event-Type - Finanzieller Aufwand' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_EventType_Cost As String
        Get
            ' Returns the cost column header of the event type list.
            Return _lsv_clm_EventType_Cost
        End Get
        Set(ByVal SetValue As String)
            _lsv_clm_EventType_Cost = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Event-Type - Zeit-Aufwand'.
    ''' </summary>
    <CategoryAttribute("EventType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Event-Type - Zeit-Aufwand' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_EventType_ExpenditureOfTime As String
        Get
            ' Returns the time-expenditure column header, the last of the three String-typed event
            ' type columns.
            Return _lsv_clm_EventType_ExpenditureOfTime
        End Get
        Set(ByVal SetValue As String)
            _lsv_clm_EventType_ExpenditureOfTime = SetValue
        End Set
    End Property

#End Region

#Region "Description - Info"

    ''' <summary>
    ''' Nachricht für 'Ereignis-Art - Löschen'.
    ''' </summary>
    <CategoryAttribute("EventType")> _
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Ereignis-Art - Löschen' ein." & vbNewLine & _
    "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_EventType_Delete As String
        Get
            ' Returns the event type delete message template unexpanded. Only the #return#
            ' placeholder is documented for it.
            Return _msg_EventType_Delete
        End Get
        Set(ByVal SetValue As String)
            _msg_EventType_Delete = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Ereignis-Art - Bereits Gelöscht'.
    ''' </summary>
    <CategoryAttribute("EventType")> _
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Ereignis-Art - Bereits Gelöscht' ein." & vbNewLine & _
    "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_EventType_Killed As String
        Get
            ' Returns the event type already-deleted template. #return#, #Zeit# and #Benutzer# are
            ' left in place for the caller to substitute.
            Return _msg_EventType_Killed
        End Get
        Set(ByVal SetValue As String)
            ' Stores the template verbatim. A missing placeholder simply leaves that detail out of
            ' the final message, since no check runs here.
            _msg_EventType_Killed = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Ereignis-Art - Bereits Vorhanden'.
    ''' </summary>
    <CategoryAttribute("EventType")> _
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Ereignis-Art - Bereits Vorhanden' ein." & vbNewLine & _
    "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_EventType_DoubleRecord As String
        Get
            ' Returns the template for an event type that already exists. It is kept separate from
            ' the ContactPersonType duplicate message.
            Return _msg_EventType_DoubleRecord
        End Get
        Set(ByVal SetValue As String)
            _msg_EventType_DoubleRecord = SetValue
        End Set
    End Property

#End Region

#End Region

#Region "MainType"

    ''' <summary>
    ''' Beschriftung für die Schaltfläche 'Stammsatz-Art'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Art' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_MainType As TextType
        Get
            ' Returns the main type button setting. It is typed TextType like btn_EventType but is
            ' stored in its own field.
            Return _btn_MainType
        End Get
        Set(ByVal SetValue As TextType)
            _btn_MainType = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Branche - Überschrift'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Headline As Text
        Get
            ' Returns the caption for the main heading of the main type screen.
            Return _lbl_MainType_Headline
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Headline = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Branche - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Headline_Register As Text
        Get
            ' Returns the register-list heading for main types. It is independent of the Search
            ' heading and the per-kind Search headings below.
            Return _lbl_MainType_Headline_Register
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Headline_Register = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Stammsatz-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Headline_Search As Text
        Get
            ' Returns the general search-list heading for main types. The Customer, Distributor,
            ' Agent, Association, User, Producer, Object and Article variants each have their own
            ' field, so they can differ from this one.
            Return _lbl_MainType_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Headline_Search = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Stammsatz-Art - Vertreter-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Vertreter-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Customer_Headline_Search As Text
        Get
            ' Returns the search-list heading used for the Customer kind of main type.
            Return _lbl_MainType_Customer_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Customer_Headline_Search = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Stammsatz-Art - Lieferant-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Lieferant-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Distributor_Headline_Search As Text
        Get
            ' Returns the search-list heading used for the Distributor kind of main type.
            Return _lbl_MainType_Distributor_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Distributor_Headline_Search = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Stammsatz-Art - Verband-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Verband-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Agent_Headline_Search As Text
        Get
            ' Returns the search-list heading for the Agent kind. Its description text matches the
            ' Association entry, but the two values are stored separately.
            Return _lbl_MainType_Agent_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Agent_Headline_Search = SetValue
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Stammsatz-Art - Verband-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Verband-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Association_Headline_Search As Text
        Get
            ' Returns the search-list heading for the Association kind. Changing it does not alter
            ' the Agent heading.
            Return _lbl_MainType_Association_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Association_Headline_Search = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Stammsatz-Art - Mitarbeiter-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Mitarbeiter-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_User_Headline_Search As Text
        Get
            ' Returns the search-list heading used for the User kind of main type.
            Return _lbl_MainType_User_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_User_Headline_Search = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Stammsatz-Art - Hersteller-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Hersteller-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Producer_Headline_Search As Text
        Get
            ' Returns the search-list heading used for the Producer kind of main type.
            Return _lbl_MainType_Producer_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Producer_Headline_Search = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Stammsatz-Art - Objekt-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Objekt-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Object_Headline_Search As Text
        Get
            ' Returns the search-list heading used for the Object kind of main type.
            Return _lbl_MainType_Object_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Object_Headline_Search = SetValue
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Überschrift der Auflistung'.
    ''' </summary>
    <CategoryAttribute("MainType"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MainType_Article_Headline_Search As Text
        Get
            ' Returns the search-list heading for the Article kind, the last MainType entry. Like
            ' every property here, it hands back exactly what was last assigned.
            Return _lbl_MainType_Article_Headline_Search
        End Get
        Set(ByVal SetValue As Text)
            _lbl_MainType_Article_Headline_Search = SetValue
        End Set
    End Property

#End Region

End Class
