Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties"

#Region "Ticket"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - IdKey' ein.
    ''' </summary>
    ''' <returns>Beschriftung des List-View-Columns</returns>
    ''' <remarks>Control: ListView --> Column -->(Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - IdKey' ein.")>
    Public Overridable Property lsv_clm_Ticket_IdKey As String
        Get
            ' The property is Overridable, so a derived class can return another caption without
            ' ever reading this field. Code that reads through the base type gets the override.
            Return _lsv_clm_Ticket_IdKey
        End Get
        Set(value As String)
            ' Nothing and empty strings are stored as given. No default caption is substituted
            ' here.
            _lsv_clm_Ticket_IdKey = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Ticket-Nummer' ein.
    ''' </summary>
    ''' <returns>Beschriftung des List-View-Columns</returns>
    ''' <remarks>Control: ListView --> Column -->(Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Ticket-Nummer' ein.")>
    Public Overridable Property lsv_clm_Ticket_Number As String
        Get
            ' The Category attribute, not the surrounding #Region, decides which property grid
            ' group shows this entry. Changing the category string moves the entry to another
            ' group, or to a new group if the name is not in use yet.
            Return _lsv_clm_Ticket_Number
        End Get
        Set(value As String)
            ' The property grid shows the Description attribute, not the XML summary. A change to
            ' the wording has to be made in both places to keep them alike.
            _lsv_clm_Ticket_Number = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    ''' <returns>Nachricht</returns>
    ''' <remarks>Control: MessageBox</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket - Löschen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    Public Overridable Property msg_Ticket_Delete As String
        Get
            ' Only #return# is named as a marker for this message. A line break typed directly
            ' into the grid is kept as well, because the value is stored without any processing.
            Return _msg_Ticket_Delete
        End Get
        Set(value As String)
            ' The Description above joins its two lines with vbNewLine. Attribute arguments must
            ' be constant expressions, and a concatenation of string constants with vbNewLine
            ' still is one, so more lines can be added the same way.
            _msg_Ticket_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    ''' <returns>Nachricht</returns>
    ''' <remarks>Control: MessageBox</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket - Bereits Gelöscht' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overridable Property msg_Ticket_Killed As String
        Get
            ' The message comes back exactly as entered. The #return#, #Zeit# and #Benutzer#
            ' markers from the description are not replaced here, so any marker the caller does
            ' not substitute appears literally in the message box.
            Return _msg_Ticket_Killed
        End Get
        Set(value As String)
            ' Nothing is checked on the way in. A text without #Zeit# or #Benutzer# is stored like
            ' any other, and the deletion time or the deleting user then has no place in the shown
            ' message.
            _msg_Ticket_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    ''' <returns>Nachricht</returns>
    ''' <remarks>Control: MessageBox</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket - Bereits Vorhanden' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    Public Overridable Property msg_Ticket_DoubleRecord As String
        Get
            ' Only #return# is listed for this duplicate-record message. A #Zeit# or #Benutzer#
            ' entered here gets no special meaning from this property and is returned as literal
            ' text.
            Return _msg_Ticket_DoubleRecord
        End Get
        Set(value As String)
            _msg_Ticket_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Ticket_SubText"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - Überschrift' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - Überschrift' ein.")>
    Public Overridable Property lbl_Ticket_SubText_Headline As Text
        Get
            ' With Content serialization visibility, the designer writes the members of the object
            ' this getter returns instead of handing a new object to the setter. Edits made that
            ' way only last if the getter keeps returning the same instance.
            Return _lbl_Ticket_SubText_Headline
        End Get
        Set(value As Text)
            ' Assigning here replaces the whole Text value. This is a different route from the
            ' designer's member-by-member writes described on the getter.
            _lbl_Ticket_SubText_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - 
    ''' Text erstellt (Startdatum und Zeit der Erstellung)' 
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - Text erstellt (Startdatum und Zeit der Erstellung)' ein.")>
    Public Overridable Property lbl_Ticket_SubText_Created As Text
        Get
            ' The description gives this label the meaning "start date and time of creation". The
            ' stored value is only the caption, not a date.
            Return _lbl_Ticket_SubText_Created
        End Get
        Set(value As Text)
            _lbl_Ticket_SubText_Created = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - 
    ''' Kennung wer den Text erstellt hat (Extern oder InHouse)'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - Kennung wer den Text erstellt hat (Extern oder InHouse)' ein.")>
    Public Overridable Property lbl_Ticket_SubText_Identifier As Text
        Get
            ' This label names the Extern/InHouse identifier. The two option captions are kept
            ' separately in the rad_, lsv_itm_ and des_ properties.
            Return _lbl_Ticket_SubText_Identifier
        End Get
        Set(value As Text)
            _lbl_Ticket_SubText_Identifier = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - 
    ''' Text (Beschreibung)'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - Text (Beschreibung)' ein.")>
    Public Overridable Property lbl_Ticket_SubText_Text As Text
        Get
            Return _lbl_Ticket_SubText_Text
        End Get
        Set(value As Text)
            _lbl_Ticket_SubText_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket - Text -
    ''' Anhänge'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - Anhänge' ein.")>
    Public Overridable Property lbl_Ticket_SubText_Documents As Text
        Get
            Return _lbl_Ticket_SubText_Documents
        End Get
        Set(value As Text)
            _lbl_Ticket_SubText_Documents = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - 
    ''' Erstellt-Datum'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - Erstellt-Datum' ein.")>
    Public Overridable Property txt_Ticket_SubText_CreatedDate As Text
        Get
            ' The prefix is txt_, but the summary describes a label caption for the creation date.
            ' The value is used only as a caption and is returned unchanged.
            Return _txt_Ticket_SubText_CreatedDate
        End Get
        Set(value As Text)
            _txt_Ticket_SubText_CreatedDate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - 
    ''' Erstellt-Zeit)'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Text - Erstellt-Zeit)' ein.")>
    Public Overridable Property txt_Ticket_SubText_CreatedTime As Text
        Get
            ' The Description above ends with a closing parenthesis. It is part of the string
            ' constant and shows in the property grid exactly as written.
            Return _txt_Ticket_SubText_CreatedTime
        End Get
        Set(value As Text)
            _txt_Ticket_SubText_CreatedTime = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ticket - Text - Titel' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Textfeldes</returns>
    ''' <remarks>Control: Text-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket - Text - Titel' ein.")>
    Public Overridable Property txt_Ticket_SubText_Text As Text
        Get
            Return _txt_Ticket_SubText_Text
        End Get
        Set(value As Text)
            _txt_Ticket_SubText_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Ticket - Text - erstellt von/für Extern' ein.
    ''' </summary>
    ''' <returns>Beschriftung des RadioButton</returns>
    ''' <remarks>Control: Radio-Control --> Text</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Ticket - Text - erstellt von/für Extern' ein.")>
    Public Overridable Property rad_Ticket_SubText_Identifier_Extern As Text
        Get
            ' Extern and Intern each have their own radio button caption. The two properties are
            ' independent, so nothing here stops both from holding the same text.
            Return _rad_Ticket_SubText_Identifier_Extern
        End Get
        Set(value As Text)
            _rad_Ticket_SubText_Identifier_Extern = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Ticket - Text - erstellt von/für Intern' ein.
    ''' </summary>
    ''' <returns>Beschriftung des RadioButton</returns>
    ''' <remarks>Control: Radio-Control --> Text</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Ticket - Text - erstellt von/für Intern' ein.")>
    Public Overridable Property rad_Ticket_SubText_Identifier_Intern As Text
        Get
            Return _rad_Ticket_SubText_Identifier_Intern
        End Get
        Set(value As Text)
            _rad_Ticket_SubText_Identifier_Intern = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text - Erstellt am' ein.
    ''' </summary>
    ''' <returns>Beschriftung des List-View-Columns</returns>
    ''' <remarks>Control: ListView --> Column -->(Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text - Erstellt am' ein.")>
    Public Overridable Property lsv_clm_Ticket_SubText_Created As String
        Get
            ' List-view column captions in this class are typed String, while labels, radio
            ' buttons, list items and menu entries use Text. Moving a caption from one kind to the
            ' other changes the property type as well as the name.
            Return _lsv_clm_Ticket_SubText_Created
        End Get
        Set(value As String)
            _lsv_clm_Ticket_SubText_Created = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text - Kennung (Extern oder InHouse)' ein.
    ''' </summary>
    ''' <returns>Beschriftung des List-View-Columns</returns>
    ''' <remarks>Control: ListView --> Column -->(Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text - Kennung (Extern oder InHouse)' ein.")>
    Public Overridable Property lsv_clm_Ticket_SubText_Identifier As String
        Get
            Return _lsv_clm_Ticket_SubText_Identifier
        End Get
        Set(value As String)
            _lsv_clm_Ticket_SubText_Identifier = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text - 
    ''' Beschreibung'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des List-View-Columns</returns>
    ''' <remarks>Control: ListView --> Column -->(Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text - Beschreibung' ein.")>
    Public Overridable Property lsv_clm_Ticket_SubText_Text As String
        Get
            Return _lsv_clm_Ticket_SubText_Text
        End Get
        Set(value As String)
            _lsv_clm_Ticket_SubText_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text -
    ''' Sende-Datum'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des List-View-Columns</returns>
    ''' <remarks>Control: ListView --> Column -->(Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text - Sende-Datum' ein.")>
    Public Overridable Property lsv_clm_Ticket_SubText_SendDate As String
        Get
            Return _lsv_clm_Ticket_SubText_SendDate
        End Get
        Set(value As String)
            _lsv_clm_Ticket_SubText_SendDate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text - Status' ein.
    ''' </summary>
    ''' <returns>Beschriftung des List-View-Columns</returns>
    ''' <remarks>Control: ListView --> Column -->(Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Text - Status' ein.")>
    Public Overridable Property lsv_clm_Ticket_SubText_Status As String
        Get
            Return _lsv_clm_Ticket_SubText_Status
        End Get
        Set(value As String)
            _lsv_clm_Ticket_SubText_Status = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des ListView-Item für 'Ticket - Text - Kennung - Extern' ein.
    ''' </summary>
    ''' <returns>Beschriftung des ListView-Item</returns>
    ''' <remarks>Control: ListView --> Item --> (Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'Ticket - Text - Kennung - Extern' ein.")>
    Public Overridable Property lsv_itm_Ticket_SubText_Identifier_Extern As Text
        Get
            ' The list item caption for Extern is separate from the radio button caption above.
            ' Changing one leaves the other unchanged.
            Return _lsv_itm_Ticket_SubText_Identifier_Extern
        End Get
        Set(value As Text)
            _lsv_itm_Ticket_SubText_Identifier_Extern = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des ListView-Item für 'Ticket - Text - Kennung - Intern' ein.
    ''' </summary>
    ''' <returns>Beschriftung des ListView-Item</returns>
    ''' <remarks>Control: ListView --> Item --> (Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'Ticket - Text - Kennung - Intern' ein.")>
    Public Overridable Property lsv_itm_Ticket_SubText_Identifier_Intern As Text
        Get
            Return _lsv_itm_Ticket_SubText_Identifier_Intern
        End Get
        Set(value As Text)
            _lsv_itm_Ticket_SubText_Identifier_Intern = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket - Text - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    ''' <returns>Nachricht</returns>
    ''' <remarks>Control: MessageBox</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket - Text - Löschen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    Public Overridable Property msg_Ticket_SubText_Delete As String
        Get
            Return _msg_Ticket_SubText_Delete
        End Get
        Set(value As String)
            _msg_Ticket_SubText_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket - Text - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    ''' <returns>Nachricht</returns>
    ''' <remarks>Control: MessageBox</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket - Text - Bereits Gelöscht' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overridable Property msg_Ticket_SubText_Killed As String
        Get
            ' Same marker rule as the ticket-level deletion message: #return#, #Zeit# and
            ' #Benutzer# stay in the returned text until the caller replaces them.
            Return _msg_Ticket_SubText_Killed
        End Get
        Set(value As String)
            ' The text is stored unchanged, whether or not it contains the markers the description
            ' promises.
            _msg_Ticket_SubText_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket - Text - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    ''' <returns>Nachricht</returns>
    ''' <remarks>Control: MessageBox</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket - Text - Bereits Vorhanden' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    Public Overridable Property msg_Ticket_SubText_DoubleRecord As String
        Get
            Return _msg_Ticket_SubText_DoubleRecord
        End Get
        Set(value As String)
            _msg_Ticket_SubText_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket - Text - Status - Neuer Ticket-Status wurde nicht vergeben' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    ''' <returns>Nachricht</returns>
    ''' <remarks>Control: MessageBox</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket - Text - Status - Neuer Ticket-Status wurde nicht vergeben' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    Public Overridable Property msg_Ticket_SubText_TempTicketStateIsEmpty As String
        Get
            ' Only #return# is listed for this message. The value is returned as stored, including
            ' Nothing if it was never set.
            Return _msg_Ticket_SubText_TempTicketStateIsEmpty
        End Get
        Set(value As String)
            _msg_Ticket_SubText_TempTicketStateIsEmpty = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Kontextmenüs 'Ticket - Text - Neu' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Kontextmenüs</returns>
    ''' <remarks>Control: Kontextmenü --> Item --> (Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Ticket - Text - Neu' ein.")>
    Public Overridable Property cmnu_Ticket_SubText_New As Text
        Get
            ' The context menu captions New, Edit, Delete and SendAgain are independent
            ' properties. Each one has to be set on its own.
            Return _cmnu_Ticket_SubText_New
        End Get
        Set(value As Text)
            _cmnu_Ticket_SubText_New = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Kontextmenüs 'Ticket - Text - Löschen' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Kontextmenüs</returns>
    ''' <remarks>Control: Kontextmenü --> Item --> (Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Ticket - Text - Löschen' ein.")>
    Public Overridable Property cmnu_Ticket_SubText_Edit As Text
        Get
            ' The property name says Edit, while the grid shows whatever the Description attribute
            ' above says. A user identifies this entry by that description.
            Return _cmnu_Ticket_SubText_Edit
        End Get
        Set(value As Text)
            _cmnu_Ticket_SubText_Edit = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Kontextmenüs 'Ticket - Text - Löschen' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Kontextmenüs</returns>
    ''' <remarks>Control: Kontextmenü --> Item --> (Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Ticket - Text - Löschen' ein.")>
    Public Overridable Property cmnu_Ticket_SubText_Delete As Text
        Get
            Return _cmnu_Ticket_SubText_Delete
        End Get
        Set(value As Text)
            _cmnu_Ticket_SubText_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Kontextmenüs 'Ticket - Text - Erneut senden' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Kontextmenüs</returns>
    ''' <remarks>Control: Kontextmenü --> Item --> (Property: Text)</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Ticket - Text - Erneut senden' ein.")>
    Public Overridable Property cmnu_Ticket_SubText_SendAgain As Text
        Get
            ' Only the menu caption is kept here. The value is stored and returned unchanged, like
            ' every caption in this class.
            Return _cmnu_Ticket_SubText_SendAgain
        End Get
        Set(value As Text)
            _cmnu_Ticket_SubText_SendAgain = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket - Text - Kennung - InHouse' ein.
    ''' </summary>
    ''' <returns>Nachricht</returns>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket - Text - Kennung - InHouse' ein.")>
    Public Overridable Property des_Ticket_SubText_Identifier_InHouse As String
        Get
            ' Unlike the Text-typed radio and list item captions for the same identifier, this
            ' entry is typed String. Code that swaps one for the other must handle the different
            ' types.
            Return _des_Ticket_SubText_Identifier_InHouse
        End Get
        Set(value As String)
            ' The value is stored unchanged. No marker list is given in the description, so any
            ' #…# text in it has no meaning assigned by this class.
            _des_Ticket_SubText_Identifier_InHouse = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket - Text - Kennung - Extern' ein.
    ''' </summary>
    ''' <returns>Nachricht</returns>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Ticket_SubText")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket - Text - Kennung - Extern' ein.")>
    Public Overridable Property des_Ticket_SubText_Identifier_Extern As String
        Get
            Return _des_Ticket_SubText_Identifier_Extern
        End Get
        Set(value As String)
            _des_Ticket_SubText_Identifier_Extern = value
        End Set
    End Property

#End Region

#Region "Workflow_Program_CustomerPortal"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - Mailvorlagen - Überschrift' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - Mailvorlagen - Überschrift' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_General_MailTemplate_Headline As Text
        Get
            ' Entries in this group sit under the Workflow_Program_CustomerPortal category. The
            ' "Voreinstellung - Allgemein" and "Voreinstellung - Ticket" sections exist only in
            ' the description text, not as separate grid groups.
            Return _lbl_Workflow_Program_CustomerPortal_General_MailTemplate_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_General_MailTemplate_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - 
    ''' Mailvorlagen - Passwort vergessen'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - Mailvorlagen - Passwort vergessen' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_General_MailTemplate_PasswordForgotten As Text
        Get
            Return _lbl_Workflow_Program_CustomerPortal_General_MailTemplate_PasswordForgotten
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_General_MailTemplate_PasswordForgotten = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - 
    ''' Adress-Anzeige'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - Adress-Anzeige' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_General_AddressShow As Text
        Get
            Return _lbl_Workflow_Program_CustomerPortal_General_AddressShow
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_General_AddressShow = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - 
    ''' Logo'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - Logo' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_General_Logo As Text
        Get
            Return _lbl_Workflow_Program_CustomerPortal_General_Logo
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_General_Logo = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - 
    ''' Hintergrundbild'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - Hintergrundbild' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_General_BackgroundImage As Text
        Get
            Return _lbl_Workflow_Program_CustomerPortal_General_BackgroundImage
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_General_BackgroundImage = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - 
    ''' URL'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Allgemein - URL' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_General_URL As Text
        Get
            Return _lbl_Workflow_Program_CustomerPortal_General_URL
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_General_URL = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Aktivierung des Ticket-Systems' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Aktivierung des Ticket-Systems' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_Activate As Text
        Get
            Return _lbl_Workflow_Program_CustomerPortal_Ticket_Activate
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_Ticket_Activate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Sende-Intervall' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Sende-Intervall' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_Interval As Text
        Get
            Return _lbl_Workflow_Program_CustomerPortal_Ticket_Interval
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_Ticket_Interval = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Sende-Intervall - 
    ''' Attribut Sekunden'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Sende-Intervall - Attribut Sekunden' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_IntervalAttribute As Text
        Get
            ' This caption belongs next to the send interval and, according to its description,
            ' names the seconds unit. The interval caption itself is the separate property above.
            Return _lbl_Workflow_Program_CustomerPortal_Ticket_IntervalAttribute
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_Ticket_IntervalAttribute = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - 
    ''' Ticket-Art - Überschrift'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Ticket-Art - Überschrift' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_Headline As Text
        Get
            Return _lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - 
    ''' Ticket-Art - Adress-Änderung'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Ticket-Art - Adress-Änderung' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_AddressChange As Text
        Get
            ' Each ticket-type caption under the headline is its own property, so adding a ticket
            ' type means adding a property here with the same attributes.
            Return _lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_AddressChange
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_AddressChange = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - 
    ''' Ticket-Art - Beleg-Reklamation'
    ''' ein.
    ''' </summary>
    ''' <returns>Beschriftung des Labels</returns>
    ''' <remarks>Control: Label-Control</remarks>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Ticket-Art - Beleg-Reklamation' ein.")>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_Claim_Document As Text
        Get
            ' The property name ends in Claim_Document for the "Beleg-Reklamation" caption.
            ' Designer-written code refers to this exact name, so renaming the property breaks
            ' that code.
            Return _lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_Claim_Document
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_Claim_Document = value
        End Set
    End Property

#End Region

#End Region

End Class
