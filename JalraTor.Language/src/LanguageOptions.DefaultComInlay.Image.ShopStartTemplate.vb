' Holds the user-visible captions and message templates for several screens: a producer
' additional-info dialog, an image list, a shop start page template list, default serial (COM)
' port settings and inward goods movement labels. Each entry is an overridable property with three
' attributes. Category puts it into a named group in a property grid. Description supplies German
' help text for that grid. DesignerSerializationVisibility.Content tells the Windows Forms
' designer to serialize the property's contents rather than a reference. Apart from one button
' caption with a guarded backing field, every member is an auto-property with no logic, so nothing
' here validates values or sets defaults, and each entry reads as Nothing until assigned.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Interface Language_KanBan"

#Region "Main_Producer_AdditionalInfo"

    ''' <summary>
    ''' Auto-property: it starts as Nothing and, unlike the button caption below, accepts Nothing on
    ''' assignment, so a caller can clear it again after setting it.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hersteller-Zusatzinformation - Sonstige Informationen' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Producer_AdditionalInfo_OtherInfo3 As Text

    ''' <summary>
    ''' Backing store for btn_Main_Producer_AdditionalInfo. Within this file it is written only by
    ''' that property's setter, so once a TextType has been stored it can be replaced but not
    ''' cleared back to Nothing through the property.
    ''' </summary>
    Private _btn_Main_Producer_AdditionalInfo As TextType

    ''' <summary>
    ''' The only property in this file with an explicit body. Because it is Overridable, a subclass
    ''' that overrides it replaces the Nothing guard as well, unless it calls MyBase.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Hersteller-Zusatz' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Producer_AdditionalInfo As TextType
        Get
            ' Returns the field unchanged. Before the first non-Nothing assignment this is
            ' Nothing, so a caller reading it early gets no caption and must handle that itself.
            Return _btn_Main_Producer_AdditionalInfo
        End Get
        Set(value As TextType)
            ' Nothing is dropped silently rather than stored. If caption A is assigned and then
            ' Nothing is assigned, A stays in place. No exception or other signal tells the caller
            ' that the second assignment was ignored.
            If value IsNot Nothing Then _btn_Main_Producer_AdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' A message template rather than a control caption, hence String. Its Description tells
    ''' translators that #return# marks a line break. This class stores the marker verbatim and
    ''' performs no substitution itself.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Hersteller-Zusatzinformation - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Producer_AdditionalInfo_Delete As String
#End Region

#Region "Image"

    ''' <summary>
    ''' Button captions in this file are all TextType: this one, btn_Main_Producer_AdditionalInfo
    ''' and the two ShopStartTemplate buttons. Labels, text boxes and list views use Text, while
    ''' list-view columns and messages are plain String.
    ''' </summary>
    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bilder' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Image As TextType

    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Image_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection headlines share an identical Description, so the grid's
    ''' help text alone does not tell them apart; only the name suffix does. The three
    ''' ShopStartTemplate headlines below repeat the same pattern.
    ''' </summary>
    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Image_Headline_Register As Text

    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Image_Headline_Search As Text

    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Image_Headline_Selection As Text

    ''' <summary>
    ''' The matchcode has two separate entries, a label caption here and a text-box caption next, so
    ''' changing one leaves the other untouched.
    ''' </summary>
    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Image_Matchcode As Text

    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Bilder - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Image_Matchcode As Text

    ''' <summary>
    ''' The list view's caption is typed Text, while its matchcode column header on the next
    ''' property is a plain String, so code that reads both handles two different types.
    ''' </summary>
    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Bilder - Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Image As Text

    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Bilder - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Image_Matchcode As String

    ''' <summary>
    ''' Confirmation text for deleting an image. Only #return# is advertised as a placeholder here,
    ''' unlike msg_Image_Killed, which also lists #Zeit# and #Benutzer#.
    ''' </summary>
    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Bilder - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Image_Delete As String

    ''' <summary>
    ''' Message for a record that is already deleted. Per its Description, the template may contain
    ''' #Zeit# for the deletion date and time and #Benutzer# for the deleting user, in addition to
    ''' #return#. The markers are plain text inside the string, and nothing here checks that they
    ''' are present, so a value such as "Gelöscht am #Zeit#" without #Benutzer# is stored just the
    ''' same.
    ''' </summary>
    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Bilder - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Image_Killed As String

    ''' <summary>
    ''' Duplicate-record message; like the delete message, it advertises only #return#.
    ''' </summary>
    <System.ComponentModel.Category("Image"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Bilder - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Image_DoubleRecord As String
#End Region

#Region "ShopStartTemplate"

    ''' <summary>
    ''' This region mirrors the Image region with three differences: it has no matchcode label or
    ''' text box, it adds a preview button and a preview info label, and it keeps a matchcode
    ''' list-view column.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Vorlage Shop-Startseite' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ShopStartTemplate As TextType

    ''' <summary>
    ''' Second button caption in this region; like the others, it is TextType and has no guarded
    ''' setter, so it can be set back to Nothing.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Vorschau' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ShopStartTemplate_ShowPreview As TextType

    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Vorlage Shop-Startseite - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ShopStartTemplate_Headline As Text

    ''' <summary>
    ''' Shares its Description with the Search and Selection headlines that follow, mirroring the
    ''' three Image headlines.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Vorlage Shop-Startseite - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ShopStartTemplate_Headline_Register As Text

    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Vorlage Shop-Startseite - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ShopStartTemplate_Headline_Search As Text

    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Vorlage Shop-Startseite - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ShopStartTemplate_Headline_Selection As Text

    ''' <summary>
    ''' The only label in this region that is not a headline; it is a separate Text entry,
    ''' independent of the preview button's TextType caption.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Info-Labels für die Startseitenvorschau"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ShopStartTemplate_PreviewInfo As Text

    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Vorlage Shop-Startseite - Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_ShopStartTemplate As Text

    ''' <summary>
    ''' Matchcode column header for the template list, typed String like every lsv_clm_ entry in
    ''' this class.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Vorlage Shop-Startseite - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ShopStartTemplate_Matchcode As String

    ''' <summary>
    ''' The delete, already-deleted and duplicate messages in this region correspond one to one with
    ''' their Image counterparts and carry the same placeholder lists in their Descriptions.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Vorlage Shop-Startseite - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ShopStartTemplate_Delete As String

    ''' <summary>
    ''' As with msg_Image_Killed, the Description allows #Zeit# and #Benutzer# alongside #return#;
    ''' the text is stored as given, with no check of which markers it contains.
    ''' </summary>
    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Vorlage Shop-Startseite - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ShopStartTemplate_Killed As String

    <System.ComponentModel.Category("ShopStartTemplate"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Vorlage Shop-Startseite - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ShopStartTemplate_DoubleRecord As String
#End Region

#Region "DefaultComInlay"

    ''' <summary>
    ''' This region holds captions for default serial port settings: port name, baud rate,
    ''' handshake, data bits, parity and stop bits. Each setting has both a label entry and a
    ''' text-box entry, and search headlines and list-view columns are added for some of them.
    ''' </summary>
    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_Headline As Text

    ''' <summary>
    ''' Search headlines exist only for handshake, stop bits and parity; port name, baud rate and
    ''' data bits have none, and the same three settings are the only ones with list-view columns.
    ''' </summary>
    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - Suche - Handshake - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_Handshake_Search_Headline As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - Suche - StopBits - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_StopBits_Search_Headline As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - Suche - Parity - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_Parity_Search_Headline As Text

    ''' <summary>
    ''' The label captions follow the order port name, baud rate, handshake, data bits, parity, stop
    ''' bits, and the text-box entries further down repeat that order.
    ''' </summary>
    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - Portname' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_Portname As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - Baudrate' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_Baudrate As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - Handshake' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_Handshake As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - Databits' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_Databits As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - Parität' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_Parity As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung COM - StopBits' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DefaultComInlay_StopBits As Text

    ''' <summary>
    ''' These three column headers carry Category "Process" rather than "DefaultComInlay", so a
    ''' property grid lists them in the Process group, apart from the rest of this region. The
    ''' attribute affects only that grouping, not the property names or types.
    ''' </summary>
    <System.ComponentModel.Category("Process"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Voreinstellung COM - Handshake' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DefaultComInlay_Handshake As String

    <System.ComponentModel.Category("Process"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Voreinstellung COM - Parity' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DefaultComInlay_Parity As String

    <System.ComponentModel.Category("Process"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Voreinstellung COM - StopBits' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DefaultComInlay_StopBits As String

    ''' <summary>
    ''' Text-box captions use Text, like the labels; each one pairs by suffix with an
    ''' lbl_DefaultComInlay_ entry above, for example txt_DefaultComInlay_Baudrate with
    ''' lbl_DefaultComInlay_Baudrate.
    ''' </summary>
    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung COM - Portname' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultComInlay_Portname As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung COM - Baudrate' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultComInlay_Baudrate As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung COM - Handshake' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultComInlay_Handshake As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung COM - Data-Bits' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultComInlay_Databits As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung COM - Parität' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultComInlay_Parity As Text

    <System.ComponentModel.Category("DefaultComInlay"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Voreinstellung COM - Stop-Bits' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DefaultComInlay_StopBits As Text
#End Region

#Region "InwardGoodsMovement"

    ''' <summary>
    ''' This region holds only two Text label entries, with no buttons, text boxes, list views or
    ''' messages.
    ''' </summary>
    <System.ComponentModel.Category("InwardGoodsMovement"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement As Text

    ''' <summary>
    ''' Headline counterpart of lbl_InwardGoodsMovement. The two are independent auto-properties, so
    ''' assigning one leaves the other Nothing until it is set.
    ''' </summary>
    <System.ComponentModel.Category("InwardGoodsMovement"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Headline As Text
#End Region

#End Region

End Class
