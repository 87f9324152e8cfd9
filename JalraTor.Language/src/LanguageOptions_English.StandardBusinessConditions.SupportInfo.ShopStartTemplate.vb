' Holds the English user-facing texts for several screens: right-of-withdrawal messages, the shop
' start page template, standard business conditions, support info and texts. Each entry overrides
' a property of the base language-options type. Each property is a plain get/set over a backing
' field with the same name plus a leading underscore. There is no validation, trimming or
' conversion, so whatever a caller or the property editor assigns is handed back unchanged. The
' Category attribute groups entries by screen in a property grid, and the German Description tells
' an editor what each entry labels and which placeholders a message may contain.
Partial Public Class LanguageOptions_English
    Inherits Language.LanguageOptions


#Region "CommonTable"

    ''' <summary>
    ''' Category "RightOfWithdrawal" puts this entry in its own group in a property grid. The
    ''' Description is a German string joined with vbNewLine, so the editor shows two lines of help.
    ''' The second line names #return# as the line-break placeholder. This property stores the token
    ''' literally, because the setter does no substitution.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Widerrufsrecht - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_RightOfWithdrawal_Delete As String
        Get
            ' Returns the stored string as it is, so a message such as "Really delete?#return#This
            ' cannot be undone" comes back with the #return# token still in it.
            Return _msg_RightOfWithdrawal_Delete
        End Get
        Set(value As String)
            ' Stores the value with no check, so Nothing or an empty string is kept exactly as
            ' given and the getter later returns it unchanged.
            _msg_RightOfWithdrawal_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This "already deleted" message may carry three placeholders: #return# for a line break,
    ''' #Zeit# for the deletion date and time, and #Benutzer# for the user who deleted the record. A
    ''' value like "Deleted on #Zeit# by #Benutzer#" is kept verbatim here with its tokens intact.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Widerrufsrecht - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_RightOfWithdrawal_Killed() As String
        Get
            ' Returns the template with its #Zeit# and #Benutzer# tokens still unreplaced, so
            ' whoever displays it must fill them in.
            Return _msg_RightOfWithdrawal_Killed
        End Get
        Set(value As String)
            _msg_RightOfWithdrawal_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This "already present" message supports only #return#, unlike the Killed variant above, so a
    ''' date or user token written into this text has no documented meaning.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Widerrufsrecht - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_RightOfWithdrawal_DoubleRecord() As String
        Get
            ' Returns the stored text unchanged.
            Return _msg_RightOfWithdrawal_DoubleRecord
        End Get
        Set(value As String)
            _msg_RightOfWithdrawal_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Buttons use TextType, while labels and list views use Text and messages use String. Because
    ''' this property overrides the base declaration, its type must match the base exactly; changing
    ''' it here alone would stop the override from compiling.
    ''' DesignerSerializationVisibility.Content makes the designer serialize the members of the
    ''' assigned object rather than a reference to it.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Vorlage Shop-Startseite' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_ShopStartTemplate As JalraTor.Language.TextType
        Get
            ' Hands out the stored TextType object itself, so a caller that changes its members
            ' changes the text every later reader sees.
            Return _btn_ShopStartTemplate
        End Get
        Set(value As JalraTor.Language.TextType)
            ' Replaces the whole TextType object, and Nothing is accepted without complaint.
            _btn_ShopStartTemplate = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the caption for the preview button on the shop start template screen, in the same
    ''' ShopStartTemplate group as the main button above.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Vorschau' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_ShopStartTemplate_ShowPreview As JalraTor.Language.TextType
        Get
            ' Returns the same stored object on every call.
            Return _btn_ShopStartTemplate_ShowPreview
        End Get
        Set(value As JalraTor.Language.TextType)
            _btn_ShopStartTemplate_ShowPreview = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the headline label of the shop start template screen as a Text object, not a plain
    ''' string, so the value carries whatever members Text defines and the Content serialization
    ''' writes them out.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Vorlage Shop-Startseite - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_ShopStartTemplate_Headline As Language.Text
        Get
            ' Returns the stored Text reference with no copy made.
            Return _lbl_ShopStartTemplate_Headline
        End Get
        Set(value As Language.Text)
            _lbl_ShopStartTemplate_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Register, Search and Selection share one identical Description string, so the property grid
    ''' shows the same help for all three. Only the property name tells an editor which of these
    ''' headings is being changed.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Vorlage Shop-Startseite - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_ShopStartTemplate_Headline_Register As Language.Text
        Get
            ' Returns the stored heading object.
            Return _lbl_ShopStartTemplate_Headline_Register
        End Get
        Set(value As Language.Text)
            _lbl_ShopStartTemplate_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Has the same help text as the Register heading above; the property name is the only
    ''' distinction seen in the editor.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Vorlage Shop-Startseite - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_ShopStartTemplate_Headline_Search As Language.Text
        Get
            ' Returns the stored heading object unchanged.
            Return _lbl_ShopStartTemplate_Headline_Search
        End Get
        Set(value As Language.Text)
            _lbl_ShopStartTemplate_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Third entry that shares the listing-heading Description, after Register and Search.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Vorlage Shop-Startseite - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_ShopStartTemplate_Headline_Selection As Language.Text
        Get
            ' Returns the stored heading object.
            Return _lbl_ShopStartTemplate_Headline_Selection
        End Get
        Set(value As Language.Text)
            _lbl_ShopStartTemplate_Headline_Selection = value
        End Set
    End Property


    ''' <summary>
    ''' Provides the info label shown with the start page preview. Its Description, unlike the
    ''' others, has no trailing "ein." and no placeholder list, so no placeholder tokens are
    ''' documented for it.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Info-Labels für die Startseitenvorschau")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_ShopStartTemplate_PreviewInfo As Language.Text
        Get
            ' Returns the stored info label object.
            Return _lbl_ShopStartTemplate_PreviewInfo
        End Get
        Set(value As Language.Text)
            _lbl_ShopStartTemplate_PreviewInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the list view text for the shop start template listing. The type is written fully
    ''' qualified here, while the label properties above use the shorter Language.Text form.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Vorlage Shop-Startseite - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_ShopStartTemplate As JalraTor.Language.Text
        Get
            ' Returns the stored list view text.
            Return _lsv_ShopStartTemplate
        End Get
        Set(value As JalraTor.Language.Text)
            _lsv_ShopStartTemplate = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the header of the match-code column. It is a plain String rather than a Text
    ''' object, so it carries only the caption and nothing else.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Vorlage Shop-Startseite - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_ShopStartTemplate_Matchcode As String
        Get
            ' Returns the column caption; an empty string is returned as empty, not replaced.
            Return _lsv_clm_ShopStartTemplate_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_ShopStartTemplate_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Delete-confirmation message for shop start templates. Like the right-of-withdrawal one, it
    ''' documents only #return# as a line-break placeholder.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Vorlage Shop-Startseite - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_ShopStartTemplate_Delete As String
        Get
            ' Returns the raw template with any #return# tokens intact.
            Return _msg_ShopStartTemplate_Delete
        End Get
        Set(value As String)
            _msg_ShopStartTemplate_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a start template that was already deleted. It documents #return#, #Zeit# and
    ''' #Benutzer#, the same three tokens as the matching right-of-withdrawal and support-info
    ''' messages.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Vorlage Shop-Startseite - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_ShopStartTemplate_Killed As String
        Get
            ' Returns the message with its tokens unexpanded.
            Return _msg_ShopStartTemplate_Killed
        End Get
        Set(value As String)
            _msg_ShopStartTemplate_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Duplicate-record message for start templates; only #return# is documented for it.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Vorlage Shop-Startseite - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_ShopStartTemplate_DoubleRecord As String
        Get
            ' Returns the stored string unchanged.
            Return _msg_ShopStartTemplate_DoubleRecord
        End Get
        Set(value As String)
            _msg_ShopStartTemplate_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Category "StandardBusinessConditions" starts the next group in the property grid. This
    ''' button caption uses TextType, like the other button entries in this class.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Allgemeine Geschäftsbedingung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_StandardBusinessConditions As JalraTor.Language.TextType
        Get
            ' Returns the stored TextType object itself, not a copy.
            Return _btn_StandardBusinessConditions
        End Get
        Set(value As JalraTor.Language.TextType)
            _btn_StandardBusinessConditions = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the headline label of the standard business conditions screen as a Text object.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_StandardBusinessConditions_Headline As Language.Text
        Get
            ' Returns the stored headline object.
            Return _lbl_StandardBusinessConditions_Headline
        End Get
        Set(value As Language.Text)
            _lbl_StandardBusinessConditions_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' From here, Register, Search and Selection again share a single listing-heading Description.
    ''' Editors must rely on the property names to tell them apart.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_StandardBusinessConditions_Headline_Register As Language.Text
        Get
            ' Returns the stored heading object.
            Return _lbl_StandardBusinessConditions_Headline_Register
        End Get
        Set(value As Language.Text)
            _lbl_StandardBusinessConditions_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Second of the three entries with the shared listing-heading help.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_StandardBusinessConditions_Headline_Search As Language.Text
        Get
            ' Returns the stored heading object unchanged.
            Return _lbl_StandardBusinessConditions_Headline_Search
        End Get
        Set(value As Language.Text)
            _lbl_StandardBusinessConditions_Headline_Search = value
        End Set
    End Property


    ''' <summary>
    ''' Third entry with the shared listing-heading help in this group.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_StandardBusinessConditions_Headline_Selection As Language.Text
        Get
            ' Returns the stored heading object.
            Return _lbl_StandardBusinessConditions_Headline_Selection
        End Get
        Set(value As Language.Text)
            _lbl_StandardBusinessConditions_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the label beside the match-code field of the standard business conditions screen.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_StandardBusinessConditions_Matchcode As Language.Text
        Get
            ' Returns the stored label object.
            Return _lbl_StandardBusinessConditions_Matchcode
        End Get
        Set(value As Language.Text)
            _lbl_StandardBusinessConditions_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The Description here reads the same as the Matchcode label above, so the property grid gives
    ''' this Text label the match-code help. The property name is what marks it as the label for the
    ''' conditions text.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_StandardBusinessConditions_Text As Language.Text
        Get
            ' Returns the stored label object unchanged.
            Return _lbl_StandardBusinessConditions_Text
        End Get
        Set(value As Language.Text)
            _lbl_StandardBusinessConditions_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Text box entry for the match code. It is a Text object rather than a String, so it can carry
    ''' more than a bare caption.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_StandardBusinessConditions_Matchcode As Language.Text
        Get
            ' Returns the stored text box object.
            Return _txt_StandardBusinessConditions_Matchcode
        End Get
        Set(value As Language.Text)
            _txt_StandardBusinessConditions_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Shares the Matchcode Description with the text box above; only the name marks it as the text
    ''' box for the conditions text.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_StandardBusinessConditions_Text As Language.Text
        Get
            ' Returns the stored text box object.
            Return _txt_StandardBusinessConditions_Text
        End Get
        Set(value As Language.Text)
            _txt_StandardBusinessConditions_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the list view text for the standard business conditions listing.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Allgemeine Geschäftsbedingung - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_StandardBusinessConditions As JalraTor.Language.Text
        Get
            ' Returns the stored list view object.
            Return _lsv_StandardBusinessConditions
        End Get
        Set(value As JalraTor.Language.Text)
            _lsv_StandardBusinessConditions = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the match-code column header as a plain String.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_StandardBusinessConditions_Matchcode As String
        Get
            ' Returns the column caption as stored.
            Return _lsv_clm_StandardBusinessConditions_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_StandardBusinessConditions_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Delete-confirmation message for a standard business condition; #return# is its only
    ''' documented placeholder.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Allgemeine Geschäftsbedingung - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_StandardBusinessConditions_Delete As String
        Get
            ' Returns the template without expanding #return#.
            Return _msg_StandardBusinessConditions_Delete
        End Get
        Set(value As String)
            _msg_StandardBusinessConditions_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Already-deleted message that documents #return#, #Zeit# for the deletion time and #Benutzer#
    ''' for the deleting user. All three are stored as literal tokens.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Allgemeine Geschäftsbedingung - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_StandardBusinessConditions_Killed As String
        Get
            ' Returns the message with its tokens still in place.
            Return _msg_StandardBusinessConditions_Killed
        End Get
        Set(value As String)
            _msg_StandardBusinessConditions_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Duplicate-record message; only #return# is documented for it.
    ''' </summary>
    <System.ComponentModel.Category("StandardBusinessConditions")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Allgemeine Geschäftsbedingung - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_StandardBusinessConditions_DoubleRecord As String
        Get
            ' Returns the stored string unchanged.
            Return _msg_StandardBusinessConditions_DoubleRecord
        End Get
        Set(value As String)
            _msg_StandardBusinessConditions_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Category "SupportInfo" begins the support-info group. Its members follow the same pattern as
    ''' the standard business conditions group: button, headings, match-code and text fields, list
    ''' view, column and three messages.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Support-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_SupportInfo As JalraTor.Language.TextType
        Get
            ' Returns the stored button text object.
            Return _btn_SupportInfo
        End Get
        Set(value As JalraTor.Language.TextType)
            _btn_SupportInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the headline label of the support-info screen.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_SupportInfo_Headline As Language.Text
        Get
            ' Returns the stored headline object.
            Return _lbl_SupportInfo_Headline
        End Get
        Set(value As Language.Text)
            _lbl_SupportInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Register, Search and Selection share one Description in this group too, so the grid help
    ''' cannot tell them apart.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_SupportInfo_Headline_Register As Language.Text
        Get
            ' Returns the stored heading object.
            Return _lbl_SupportInfo_Headline_Register
        End Get
        Set(value As Language.Text)
            _lbl_SupportInfo_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Second listing-heading entry with the shared help text.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_SupportInfo_Headline_Search As Language.Text
        Get
            ' Returns the stored heading object unchanged.
            Return _lbl_SupportInfo_Headline_Search
        End Get
        Set(value As Language.Text)
            _lbl_SupportInfo_Headline_Search = value
        End Set
    End Property


    ''' <summary>
    ''' Third listing-heading entry with the shared help text.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_SupportInfo_Headline_Selection As Language.Text
        Get
            ' Returns the stored heading object.
            Return _lbl_SupportInfo_Headline_Selection
        End Get
        Set(value As Language.Text)
            _lbl_SupportInfo_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the label for the support-info match code.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_SupportInfo_Matchcode As Language.Text
        Get
            ' Returns the stored label object.
            Return _lbl_SupportInfo_Matchcode
        End Get
        Set(value As Language.Text)
            _lbl_SupportInfo_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike its counterpart in the conditions group, this label has its own "Text" Description,
    ''' so the grid shows help that matches its name.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_SupportInfo_Text As Language.Text
        Get
            ' Returns the stored label object unchanged.
            Return _lbl_SupportInfo_Text
        End Get
        Set(value As Language.Text)
            _lbl_SupportInfo_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the support-info match-code text box as a Text object.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Support-Info - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_SupportInfo_Matchcode As Language.Text
        Get
            ' Returns the stored text box object.
            Return _txt_SupportInfo_Matchcode
        End Get
        Set(value As Language.Text)
            _txt_SupportInfo_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Text box for the support-info text, with its own matching Description.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Support-Info - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_SupportInfo_Text As Language.Text
        Get
            ' Returns the stored text box object.
            Return _txt_SupportInfo_Text
        End Get
        Set(value As Language.Text)
            _txt_SupportInfo_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the list view text for the support-info listing.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Support-Info - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_SupportInfo As JalraTor.Language.Text
        Get
            ' Returns the stored list view object.
            Return _lsv_SupportInfo
        End Get
        Set(value As JalraTor.Language.Text)
            _lsv_SupportInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the match-code column header, stored as a plain String.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Support-Info - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_SupportInfo_Matchcode As String
        Get
            ' Returns the column caption as stored.
            Return _lsv_clm_SupportInfo_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_SupportInfo_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Delete-confirmation message for support info; #return# is its only documented placeholder.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Support-Info - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_SupportInfo_Delete As String
        Get
            ' Returns the template with #return# unexpanded.
            Return _msg_SupportInfo_Delete
        End Get
        Set(value As String)
            _msg_SupportInfo_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Already-deleted message for support info. It documents #return#, #Zeit# and #Benutzer#,
    ''' stored as literal tokens.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Support-Info - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_SupportInfo_Killed As String
        Get
            ' Returns the message with its tokens intact.
            Return _msg_SupportInfo_Killed
        End Get
        Set(value As String)
            _msg_SupportInfo_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Duplicate-record message for support info; only #return# is documented for it.
    ''' </summary>
    <System.ComponentModel.Category("SupportInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Support-Info - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_SupportInfo_DoubleRecord As String
        Get
            ' Returns the stored string unchanged.
            Return _msg_SupportInfo_DoubleRecord
        End Get
        Set(value As String)
            _msg_SupportInfo_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Category "Text" opens the last group, which holds only the button and four headings.
    ''' </summary>
    <System.ComponentModel.Category("Text")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Texte' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Text As JalraTor.Language.TextType
        Get
            ' Returns the stored button text object itself.
            Return _btn_Text
        End Get
        Set(value As JalraTor.Language.TextType)
            _btn_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Provides the headline label of the texts screen.
    ''' </summary>
    <System.ComponentModel.Category("Text")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Text_Headline As Language.Text
        Get
            ' Returns the stored headline object.
            Return _lbl_Text_Headline
        End Get
        Set(value As Language.Text)
            _lbl_Text_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Register, Search and Selection in this group also share one listing-heading Description.
    ''' </summary>
    <System.ComponentModel.Category("Text")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Text_Headline_Register As Language.Text
        Get
            ' Returns the stored heading object.
            Return _lbl_Text_Headline_Register
        End Get
        Set(value As Language.Text)
            _lbl_Text_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Second listing-heading entry in the Text group.
    ''' </summary>
    <System.ComponentModel.Category("Text")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Text_Headline_Search As Language.Text
        Get
            ' Returns the stored heading object unchanged.
            Return _lbl_Text_Headline_Search
        End Get
        Set(value As Language.Text)
            _lbl_Text_Headline_Search = value
        End Set
    End Property


    ''' <summary>
    ''' Last property of the class; it shares the listing-heading help with Register and Search
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("Text")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Text_Headline_Selection As Language.Text
        Get
            ' Returns the stored heading object.
            Return _lbl_Text_Headline_Selection
        End Get
        Set(value As Language.Text)
            ' Stores the new heading object without any check, so Nothing is kept as given.
            _lbl_Text_Headline_Selection = value
        End Set
    End Property

#End Region

End Class
