' Overrides the holiday-group and mail-template caption and message properties of LanguageOptions,
' plus one duplicate-record message filed under Group. Every member is a read/write property whose
' getter returns one backing field and whose setter replaces it. Nothing is checked or
' transformed, so Nothing, an empty string, or text with unexpanded placeholders comes back
' exactly as stored. The ComponentModel attributes steer editing in a property grid: Category
' sorts each property under Group, HolidayGroup or MailTemplate; Description supplies the German
' help text; Content serialization makes the designer write out the value's contents rather than a
' reference. Buttons use TextType; labels, text fields, radio buttons and the list view use Text;
' list columns, list items and messages are plain String.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

    ''' <summary>
    ''' Filed under category Group rather than HolidayGroup, so the grid shows it apart from
    ''' msg_HolidayGroup_DoubleRecord, although both descriptions name the same "already present"
    ''' case. Editors are told to write #return# wherever a line break belongs in the message.
    ''' </summary>
    <System.ComponentModel.Category("Group")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Gruppe - Bereits Vorhanden' ein." & ControlChars.NewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Group_DoubleRecord As String
        Get
            ' Returns the raw stored string; a #return# marker is not turned into a line break by
            ' this getter, so whoever displays the text receives the marker itself.
            Return Me._msg_Group_DoubleRecord
        End Get
        Set(value As String)
            ' No Trim, null test or placeholder check happens here: an empty string or Nothing is
            ' stored the same way as any real message.
            Me._msg_Group_DoubleRecord = value
        End Set
    End Property
#Region "Urlaubs-Gruppen"
    ''' <summary>
    ''' Wird im allgemeinen für die Darstellung der Schaltfläche Urlaubs-Gruppen verwendet.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Sondertag-Gruppe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_HolidayGroup As TextType
        Get
            ' Like btn_MailTemplate further down, the button caption is typed TextType, while
            ' every lbl_ caption in this class is typed Text. Code that reads captions generically
            ' has to allow for both types.
            Return Me._btn_HolidayGroup
        End Get
        Set(value As TextType)
            ' The setter swaps the whole TextType reference rather than copying values into the
            ' existing object. Anything still holding the previous object keeps seeing the old
            ' caption.
            Me._btn_HolidayGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Main heading of the holiday-group screen. The Register and Search headings below are
    ''' separate properties, so each can get its own wording even when the texts match.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_Headline As Text
        Get
            Return Me._lbl_HolidayGroup_Headline
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Heading above the list of holiday groups. The Description text of this property is word for
    ''' word the same as that of lbl_HolidayGroup_Headline_Search.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_Headline_Register As Text
        Get
            Return Me._lbl_HolidayGroup_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Shares its grid help text with the Register heading above, so in the property grid only the
    ''' property name shows which heading is being edited.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_Headline_Search As Text
        Get
            Return Me._lbl_HolidayGroup_Headline_Search
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' The matchcode caption exists twice: this label, and txt_HolidayGroup_Matchcode for the text
    ''' field. Both are typed Text and stored separately, so renaming one does not rename the other.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_Matchcode As Text
        Get
            Return Me._lbl_HolidayGroup_Matchcode
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for the holiday-type choice. The same three types reappear as rad_ captions and as
    ''' lsv_itm_ strings below. The radio for the first type is named Telephony and the list item
    ''' Cti, though both descriptions describe the same C.T.I. case.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Sondertag-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_HolidayType As Text
        Get
            Return Me._lbl_HolidayGroup_HolidayType
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_HolidayType = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the option that, per its description, requires input by an administrator. Its
    ''' pair, lbl_HolidayGroup_ConfirmationAdmin, has its own field, so either can be changed alone.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Erfordert Eingabe durch Admin' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_InputAdmin As Text
        Get
            Return Me._lbl_HolidayGroup_InputAdmin
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_InputAdmin = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the option requiring confirmation by an administrator, as distinct from the
    ''' input option just above.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Erfordert Bestätigung durch Admin' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_ConfirmationAdmin As Text
        Get
            Return Me._lbl_HolidayGroup_ConfirmationAdmin
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_ConfirmationAdmin = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the switch the description calls "holiday calculation active". Only the label
    ''' text is held here; whether the calculation runs is decided elsewhere.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Urlaubsberechnung Aktiv' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_HolidayCalculation As Text
        Get
            Return Me._lbl_HolidayGroup_HolidayCalculation
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_HolidayCalculation = value
        End Set
    End Property

    ''' <summary>
    ''' Heading of the colour block. BackColor and FontColor, the next two properties, are the
    ''' captions grouped beneath it.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbeinstellung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_ColorAdjustment_Headline As Text
        Get
            Return Me._lbl_HolidayGroup_ColorAdjustment_Headline
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_ColorAdjustment_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the background-colour setting. Only the text is stored; no colour value passes
    ''' through this class.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Hintergrundfarbe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_BackColor As Text
        Get
            Return Me._lbl_HolidayGroup_BackColor
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the font-colour setting, the second entry under the colour heading.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Schriftfarbe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_FontColor As Text
        Get
            Return Me._lbl_HolidayGroup_FontColor
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_FontColor = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for choosing where the group colours apply. Its two choices follow: Meeting for
    ''' appointments and List for the listing.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbverwendung Auswahl - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_ColorUsage_Headline As Text
        Get
            Return Me._lbl_HolidayGroup_ColorUsage_Headline
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_ColorUsage_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for applying the colours to appointments, per the description.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbverwendung Auswahl - bei Termine' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_ColorUsage_Meeting As Text
        Get
            Return Me._lbl_HolidayGroup_ColorUsage_Meeting
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_ColorUsage_Meeting = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for applying the colours in the list view, the second colour-usage choice.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbverwendung Auswahl - bei Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HolidayGroup_ColorUsage_List As Text
        Get
            Return Me._lbl_HolidayGroup_ColorUsage_List
        End Get
        Set(value As Text)
            Me._lbl_HolidayGroup_ColorUsage_List = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the matchcode text field, the counterpart of lbl_HolidayGroup_Matchcode.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sondertag-Gruppe - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_HolidayGroup_Matchcode As Text
        Get
            Return Me._txt_HolidayGroup_Matchcode
        End Get
        Set(value As Text)
            Me._txt_HolidayGroup_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Radio caption for the C.T.I. holiday type. Its list-view counterpart is
    ''' lsv_itm_HolidayGroup_HolidayType_Cti, despite the different name.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Sondertag-Gruppe - Sondertag-Art - C.T.I.' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_HolidayGroup_HolidayType_Telephony As Text
        Get
            Return Me._rad_HolidayGroup_HolidayType_Telephony
        End Get
        Set(value As Text)
            Me._rad_HolidayGroup_HolidayType_Telephony = value
        End Set
    End Property

    ''' <summary>
    ''' Radio caption for the vacation type, paired with lsv_itm_HolidayGroup_HolidayType_Holiday.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Sondertag-Gruppe - Sondertag-Art - Urlaub' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_HolidayGroup_HolidayType_Holiday As Text
        Get
            Return Me._rad_HolidayGroup_HolidayType_Holiday
        End Get
        Set(value As Text)
            Me._rad_HolidayGroup_HolidayType_Holiday = value
        End Set
    End Property

    ''' <summary>
    ''' Radio caption for the illness type, paired with lsv_itm_HolidayGroup_HolidayType_Ill.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Sondertag-Gruppe - Sondertag-Art - Krankheit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_HolidayGroup_HolidayType_Ill As Text
        Get
            Return Me._rad_HolidayGroup_HolidayType_Ill
        End Get
        Set(value As Text)
            Me._rad_HolidayGroup_HolidayType_Ill = value
        End Set
    End Property

    ''' <summary>
    ''' The list view's own caption is typed Text, whereas its column headers and item texts below
    ''' are plain String values.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für ''Sondertag-Gruppe - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_HolidayGroup As Text
        Get
            Return Me._lsv_HolidayGroup
        End Get
        Set(value As Text)
            Me._lsv_HolidayGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the matchcode column. As a String it carries only the visible wording.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sondertag-Gruppe - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_HolidayGroup_Matchcode As String
        Get
            Return Me._lsv_clm_HolidayGroup_Matchcode
        End Get
        Set(value As String)
            Me._lsv_clm_HolidayGroup_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the holiday-type column. Its cells are filled from one of the three lsv_itm_
    ''' strings that follow.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sondertag-Gruppe - Sondertag-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_HolidayGroup_HolidayType As String
        Get
            Return Me._lsv_clm_HolidayGroup_HolidayType
        End Get
        Set(value As String)
            Me._lsv_clm_HolidayGroup_HolidayType = value
        End Set
    End Property

    ''' <summary>
    ''' Cell text shown for the C.T.I. type in the holiday-type column.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Gruppe - Sondertag-Art - C.T.I.' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_HolidayGroup_HolidayType_Cti As String
        Get
            Return Me._lsv_itm_HolidayGroup_HolidayType_Cti
        End Get
        Set(value As String)
            Me._lsv_itm_HolidayGroup_HolidayType_Cti = value
        End Set
    End Property

    ''' <summary>
    ''' Cell text shown for the vacation type in the holiday-type column.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Gruppe - Sondertag-Art - Urlaub' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_HolidayGroup_HolidayType_Holiday As String
        Get
            Return Me._lsv_itm_HolidayGroup_HolidayType_Holiday
        End Get
        Set(value As String)
            Me._lsv_itm_HolidayGroup_HolidayType_Holiday = value
        End Set
    End Property

    ''' <summary>
    ''' Cell text shown for the illness type in the holiday-type column.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Gruppe - Sondertag-Art - Krankheit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_HolidayGroup_HolidayType_Ill As String
        Get
            Return Me._lsv_itm_HolidayGroup_HolidayType_Ill
        End Get
        Set(value As String)
            Me._lsv_itm_HolidayGroup_HolidayType_Ill = value
        End Set
    End Property


    ''' <summary>
    ''' Confirmation message for deleting a holiday group. Its only documented placeholder is
    ''' #return#, for a line break.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Sondertag-Gruppe - Löschen' ein." & ControlChars.NewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_HolidayGroup_Delete As String
        Get
            Return Me._msg_HolidayGroup_Delete
        End Get
        Set(value As String)
            Me._msg_HolidayGroup_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a group someone else has already deleted. Besides #return#, the description
    ''' lists #Zeit# for the deletion date and time and #Benutzer# for the deleting user. If the
    ''' stored text is "Deleted #Zeit##return#by #Benutzer#", the getter returns exactly that,
    ''' markers included, because nothing is substituted here.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Sondertag-Gruppe - Bereits Gelöscht' ein." & ControlChars.NewLine &
                                        "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_HolidayGroup_Killed As String
        Get
            ' The stored template is returned unchanged; the date, time and user values come from
            ' whoever formats the message.
            Return Me._msg_HolidayGroup_Killed
        End Get
        Set(value As String)
            Me._msg_HolidayGroup_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Duplicate-record message for holiday groups, separate from msg_Group_DoubleRecord at the
    ''' top, so the two can be worded differently.
    ''' </summary>
    <System.ComponentModel.Category("HolidayGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Sondertag-Gruppe - Bereits Vorhanden' ein." & ControlChars.NewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_HolidayGroup_DoubleRecord As String
        Get
            Return Me._msg_HolidayGroup_DoubleRecord
        End Get
        Set(value As String)
            Me._msg_HolidayGroup_DoubleRecord = value
        End Set
    End Property
#End Region

#Region "E-Mail Vorlagen"
    ''' <summary>
    ''' Wird im allgemeinen für die Darstellung der Schaltfläche E-Mail Vorlagen verwendet.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'E-Mail Vorlagen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_MailTemplate As TextType
        Get
            ' Button caption for the mail-template screen, typed TextType like btn_HolidayGroup.
            Return Me._btn_MailTemplate
        End Get
        Set(value As TextType)
            Me._btn_MailTemplate = value
        End Set
    End Property

    ''' <summary>
    ''' Main heading of the mail-template screen. The three headings after it are separate fields.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlagen - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Headline As Text
        Get
            Return Me._lbl_MailTemplate_Headline
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Heading above the list of mail templates.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlagen - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Headline_Register As Text
        Get
            Return Me._lbl_MailTemplate_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Its description repeats the list-heading wording of Register. Only the Search suffix in the
    ''' name separates it from Register and Selection in the grid.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Headline_Search As Text
        Get
            Return Me._lbl_MailTemplate_Headline_Search
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' A third heading property. Its description text is the same as Search's, so go by the
    ''' Selection name when editing.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Headline_Selection As Text
        Get
            Return Me._lbl_MailTemplate_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode label, paired with txt_MailTemplate_Matchcode. Subject and Text below follow the
    ''' same label/text-field pairing.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Matchcode As Text
        Get
            Return Me._lbl_MailTemplate_Matchcode
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the subject, paired with txt_MailTemplate_Subject.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Betreff' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Subject As Text
        Get
            Return Me._lbl_MailTemplate_Subject
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Subject = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the body text, paired with txt_MailTemplate_Text.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Text As Text
        Get
            Return Me._lbl_MailTemplate_Text
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the priority setting, per the description. Unlike the type choice, no radio
    ''' captions for it are defined in this class.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Priorität' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Priority As Text
        Get
            Return Me._lbl_MailTemplate_Priority
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Priority = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the read-receipt option described as Empfangsbestätigung.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Empfangsbestätigung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Receipt As Text
        Get
            Return Me._lbl_MailTemplate_Receipt
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Receipt = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the text-only option described as Nur Text.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Nur Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_OnlyText As Text
        Get
            Return Me._lbl_MailTemplate_OnlyText
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_OnlyText = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the template type. Its three choices are the rad_MailTemplate_Type_ captions at
    ''' the end of the class.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Type' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Type As Text
        Get
            Return Me._lbl_MailTemplate_Type
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Type = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the attachments area of a template.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Anhänge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MailTemplate_Attachment As Text
        Get
            Return Me._lbl_MailTemplate_Attachment
        End Get
        Set(value As Text)
            Me._lbl_MailTemplate_Attachment = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the matchcode text field, the counterpart of lbl_MailTemplate_Matchcode.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'E-Mail Vorlage - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MailTemplate_Matchcode As Text
        Get
            Return Me._txt_MailTemplate_Matchcode
        End Get
        Set(value As Text)
            Me._txt_MailTemplate_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the subject text field. It holds only the field's wording, not any template's
    ''' actual subject.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'E-Mail Vorlage - Subject' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MailTemplate_Subject As Text
        Get
            Return Me._txt_MailTemplate_Subject
        End Get
        Set(value As Text)
            Me._txt_MailTemplate_Subject = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the body text field, the counterpart of lbl_MailTemplate_Text.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'E-Mail Vorlage - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MailTemplate_Text As Text
        Get
            Return Me._txt_MailTemplate_Text
        End Get
        Set(value As Text)
            Me._txt_MailTemplate_Text = value
        End Set
    End Property

    ''' <summary>
    ''' First of the three type radio captions, for an ordinary mail.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_MailTemplate_Type_Mail As Text
        Get
            Return Me._rad_MailTemplate_Type_Mail
        End Get
        Set(value As Text)
            Me._rad_MailTemplate_Type_Mail = value
        End Set
    End Property

    ''' <summary>
    ''' Second type radio caption. Its grid description differs from the Newsletter name, so
    ''' identify it by the property name.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Niedrig' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_MailTemplate_Type_Newsletter As Text
        Get
            Return Me._rad_MailTemplate_Type_Newsletter
        End Get
        Set(value As Text)
            Me._rad_MailTemplate_Type_Newsletter = value
        End Set
    End Property

    ''' <summary>
    ''' Third type radio caption, which the description ties to sending documents by mail.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail für Belegversand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_MailTemplate_Type_MailDocument As Text
        Get
            Return Me._rad_MailTemplate_Type_MailDocument
        End Get
        Set(value As Text)
            Me._rad_MailTemplate_Type_MailDocument = value
        End Set
    End Property

#End Region

End Class
