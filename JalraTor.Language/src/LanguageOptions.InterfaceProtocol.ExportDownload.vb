' Holds the caption and message texts for a protocol list with its context menus, filters and
' delete messages, for an export-download dialog, and for a main status panel, as properties of
' the partial LanguageOptions class. Each property reads and writes a private field named after it
' with a leading underscore, with no validation, defaulting or change notification, so callers
' read back exactly what was last assigned. The System.ComponentModel attributes imported here
' group the properties by Category, give German help text through Description for a property grid,
' and mark each one for content serialization. Every property is Overridable, so a derived class
' can supply its own texts for any entry.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "ListViewColumns"

#Region "InterfaceProtocol"

    ''' <summary>
    ''' The protocol list column headers are plain String, while the menu, checkbox and radio
    ''' entries further down use Text. Changing a type here changes what callers receive and what
    ''' the designer serializes. The category "InterfaceProtocol" puts these columns in one
    ''' property-grid group with the menus, checkboxes and messages, although the regions keep them
    ''' apart.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Umsatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Sales As String
        Get
            ' Returns the field unchanged. There is no fallback to another language or to a
            ' built-in caption, so an unassigned or cleared value reaches the list column exactly
            ' as stored.
            Return _lsv_clm_InterfaceProtocol_Sales
        End Get
        Set(value As String)
            ' Any value is accepted, including Nothing or an empty string, and it replaces the
            ' previous caption at once. No event is raised, so nothing is notified when a caption
            ' changes at run time.
            _lsv_clm_InterfaceProtocol_Sales = value
        End Set
    End Property
    ''' <summary>
    ''' The sales and provision column headers are independent fields. Renaming one property does
    ''' not affect the other, but it does change the property-grid entry and any serialized data
    ''' keyed by that property name.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Provision As String
        Get
            Return _lsv_clm_InterfaceProtocol_Provision
        End Get
        Set(value As String)
            _lsv_clm_InterfaceProtocol_Provision = value
        End Set
    End Property
    ''' <summary>
    ''' The Server_* headers form one group whose Description texts all say 'Serverinfo'. Each has
    ''' its own field, so the customer and distributor ID columns can carry different captions even
    ''' though their property shapes are identical.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Serverinfo - Kunden-ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Server_CustomerID As String
        Get
            Return _lsv_clm_InterfaceProtocol_Server_CustomerID
        End Get
        Set(value As String)
            _lsv_clm_InterfaceProtocol_Server_CustomerID = value
        End Set
    End Property
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Serverinfo - Lieferant-ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Server_DistributorID As String
        Get
            Return _lsv_clm_InterfaceProtocol_Server_DistributorID
        End Get
        Set(value As String)
            _lsv_clm_InterfaceProtocol_Server_DistributorID = value
        End Set
    End Property
    ''' <summary>
    ''' The Description calls this column 'Merkmal-ID', which does not echo the property name
    ''' DocumentNoteID. Code that looks for this caption must use the property name, because only
    ''' the help text in the grid uses the other wording.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Serverinfo - Merkmal-ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Server_DocumentNoteID As String
        Get
            Return _lsv_clm_InterfaceProtocol_Server_DocumentNoteID
        End Get
        Set(value As String)
            _lsv_clm_InterfaceProtocol_Server_DocumentNoteID = value
        End Set
    End Property
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Serverinfo - Status' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Server_State As String
        Get
            Return _lsv_clm_InterfaceProtocol_Server_State
        End Get
        Set(value As String)
            _lsv_clm_InterfaceProtocol_Server_State = value
        End Set
    End Property
    ''' <summary>
    ''' The Description says 'Bearbeitet am' for Processed, and SetOn below says 'Eingestellt am'.
    ''' These are two separate date-column captions, so swapping the properties would swap the
    ''' headers the list shows.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Serverinfo - Bearbeitet am' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Server_Processed As String
        Get
            Return _lsv_clm_InterfaceProtocol_Server_Processed
        End Get
        Set(value As String)
            _lsv_clm_InterfaceProtocol_Server_Processed = value
        End Set
    End Property
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Serverinfo - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Server_Info As String
        Get
            Return _lsv_clm_InterfaceProtocol_Server_Info
        End Get
        Set(value As String)
            _lsv_clm_InterfaceProtocol_Server_Info = value
        End Set
    End Property

    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Serverinfo - Eingestellt am' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Server_SetOn As String
        Get
            Return _lsv_clm_InterfaceProtocol_Server_SetOn
        End Get
        Set(value As String)
            _lsv_clm_InterfaceProtocol_Server_SetOn = value
        End Set
    End Property
    ''' <summary>
    ''' The Description says 'Eingestellt von' for EmployedBy. The caption is looked up by property
    ''' name, so the wording of the help text has no effect at run time.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Serverinfo - Eingestellt von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InterfaceProtocol_Server_EmployedBy As String
        Get
            Return _lsv_clm_InterfaceProtocol_Server_EmployedBy
        End Get
        Set(value As String)
            _lsv_clm_InterfaceProtocol_Server_EmployedBy = value
        End Set
    End Property
#End Region

#End Region

#Region "ContextMenus"
    ''' <summary>
    ''' The context-menu captions are typed Text rather than String. With
    ''' DesignerSerializationVisibility.Content, the designer serializer writes out the contents of
    ''' the Text value instead of assigning a new object to the property. Their category stays
    ''' "InterfaceProtocol", so in the property grid they sit beside the list columns.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung für das Context-Menü 'Protokoll-Schnittstelle - Kunde im Hauptfenster aufrufen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_InterfaceProtocol_GotoCustomer As Text
        Get
            ' Hands out the stored Text value as it is. Whatever members Text exposes are read
            ' from this one field, so every caller of this menu entry sees the same value.
            Return _mnu_InterfaceProtocol_GotoCustomer
        End Get
        Set(value As Text)
            _mnu_InterfaceProtocol_GotoCustomer = value
        End Set
    End Property
    ''' <summary>
    ''' Two different captions exist for removing an entry from the black list: this one alone, and
    ''' the next one, which also sends the mail again. A menu that offers both actions needs both
    ''' properties set.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung für das Context-Menü 'Protokoll-Schnittstelle - Eintrag aus der Black-List löschen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_InterfaceProtocol_mnuDelFromBlackList As Text
        Get
            Return _mnu_InterfaceProtocol_mnuDelFromBlackList
        End Get
        Set(value As Text)
            _mnu_InterfaceProtocol_mnuDelFromBlackList = value
        End Set
    End Property
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung für das Context-Menü 'Protokoll-Schnittstelle - Eintrag aus der Black-List löschen und Mail erneut senden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_InterfaceProtocol_mnuDelFromBlackListAndSendAgain As Text
        Get
            Return _mnu_InterfaceProtocol_mnuDelFromBlackListAndSendAgain
        End Get
        Set(value As Text)
            _mnu_InterfaceProtocol_mnuDelFromBlackListAndSendAgain = value
        End Set
    End Property
    ''' <summary>
    ''' The send-again caption is separate from the delete-and-send-again caption above, so one can
    ''' change without the other.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung für das Context-Menü 'Protokoll-Schnittstelle - Mail erneut senden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_InterfaceProtocol_mnuSendAgain As Text
        Get
            Return _mnu_InterfaceProtocol_mnuSendAgain
        End Get
        Set(value As Text)
            _mnu_InterfaceProtocol_mnuSendAgain = value
        End Set
    End Property
    ''' <summary>
    ''' Disable and the following Enable are independent captions of the same type. Nothing here
    ''' makes sure that both are set, so a menu toggling between them reads two unrelated fields.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung für das Context-Menü 'Protokoll-Schnittstelle - Mail deaktivieren' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_InterfaceProtocol_Disable As Text
        Get
            Return _mnu_InterfaceProtocol_Disable
        End Get
        Set(value As Text)
            _mnu_InterfaceProtocol_Disable = value
        End Set
    End Property
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung für das Context-Menü 'Protokoll-Schnittstelle - Mail aktivieren' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_InterfaceProtocol_Enable As Text
        Get
            Return _mnu_InterfaceProtocol_Enable
        End Get
        Set(value As Text)
            _mnu_InterfaceProtocol_Enable = value
        End Set
    End Property
    ''' <summary>
    ''' Setting an entry on the black list has its own caption, distinct from the two removal
    ''' captions above. Four of the seven menu properties in this region concern the black list or
    ''' sending the mail again.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung für das Context-Menü 'Protokoll-Schnittstelle - Eintrag auf Black-List setzen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_InterfaceProtocol_mnuSetToBlackList As Text
        Get
            Return _mnu_InterfaceProtocol_mnuSetToBlackList
        End Get
        Set(value As Text)
            _mnu_InterfaceProtocol_mnuSetToBlackList = value
        End Set
    End Property
#End Region

#Region "Checkbox"

    ''' <summary>
    ''' The three import-result filter captions (no error, error, skipped) are Text, like the menus,
    ''' and stay in the "InterfaceProtocol" category. Each is stored on its own, so captions can be
    ''' changed singly.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Protokoll-Schnittstelle - Import - ohne Fehler' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_InterfaceProtocol_NoError As Text
        Get
            Return _chk_InterfaceProtocol_NoError
        End Get
        Set(value As Text)
            _chk_InterfaceProtocol_NoError = value
        End Set
    End Property
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Protokoll-Schnittstelle - Import - mit Fehler' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_InterfaceProtocol_Error As Text
        Get
            Return _chk_InterfaceProtocol_Error
        End Get
        Set(value As Text)
            _chk_InterfaceProtocol_Error = value
        End Set
    End Property
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Protokoll-Schnittstelle - Import - Übersprungen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_InterfaceProtocol_Skip As Text
        Get
            Return _chk_InterfaceProtocol_Skip
        End Get
        Set(value As Text)
            _chk_InterfaceProtocol_Skip = value
        End Set
    End Property

    ''' <summary>
    ''' The radio-button captions sit in the Checkbox region but use the same Text type and
    ''' category. Yes and No are separate fields, and neither is derived from the other.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Protokoll-Schnittstelle - Import - Durchgeführt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_InterfaceProtocol_Import_Yes As Text
        Get
            Return _rad_InterfaceProtocol_Import_Yes
        End Get
        Set(value As Text)
            _rad_InterfaceProtocol_Import_Yes = value
        End Set
    End Property

    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Protokoll-Schnittstelle - Import - Nicht Durchgeführt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_InterfaceProtocol_Import_No As Text
        Get
            Return _rad_InterfaceProtocol_Import_No
        End Get
        Set(value As Text)
            _rad_InterfaceProtocol_Import_No = value
        End Set
    End Property
#End Region

#Region "Messages"

    ''' <summary>
    ''' The Description is built with &amp; and vbNewLine. This is allowed in an attribute because
    ''' both sides are constants. It documents #return# as the line-break placeholder and #ds# as
    ''' the record-count placeholder. The stored message keeps them verbatim, because neither the
    ''' getter nor the setter replaces anything.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Nachricht für 'Protokoll-Schnittstelle - Löschen' ein." & vbNewLine &
                                               "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_InterfaceProtocol_Delete As String
        Get
            ' Returns the template with its placeholders untouched. A stored text containing
            ' '#ds#' comes back containing '#ds#', and the count is only filled in if a caller
            ' replaces that token.
            Return _msg_InterfaceProtocol_Delete
        End Get
        Set(value As String)
            _msg_InterfaceProtocol_Delete = value
        End Set
    End Property
    ''' <summary>
    ''' For the error message the Description lists only #return#, unlike the delete prompt and the
    ''' OK message, which also list #ds#.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Nachricht für 'Protokoll-Schnittstelle - Löschen - Fehler' ein." & vbNewLine &
                                               "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_InterfaceProtocol_DeleteError As String
        Get
            Return _msg_InterfaceProtocol_DeleteError
        End Get
        Set(value As String)
            _msg_InterfaceProtocol_DeleteError = value
        End Set
    End Property
    ''' <summary>
    ''' The success message documents the same two placeholders as the delete prompt, so both are
    ''' templates that still need their tokens replaced before display.
    ''' </summary>
    <Category("InterfaceProtocol")>
    <Description("Hier geben Sie die Nachricht für 'Protokoll-Schnittstelle - Löschen - OK' ein." & vbNewLine &
                                               "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_InterfaceProtocol_DeleteOK As String
        Get
            Return _msg_InterfaceProtocol_DeleteOK
        End Get
        Set(value As String)
            _msg_InterfaceProtocol_DeleteOK = value
        End Set
    End Property

#End Region

#Region "Dialog ExportDownload"

#Region "Button"

    ''' <summary>
    ''' The export-download buttons use a third type, TextType, unlike the Text labels and String
    ''' columns in the same dialog. The Description calls this button 'Mail aktualisieren' although
    ''' the property sits in the "ExportDownload" category.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Mail aktualisieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ExportDownload_Refresh As TextType
        Get
            ' Returns the stored TextType value directly. Content serialization again means the
            ' designer writes the members of this value rather than replacing it.
            Return _btn_ExportDownload_Refresh
        End Get
        Set(value As TextType)
            _btn_ExportDownload_Refresh = value
        End Set
    End Property

    ''' <summary>
    ''' The start button's caption is independent of the refresh caption. Both are needed for the
    ''' two buttons to show distinct texts.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Mail - ausgewählten Vorgang starten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ExportDownload_Start As TextType
        Get
            Return _btn_ExportDownload_Start
        End Get
        Set(value As TextType)
            _btn_ExportDownload_Start = value
        End Set
    End Property

#End Region

#Region "Label"

    ''' <summary>
    ''' The dialog labels are Text values in the "ExportDownload" category, so in the property grid
    ''' they appear apart from the protocol entries.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Export-Download - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ExportDownload_Headline As Text
        Get
            Return _lbl_ExportDownload_Headline
        End Get
        Set(value As Text)
            _lbl_ExportDownload_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The date-range filter uses three label captions: this group heading, then the start label
    ''' and the end label. Each is a separate field, so the heading does not supply the start or end
    ''' text.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Export-Download - Filter - Zeitraum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ExportDownload_Selection_DateRange As Text
        Get
            Return _lbl_ExportDownload_Selection_DateRange
        End Get
        Set(value As Text)
            _lbl_ExportDownload_Selection_DateRange = value
        End Set
    End Property

    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Export-Download - Filter - Zeitraum Von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ExportDownload_Selection_DateRangeStart As Text
        Get
            Return _lbl_ExportDownload_Selection_DateRangeStart
        End Get
        Set(value As Text)
            _lbl_ExportDownload_Selection_DateRangeStart = value
        End Set
    End Property

    ''' <summary>
    ''' The end-of-range label is the counterpart of the start label above. Both are read from their
    ''' own fields, with no shared formatting.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Export-Download - Filter - Zeitraum Bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ExportDownload_Selection_DateRangeEnd As Text
        Get
            Return _lbl_ExportDownload_Selection_DateRangeEnd
        End Get
        Set(value As Text)
            _lbl_ExportDownload_Selection_DateRangeEnd = value
        End Set
    End Property

    ''' <summary>
    ''' The label Info and the text box Info below are two distinct properties with separate fields,
    ''' so setting one leaves the other as it was.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Export-Download - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ExportDownload_Info As Text
        Get
            Return _lbl_ExportDownload_Info
        End Get
        Set(value As Text)
            _lbl_ExportDownload_Info = value
        End Set
    End Property

#End Region

#Region "Textboxes"

    ''' <summary>
    ''' The text-box caption uses the same Text type as the labels but belongs to its own region.
    ''' Its Description speaks of the text field's caption, not of its content.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Export-Download - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ExportDownload_Info As Text
        Get
            Return _txt_ExportDownload_Info
        End Get
        Set(value As Text)
            _txt_ExportDownload_Info = value
        End Set
    End Property

#End Region

#Region "ListViewColumn"

    ''' <summary>
    ''' The export list column headers are plain String, like the protocol list columns, and the
    ''' "ExportDownload" category keeps them in one group in the property grid.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Export-Bezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_ExportDescription As String
        Get
            Return _lsv_clm_ExportDownload_ExportDescription
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_ExportDescription = value
        End Set
    End Property

    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Export-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_ExportType As String
        Get
            Return _lsv_clm_ExportDownload_ExportType
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_ExportType = value
        End Set
    End Property
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Periodisch ausführen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_ExportPeriod As String
        Get
            Return _lsv_clm_ExportDownload_ExportPeriod
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_ExportPeriod = value
        End Set
    End Property
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Status-Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_StatusInfo As String
        Get
            Return _lsv_clm_ExportDownload_StatusInfo
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_StatusInfo = value
        End Set
    End Property
    ''' <summary>
    ''' The '(%)' appears only in the Description. The property holds just the header text, so the
    ''' header shows whatever string is stored, with or without a percent sign.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Status (%)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_Status As String
        Get
            Return _lsv_clm_ExportDownload_Status
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_Status = value
        End Set
    End Property
    ''' <summary>
    ''' The last-update column is separate from the status and status-info columns, so the list can
    ''' show three distinct status headers.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Status - zuletzt aktualisiert' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_StatusLastUpdate As String
        Get
            Return _lsv_clm_ExportDownload_StatusLastUpdate
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_StatusLastUpdate = value
        End Set
    End Property

    ''' <summary>
    ''' Execute and ExecuteOn are two separate headers, one per column; neither is built from the
    ''' other.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Ausgeführt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_Execute As String
        Get
            Return _lsv_clm_ExportDownload_Execute
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_Execute = value
        End Set
    End Property
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Ausgeführt am' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_ExecuteOn As String
        Get
            Return _lsv_clm_ExportDownload_ExecuteOn
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_ExecuteOn = value
        End Set
    End Property
    ''' <summary>
    ''' Error and ErrorText are two separate column headers backed by separate fields.
    ''' </summary>
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Fehler' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_Error As String
        Get
            Return _lsv_clm_ExportDownload_Error
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_Error = value
        End Set
    End Property
    <Category("ExportDownload")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Export-Download - Fehlertext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ExportDownload_ErrorText As String
        Get
            Return _lsv_clm_ExportDownload_ErrorText
        End Get
        Set(value As String)
            _lsv_clm_ExportDownload_ErrorText = value
        End Set
    End Property

#End Region

#End Region

#Region "Haupt - Sub-Haupt - Status"

#Region "Button"

    ''' <summary>
    ''' The main status panel uses its own category, "Main_SubMainStatus", and its button is a
    ''' TextType like the export-download buttons.
    ''' </summary>
    <Category("Main_SubMainStatus")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Status' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_SubMainStatus As TextType
        Get
            Return _btn_Main_SubMainStatus
        End Get
        Set(value As TextType)
            _btn_Main_SubMainStatus = value
        End Set
    End Property

#End Region

#Region "Label"

    ''' <summary>
    ''' The headline label and the name label below are separate Text fields. The Description for
    ''' the name label reads just 'Haupt - Status', which differs from the headline only by the
    ''' missing 'Überschrift'.
    ''' </summary>
    <Category("Main_SubMainStatus")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Status - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_SubMainStatus_Headline As Text
        Get
            Return _lbl_Main_SubMainStatus_Headline
        End Get
        Set(value As Text)
            _lbl_Main_SubMainStatus_Headline = value
        End Set
    End Property
    <Category("Main_SubMainStatus")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Status' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_SubMainStatus_Name As Text
        Get
            ' Returns the stored Text unchanged. The ListViewColumns region that follows declares
            ' no members, so these two labels and the button are the only texts defined for this
            ' panel.
            Return _lbl_Main_SubMainStatus_Name
        End Get
        Set(value As Text)
            _lbl_Main_SubMainStatus_Name = value
        End Set
    End Property

#End Region

#Region "ListViewColumns"

#End Region

#End Region

End Class
