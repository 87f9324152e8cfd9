Partial Public Class LanguageOptions
    Implements Language.iLanguage_KanBan
#Region "Mail Protocol"

#Region "Liste"


    ''' <summary>
    ''' Every entry here has the same shape. Category picks the group it appears under in a
    ''' PropertyGrid, and Description is the help text shown to the person editing or
    ''' translating it. The getter and setter only pass the value through to the backing field,
    ''' without any check. Changing a Description changes only that help text, never the caption
    ''' itself. All entries are Overridable, so a derived class can replace single texts and
    ''' inherit the rest.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mail Protokoll - Vorlagen - Anzahl der Empfänger' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MailProtocol_Depot_AddressCount() As String
        Get
            ' The getter adds no fallback text, so whatever the field holds, Nothing included, is
            ' handed to the caller as the column caption.
            Return _lsv_clm_MailProtocol_Depot_AddressCount
        End Get
        Set(ByVal value As String)
            ' An empty string is kept as an empty caption. It is not turned into Nothing or into a
            ' default text, so a blank entry in the grid stays blank.
            _lsv_clm_MailProtocol_Depot_AddressCount = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption for the name column of the address list in the mail protocol. It shares
    ''' the MailProtocol category with the recipient-count column above, so the grid lists all
    ''' column captions of this area together.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mail Protokoll - Adressen - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MailProtocol_Address_Name() As String
        Get
            ' The value is returned exactly as stored. Any shortening to fit a narrow column has
            ' to happen where the caption is used.
            Return _lsv_clm_MailProtocol_Address_Name
        End Get
        Set(ByVal value As String)
            _lsv_clm_MailProtocol_Address_Name = value
        End Set
    End Property


    ''' <summary>
    ''' This is the column caption for the recipient's e-mail address. It holds only the header
    ''' text, not the addresses shown in the rows.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mail Protokoll - Adressen - E-Mail Adresse' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MailProtocol_Address_EMailAddress() As String
        Get
            Return _lsv_clm_MailProtocol_Address_EMailAddress
        End Get
        Set(ByVal value As String)
            ' Assigning here replaces the previous caption completely. No earlier value is kept
            ' for undo.
            _lsv_clm_MailProtocol_Address_EMailAddress = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption for the column that shows when a mail was sent. It holds the header text
    ''' only; the date values and their formatting are not kept in this property.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mail Protokoll - Adressen - Gesendet am' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MailProtocol_Address_TransmittedDate() As String
        Get
            Return _lsv_clm_MailProtocol_Address_TransmittedDate
        End Get
        Set(ByVal value As String)
            ' A new value overwrites the old one at once. Every later read gets the new header
            ' text.
            _lsv_clm_MailProtocol_Address_TransmittedDate = value
        End Set
    End Property


    ''' <summary>
    ''' This is the column caption for the send status of each address. The status values themselves
    ''' are not translated through this entry.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mail Protokoll - Adressen - Status' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MailProtocol_Address_TransmittedState() As String
        Get
            Return _lsv_clm_MailProtocol_Address_TransmittedState
        End Get
        Set(ByVal value As String)
            ' The stored value is taken over unchanged, with no check against the other column
            ' captions for duplicates.
            _lsv_clm_MailProtocol_Address_TransmittedState = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption for the column that holds the error text of a failed send. The error
    ''' messages in the rows are not part of this entry.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mail Protokoll - Adressen - Fehlertext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MailProtocol_Address_ErrorMessage() As String
        Get
            Return _lsv_clm_MailProtocol_Address_ErrorMessage
        End Get
        Set(ByVal value As String)
            ' The header text is stored as given. A caption longer than the column is not cut off
            ' here.
            _lsv_clm_MailProtocol_Address_ErrorMessage = value
        End Set
    End Property

#End Region
#Region "Context-Menü"

    ''' <summary>
    ''' Text-typed captions carry DesignerSerializationVisibility.Content, so a designer
    ''' serializer writes the members of the object the getter returns instead of assigning a
    ''' new object. For that to work, the getter has to hand back an existing object. This
    ''' setter has no Nothing guard, so assigning Nothing makes the getter return Nothing
    ''' afterwards.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Mail Protokoll - Kunde im Hauptfenster aufrufen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MailProtocol_GotoCustomer() As Text
        Get
            ' The menu caption is read back as a Text object rather than a String. A caller reads
            ' the Text's own members to get the shown caption.
            Return _mnu_MailProtocol_GotoCustomer
        End Get
        Set(ByVal value As Text)
            ' Whatever Text object is passed in becomes the menu caption. A later assignment
            ' replaces it as a whole.
            _mnu_MailProtocol_GotoCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is for the menu entry that removes an address from the black list. The reverse
    ''' action has its own entry, mnu_MailProtocol_mnuSetToBlackList, further down.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Mail Protokoll - Eintrag aus der Black-List löschen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MailProtocol_mnuDelFromBlackList() As Text
        Get
            ' The getter reads the backing field directly. Each menu entry of this area has its
            ' own field, so the entries never share a caption object through this code.
            Return _mnu_MailProtocol_mnuDelFromBlackList
        End Get
        Set(ByVal value As Text)
            _mnu_MailProtocol_mnuDelFromBlackList = value
        End Set
    End Property

    ''' <summary>
    ''' The combined action of removing from the black list and sending again has its own caption.
    ''' It is not built from the two single captions, so each of the three menu texts is translated
    ''' on its own.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Mail Protokoll - Eintrag aus der Black-List löschen und Mail erneut senden' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MailProtocol_mnuDelFromBlackListAndSendAgain() As Text
        Get
            ' The value is returned as stored. Changing mnu_MailProtocol_mnuSendAgain does not
            ' affect this combined caption.
            Return _mnu_MailProtocol_mnuDelFromBlackListAndSendAgain
        End Get
        Set(ByVal value As Text)
            _mnu_MailProtocol_mnuDelFromBlackListAndSendAgain = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is for the plain resend entry, without touching the black list.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Mail Protokoll - Mail erneut senden' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MailProtocol_mnuSendAgain() As Text
        Get
            Return _mnu_MailProtocol_mnuSendAgain
        End Get
        Set(ByVal value As Text)
            _mnu_MailProtocol_mnuSendAgain = value
        End Set
    End Property

    ''' <summary>
    ''' Disable and enable are two separate properties. Nothing here links them, so translating one
    ''' leaves the other as it was.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Mail Protokoll - Mail deaktivieren' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MailProtocol_Disable() As Text
        Get
            ' The stored Text object is returned with no substitution or formatting.
            Return _mnu_MailProtocol_Disable
        End Get
        Set(ByVal value As Text)
            _mnu_MailProtocol_Disable = value
        End Set
    End Property

    ''' <summary>
    ''' This is the enable counterpart to mnu_MailProtocol_Disable. Its caption is kept in its own
    ''' field.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Mail Protokoll - Mail aktivieren' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MailProtocol_Enable() As Text
        Get
            Return _mnu_MailProtocol_Enable
        End Get
        Set(ByVal value As Text)
            _mnu_MailProtocol_Enable = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is for the menu entry that puts an address on the black list. It is the
    ''' opposite of mnu_MailProtocol_mnuDelFromBlackList above.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Mail Protokoll - Eintrag auf Black-List setzen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MailProtocol_mnuSetToBlackList() As Text
        Get
            Return _mnu_MailProtocol_mnuSetToBlackList
        End Get
        Set(ByVal value As Text)
            ' The assigned Text replaces the menu caption as a whole. Its members are not merged
            ' into the previous object.
            _mnu_MailProtocol_mnuSetToBlackList = value
        End Set
    End Property

#End Region
#Region "Filter"


    ''' <summary>
    ''' This is the checkbox caption for showing protocol entries that have no error. It pairs with
    ''' chk_MailProtocol_Error below, and each of the two captions is edited separately.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Mail Protokoll - Daten ohne Fehler' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MailProtocol_NoError() As Text
        Get
            Return _chk_MailProtocol_NoError
        End Get
        Set(ByVal value As Text)
            ' The stored caption is the only state this property keeps. Whether the checkbox is
            ' ticked is not held here.
            _chk_MailProtocol_NoError = value
        End Set
    End Property


    ''' <summary>
    ''' This is the checkbox caption for protocol entries that have an error. It is the counterpart
    ''' of chk_MailProtocol_NoError above.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Mail Protokoll - Daten mit Fehler' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MailProtocol_Error() As Text
        Get
            Return _chk_MailProtocol_Error
        End Get
        Set(ByVal value As Text)
            ' Storing Nothing here is accepted like any other value, as with the other mail
            ' protocol Text setters.
            _chk_MailProtocol_Error = value
        End Set
    End Property

#End Region
#Region "Vorgang"


    ''' <summary>
    ''' This is the caption of the radio button that selects writing an event as the mail protocol
    ''' action.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Mail Protokoll - Vorgang: Schreibe Ereignis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MailProtocol_SetEvent() As Text
        Get
            Return _rad_MailProtocol_SetEvent
        End Get
        Set(ByVal value As Text)
            ' The radio-button text is replaced as a whole, and no other caption of the group
            ' changes with it.
            _rad_MailProtocol_SetEvent = value
        End Set
    End Property


    ''' <summary>
    ''' A translated message must keep the tokens #return#, #ds# and #error# spelled exactly as
    ''' the Description lists them. They are markers inside the text, not words to translate, so
    ''' a translator must not reword them.
    ''' </summary>
    <System.ComponentModel.Category("MailProtocol")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Mail Protokoll - Ereignis-Speicherung beendet' ein." & vbNewLine &
                                                                                                                         "Platzhalter #return# - für Umbruch" & vbNewLine &
                                                                                                                         "#ds# - für Anzahl Datensätze" & vbNewLine &
                                                                                                                         "#error# - für Anzahl Fehler")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MailProtocol_Event_Save() As String
        Get
            ' The message comes back with its placeholder tokens still in it. Nothing in this
            ' property replaces #return#, #ds# or #error#.
            Return _msg_MailProtocol_Event_Save
        End Get
        Set(ByVal value As String)
            ' The text is stored without checking that the three tokens are present. A translation
            ' that leaves out #ds# is accepted here just like a complete one.
            _msg_MailProtocol_Event_Save = value
        End Set
    End Property

#End Region
#End Region

#Region "New KanBan First Option"
#Region "Label"

#Region "Cash register"


#Region "Cash register - Report - Register"

    ''' <summary>
    ''' The headline entries carry no DesignerSerializationVisibility attribute, so the default
    ''' Visible setting applies and the designer serializes the string value itself.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kassenbons' an.")>
    Public Overridable Property LabelHeadline_ReportCashRegisterRegister_1Normal() As String
        Get
            ' The backing field here ends in _Private instead of starting with an underscore. Both
            ' naming styles occur in this class, so look for both when tracing where a caption is
            ' kept.
            Return LabelHeadline_ReportCashRegisterRegister_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The headline text is stored exactly as given. An empty string stays empty and is not
            ' replaced by a default.
            LabelHeadline_ReportCashRegisterRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip partner of the caption above. In an alphabetically sorted grid, the 1
    ''' and 3 in the names put the caption before its tooltip.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kassenbons' an.")>
    Public Overridable Property LabelHeadline_ReportCashRegisterRegister_3ToolTipNormal() As String
        Get
            ' The tooltip text is returned as stored and is independent of the headline caption's
            ' field.
            Return LabelHeadline_ReportCashRegisterRegister_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadline_ReportCashRegisterRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline for the list of created cash register closings. It is the
    ''' register-level sibling of LabelHeadline_ReportCashRegisterReport_1Normal, which titles a
    ''' single closing.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kassenabschläge' an.")>
    Public Overridable Property LabelHeadline_ReportCashRegisterReportRegister_1Normal() As String
        Get
            Return LabelHeadline_ReportCashRegisterReportRegister_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The new headline text replaces the old one, with no check for an empty value.
            LabelHeadline_ReportCashRegisterReportRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the cash-register-closing list headline. It has its own field, so it
    ''' can differ freely from the caption.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kassenabschläge' an.")>
    Public Overridable Property LabelHeadline_ReportCashRegisterReportRegister_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportCashRegisterReportRegister_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadline_ReportCashRegisterReportRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text here is the same as that of
    ''' LabelHeadline_ReportCashRegisterReportRegister_1Normal, while the tooltip partner below
    ''' names account movement lists. In the grid the two captions are told apart by their property
    ''' names.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kassenabschläge' an.")>
    Public Overridable Property LabelHeadline_ReportAccountMovementReportRegister_1Normal() As String
        Get
            ' The getter reads a field separate from the cash register closing headline. Editing
            ' one of them never changes the other.
            Return LabelHeadline_ReportAccountMovementReportRegister_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadline_ReportAccountMovementReportRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the account movement list headline. Its Description names account
    ''' movement lists.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kontobewegungslisten' an.")>
    Public Overridable Property LabelHeadline_ReportAccountMovementReportRegister_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportAccountMovementReportRegister_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The tooltip value is stored as given.
            LabelHeadline_ReportAccountMovementReportRegister_3ToolTipNormal_Private = value
        End Set
    End Property


#End Region

#Region "Cash register - Report - Einzeln"
    ''' <summary>
    ''' This is the headline for a single receipt view. The Register region above holds the
    ''' headlines for lists of created receipts and closings, and this region holds the single-item
    ''' ones.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kassenbon' an.")>
    Public Overridable Property LabelHeadline_ReportCashRegister_1Normal() As String
        Get
            Return LabelHeadline_ReportCashRegister_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The value is stored as given, and reading it back gives the same value.
            LabelHeadline_ReportCashRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the single-receipt headline. It is kept apart from the list-level
    ''' tooltip LabelHeadline_ReportCashRegisterRegister_3ToolTipNormal.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kassenbon' an.")>
    Public Overridable Property LabelHeadline_ReportCashRegister_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportCashRegister_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' A new tooltip value overwrites the stored one. There is no per-language list kept
            ' here, only the current text.
            LabelHeadline_ReportCashRegister_3ToolTipNormal_Private = value
        End Set
    End Property



    ''' <summary>
    ''' This is the headline for a single cash register closing. It is the single-item counterpart
    ''' of the closing list headline above.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kassenabschlag' an.")>
    Public Overridable Property LabelHeadline_ReportCashRegisterReport_1Normal() As String
        Get
            Return LabelHeadline_ReportCashRegisterReport_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The headline is stored without any formatting or trimming.
            LabelHeadline_ReportCashRegisterReport_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the single-closing headline.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kassenabschlag' an.")>
    Public Overridable Property LabelHeadline_ReportCashRegisterReport_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportCashRegisterReport_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The value given becomes the tooltip as it is.
            LabelHeadline_ReportCashRegisterReport_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The editor groups entries by the Category attribute, not by the surrounding #Region. So
    ''' this pair appears under Report_SearchFilter_CashRegister even though it sits among the
    ''' headline labels.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_CashRegister")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kassenbuchung-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchCashRegister_1Normal() As String
        Get
            ' The getter returns the search-selection headline for cash bookings. The grid lists
            ' it under Report_SearchFilter_CashRegister even though it sits in this region.
            Return LabelHeadline_ReportSearchCashRegister_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The value is stored as given. An empty string leaves the headline empty rather than
            ' falling back to another text.
            LabelHeadline_ReportSearchCashRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the cash-booking search headline. It is in the same category as the
    ''' caption, so the two appear side by side in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_CashRegister")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kassenbuchung-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchCashRegister_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportSearchCashRegister_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The tooltip is stored unchanged.
            LabelHeadline_ReportSearchCashRegister_3ToolTipNormal_Private = value
        End Set
    End Property


#End Region

#Region "Cash register - suchfilter"
    ''' <summary>
    ''' This is the label caption for the booking-date part of the cash register search filter. The
    ''' From and To text fields that follow carry their own captions.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_CashRegister")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Buchung-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterCashRegisterDate_1Normal() As String
        Get
            ' The label text is returned as stored, with no date format added to it.
            Return Label_Report_SearchFilterCashRegisterDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Report_SearchFilterCashRegisterDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the booking-date label. It belongs to the same search-filter
    ''' category.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_CashRegister")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Buchung-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterCashRegisterDate_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCashRegisterDate_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The tooltip text replaces the previous one as a whole.
            Label_Report_SearchFilterCashRegisterDate_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption of the text field for the start of the booking-date range. The setter
    ''' keeps the current Text object when Nothing is assigned, which differs from the
    ''' article-booking date fields further down.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_CashRegister")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kassenbuchung - Buchung-Datum von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_CashRegister_DateFrom() As Language.Text
        Get
            ' Once a Text object is stored, the guarded setter cannot put Nothing back through
            ' this property. Before the first assignment, the getter returns whatever the field
            ' started with.
            Return _txt_Report_SearchFilter_CashRegister_DateFrom
        End Get
        Set(ByVal value As Language.Text)
            ' Assigning Nothing is ignored here, so the getter keeps returning the Text object
            ' that was already set. This matters because Content serialization writes into the
            ' members of the existing object rather than replacing it. Most other Text setters
            ' in this file store whatever they get, Nothing included.
            If Not value Is Nothing Then _txt_Report_SearchFilter_CashRegister_DateFrom = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption of the text field for the end of the booking-date range. It is the
    ''' partner of txt_Report_SearchFilter_CashRegister_DateFrom.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_CashRegister")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kassenbuchung - Buchung-Datum bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_CashRegister_DateTo() As Language.Text
        Get
            ' The getter returns the stored Text object. Because of the setter guard, it stays the
            ' same object after an attempted Nothing assignment.
            Return _txt_Report_SearchFilter_CashRegister_DateTo
        End Get
        Set(ByVal value As Language.Text)
            ' Same Nothing guard as the date-from field: a Nothing assignment leaves the
            ' current Text object in place.
            If Not value Is Nothing Then _txt_Report_SearchFilter_CashRegister_DateTo = value
        End Set
    End Property

    ''' <summary>
    ''' The Description speaks of check boxes in the plural, so this one caption string can serve
    ''' each check box in the booking-date selection area.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_CashRegister")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Buchung-Datum' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterQueryCashRegisterDate_1Normal() As String
        Get
            ' The caption is returned as stored. Every check box that reads this property gets the
            ' same text.
            Return CheckBox_Report_SearchFilterQueryCashRegisterDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            CheckBox_Report_SearchFilterQueryCashRegisterDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip shared by the booking-date check boxes, the counterpart of the caption
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_CashRegister")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Buchung-Datum' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterQueryCashRegisterDate_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterQueryCashRegisterDate_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The tooltip is stored as given.
            CheckBox_Report_SearchFilterQueryCashRegisterDate_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#End Region

#End Region
#End Region
#Region "Report Auswahl erweitert für Buchungsinformation"

    ''' <summary>
    ''' Like the mail menu entries, these Text setters have no Nothing guard, unlike the two
    ''' cash register date fields above. Assigning Nothing stores Nothing and the getter returns
    ''' it.
    ''' </summary>
    <System.ComponentModel.Category("Report_ArticleBooking")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Artikelbuchungslisten - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_ArticleBooking_Headline() As Language.Text
        Get
            ' The getter returns the Text object as stored, with nothing substituted.
            Return _lbl_Report_ArticleBooking_Headline
        End Get
        Set(ByVal value As Language.Text)
            _lbl_Report_ArticleBooking_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This entry has the same Description text as lbl_Report_ArticleBooking_Headline above, so in
    ''' the grid the two headlines differ only by property name.
    ''' </summary>
    <System.ComponentModel.Category("Report_ArticleBooking")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Artikelbuchungslisten - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_ArticleBooking_Register_Headline() As Language.Text
        Get
            ' Each headline reads its own field. Setting one of the two headline entries leaves
            ' the other as it was.
            Return _lbl_Report_ArticleBooking_Register_Headline
        End Get
        Set(ByVal value As Language.Text)
            _lbl_Report_ArticleBooking_Register_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label caption for the date part of the article booking list selection. The
    ''' matching From and To text fields follow below.
    ''' </summary>
    <System.ComponentModel.Category("Report_ArticleBooking")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Artikelbuchungslisten - Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_ArticleBooking_Date() As Language.Text
        Get
            Return _lbl_Report_ArticleBooking_Date
        End Get
        Set(ByVal value As Language.Text)
            ' The Text object is replaced as a whole. Its members are not merged into the earlier
            ' object.
            _lbl_Report_ArticleBooking_Date = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label caption for the booking information field. txt_Report_ArticleBooking_Info
    ''' below is the matching text field.
    ''' </summary>
    <System.ComponentModel.Category("Report_ArticleBooking")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Artikelbuchungslisten - Buchungsinformation' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_ArticleBooking_Info() As Language.Text
        Get
            Return _lbl_Report_ArticleBooking_Info
        End Get
        Set(ByVal value As Language.Text)
            ' The new Text becomes the label caption as it is.
            _lbl_Report_ArticleBooking_Info = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text field caption for the start of the article booking date range. Together
    ''' with txt_Report_ArticleBooking_DateTo it forms a From/To pair. The caption holds no range
    ''' check.
    ''' </summary>
    <System.ComponentModel.Category("Report_ArticleBooking")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Artikelbuchungslisten - Datum von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_ArticleBooking_DateFrom() As Language.Text
        Get
            Return _txt_Report_ArticleBooking_DateFrom
        End Get
        Set(ByVal value As Language.Text)
            ' Storing Nothing here is accepted, and the getter then returns Nothing.
            _txt_Report_ArticleBooking_DateFrom = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text field caption for the end of the article booking date range.
    ''' </summary>
    <System.ComponentModel.Category("Report_ArticleBooking")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Artikelbuchungslisten - Datum bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_ArticleBooking_DateTo() As Language.Text
        Get
            Return _txt_Report_ArticleBooking_DateTo
        End Get
        Set(ByVal value As Language.Text)
            ' The assigned Text replaces the stored one as given.
            _txt_Report_ArticleBooking_DateTo = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text field caption for the booking information input. It belongs with
    ''' lbl_Report_ArticleBooking_Info above.
    ''' </summary>
    <System.ComponentModel.Category("Report_ArticleBooking")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Artikelbuchungslisten - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_ArticleBooking_Info() As Language.Text
        Get
            Return _txt_Report_ArticleBooking_Info
        End Get
        Set(ByVal value As Language.Text)
            ' The stored caption is replaced as given.
            _txt_Report_ArticleBooking_Info = value
        End Set
    End Property

    ''' <summary>
    ''' This is the checkbox caption for switching on the date selection. It belongs with the
    ''' DateFrom and DateTo field captions above.
    ''' </summary>
    <System.ComponentModel.Category("Report_ArticleBooking")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Artikelbuchungslisten - Auswahl nach Datum aktivieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_ArticleBooking_Date() As Language.Text
        Get
            Return _chk_Report_ArticleBooking_Date
        End Get
        Set(ByVal value As Language.Text)
            ' The checkbox caption is stored as given. The checked state itself is not kept in
            ' this property.
            _chk_Report_ArticleBooking_Date = value
        End Set
    End Property

    ''' <summary>
    ''' This combo-box item text is a plain String rather than a Text object, so it holds a
    ''' single caption and a translation replaces the whole value.
    ''' </summary>
    <System.ComponentModel.Category("Report_ArticleBooking")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für ein Combo-Box Item im Bereich 'Report - Artikelbuchunglisten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cbi_Report_ArticleBooking() As String
        Get
            ' The item text is returned as stored. A translation that sets this value replaces the
            ' whole entry.
            Return _cbi_Report_ArticleBooking
        End Get
        Set(ByVal value As String)
            ' The value is stored with no check. An empty string gives an empty item text wherever
            ' it is used.
            _cbi_Report_ArticleBooking = value
        End Set
    End Property

    ''' <summary>
    ''' The Category is Report_Event, so the grid groups this stock-search headline there, not under
    ''' Report_ArticleBooking, even though it sits in this region.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Constant_Stock_SearchFilter_Headline() As Language.Text
        Get
            Return _lbl_Report_Constant_Stock_SearchFilter_Headline
        End Get
        Set(ByVal value As Language.Text)
            ' The headline Text is replaced as a whole.
            _lbl_Report_Constant_Stock_SearchFilter_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label caption for the stock name in the stock search. It and the text field
    ''' caption below are separate properties, so each is translated on its own.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Lager-Bezeichnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Constant_Stock_SearchFilter_Stock() As Language.Text
        Get
            Return _lbl_Report_Constant_Stock_SearchFilter_Stock
        End Get
        Set(ByVal value As Language.Text)
            ' A new value replaces the label caption directly.
            _lbl_Report_Constant_Stock_SearchFilter_Stock = value
        End Set
    End Property


    ''' <summary>
    ''' This is the text field caption that goes with the stock-name label above. It is in the same
    ''' Report_Event category, so the two appear together in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Lager-Bezeichnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Constant_Stock_SearchFilter_Stock() As Language.Text
        Get
            Return _txt_Report_Constant_Stock_SearchFilter_Stock
        End Get
        Set(ByVal value As Language.Text)
            ' The text field caption is stored as given.
            _txt_Report_Constant_Stock_SearchFilter_Stock = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline caption for the miscellaneous report selection. The grid lists it under
    ''' the Report_Other category.
    ''' </summary>
    <System.ComponentModel.Category("Report_Other")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Sonstige Auswahl - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Other_Search_Headline() As Language.Text
        Get
            Return _lbl_Report_Other_Search_Headline
        End Get
        Set(ByVal value As Language.Text)
            ' The Text object is stored as given and replaces the earlier one.
            _lbl_Report_Other_Search_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label caption for the blacklisted option in the miscellaneous selection. Its
    ''' checkbox counterpart follows below.
    ''' </summary>
    <System.ComponentModel.Category("Report_Other")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Sonstige Auswahl - Blacklisted' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Other_Blacklisted() As Language.Text
        Get
            Return _lbl_Report_Other_Blacklisted
        End Get
        Set(ByVal value As Language.Text)
            ' Storing Nothing here is accepted like any other value.
            _lbl_Report_Other_Blacklisted = value
        End Set
    End Property

    ''' <summary>
    ''' The Category here is Article, so the grid lists this checkbox caption under Article, away
    ''' from its label lbl_Report_Other_Blacklisted in Report_Other.
    ''' </summary>
    <System.ComponentModel.Category("Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Sonstige Auswahl - Blacklisted' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Other_Blacklisted() As Language.Text
        Get
            ' The getter returns the checkbox caption as stored.
            Return _chk_Report_Other_Blacklisted
        End Get
        Set(ByVal value As Language.Text)
            ' The Text object is replaced as given, and the label caption is left unchanged.
            _chk_Report_Other_Blacklisted = value
        End Set
    End Property
#End Region


End Class
