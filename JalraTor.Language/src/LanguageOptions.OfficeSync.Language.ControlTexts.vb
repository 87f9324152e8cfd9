' Declares texts of the LanguageOptions class for Office and Outlook sync, file selection,
' headlines, selection lists, the calendar, list views and shutdown info as overridable
' properties, so a derived language class can replace any one text and leave the rest alone. Most
' properties are auto-implemented and carry Category and Description attributes that group and
' explain them in a property grid. Most also carry DesignerSerializationVisibility.Content, which
' tells the designer serializer to write out the contents of the value rather than treat it as a
' plain reference. Only three properties have hand-written accessors: the list-view menu header,
' which refuses Nothing, and the two list-view communication texts, which pass through to
' separately named backing fields.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "OfficeSync"

    ''' <summary>
    ''' The contact detail texts come in Identical/Differs pairs, and only the Differs text is
    ''' declared here for fax. Each is an auto-implemented String with no initializer, so it stays
    ''' Nothing until a language file or a derived class assigns it.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Fax unterschiedlich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_FaxDiffers() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Mobil identisch' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_MobileIdentical() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Mobil unterschiedlich' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_MobileDiffers() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Website identisch' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_WebPageIdentical() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Website unterschiedlich' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_WebPageDiffers() As String

    ''' <summary>
    ''' The birthday pair follows the same pattern as the address pairs below it, one text for each
    ''' possible comparison outcome of that contact field.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Geburtstag identisch' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_BirthdayIdentical() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Geburtstag unterschiedlich' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_BirthdayDiffers() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'PLZ identisch' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_PostalCodeIdentical() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'PLZ unterschiedlich' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_PostalCodeDiffers() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Stadt identisch' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_CityIdentical() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Stadt unterschiedlich' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_CityDiffers() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Straße identisch' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_StreetIdentical() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Straße unterschiedlich' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_StreetDiffers() As String

    ''' <summary>
    ''' Although its name starts with WordSync, this property has the OfficeSync category, so it
    ''' appears in the same property-grid section as the Outlook detail texts.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die den Detailzustand 'Unbekannt' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property WordSyncDetail_UnknownState() As String

    ''' <summary>
    ''' The OfficeSyncOption properties that start here are captions for sync commands. Do nothing,
    ''' insert, delete and update each exist for both the Office side and the portal side, alongside
    ''' DeleteFromHardDisk, eight captions in total.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die Bezeichnung für den SyncBefehl: 'Nichts tun' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncOption_DoNothing() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Bezeichnung für den SyncBefehl: 'In Office einfügen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncOption_InsertInOffice() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Bezeichnung für den SyncBefehl: 'In Portale einfügen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncOption_InsertInPortale() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Bezeichnung für den SyncBefehl: 'In Office löschen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncOption_DeleteInOffice() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Bezeichnung für den SyncBefehl: 'In Portale löschen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncOption_DeleteInPortale() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Bezeichnung für den SyncBefehl: 'In Office aktualisieren' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncOption_UpdateInOffice() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Bezeichnung für den SyncBefehl: 'In Portale aktualisieren' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncOption_UpdateInPortale() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Bezeichnung für den SyncBefehl: 'Nicht in Portale einfügen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncOption_DeleteFromHardDisk() As String

    ''' <summary>
    ''' A single text covers both the unavailability notice and the restart question, so a
    ''' translation must keep both parts in one string.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung, dass Outlook nicht verfügbar ist, und ob es neu gestartet werden soll, ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncOutlookNotReady() As String

    ''' <summary>
    ''' The singular prompt and the plural prompt at the next property are separate texts rather
    ''' than one text with a count, so each language can phrase both forms independently.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung 'Bitte wählen Sie zunächst einen Kontakt aus der Liste aus'")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportPleaseSelectContact() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung 'Bitte wählen Sie zunächst einen oder mehrere Kontakte aus der Liste zum Importieren an'")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportPleaseSelectContacts() As String

    ''' <summary>
    ''' This message is for a partner that has no master record yet and asks the user to pick the
    ''' master record that the contact should join as a contact person.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung 'Der gewählte Partner ist noch keinem Stammdatensatz zugeordnet. Bitte wählen Sie zunächst den Stammdatensatz, bei dem dieser Kontakt als Ansprechpartner hinzugefügt werden soll!'")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportNoMainSelected() As String

    ''' <summary>
    ''' Unlike most notices here, this text is a question and asks the user to confirm adding a
    ''' partner that already exists.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung 'Der gewählte Partner ist bereits vorhanden! Sind Sie sicher, dass Sie den Kontakt trotzdem hinzufügen möchten?'")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportPartnerAlreadyExists() As String

    ''' <summary>
    ''' The success text and the error text that follows are independent strings, so changing one
    ''' never affects the other.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung 'Kontakte wurden erfolgreich eingelesen'")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportPartnerImportSuccessful() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung 'Fehler bei der Einlesung'")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportPartnerImportErrors() As String

    ''' <summary>
    ''' The two texts from here report missing communication types and a missing main type during
    ''' the Outlook import.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung 'Es fehlen Kommunikationstypen'")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMissingCommunicationTypes() As String

    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung 'Es fehlt der Haupttype'")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMissingNewMainType() As String

    ''' <summary>
    ''' This is a separate property from OutlookImportNoMainSelected, so both must be translated
    ''' even where the wording is similar.
    ''' </summary>
    <Category("OfficeSync")>
    <Description("Hier geben Sie die Benachrichtigung, dass kein HauptDatensatz ausgewählt wurde, ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncNoMainEntrySelected() As String

#End Region

#Region "File"

    ''' <summary>
    ''' The language name is the only plain String in the File region; the file-selection label
    ''' after it is a Text object.
    ''' </summary>
    <Category("File")>
    <Description("Der Name der Sprache")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property Language As String

    ''' <summary>
    ''' From here on, most label captions are typed as Text rather than String. With the Content
    ''' setting, the designer serializes the members of the Text object instead of replacing the
    ''' object.
    ''' </summary>
    <Category("File")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Dateiauswahl' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FileSelection() As Text

#End Region

#Region "Main_Headline"

    ''' <summary>
    ''' The two main headlines are kept as separate Text objects, one for the commercial agency view
    ''' and one for billing.
    ''' </summary>
    <Category("Main_Headline")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Handelsvertretung - Überschrift' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_CommercialAgency_Headline() As Text

    <Category("Main_Headline")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Faktura - Überschrift' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Billing_Headline() As Text

#End Region

#Region "Year"

    ''' <summary>
    ''' The picture-show headline after this one also has the Year category, so both appear together
    ''' in that property-grid group.
    ''' </summary>
    <Category("Year")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Jahresauswahl - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Year_Headline_Selection() As Text

    <Category("Year")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Bildanzeige - Überschrift' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PicShow_Headline() As Text

#End Region

#Region "Shop"

    ''' <summary>
    ''' This is the headline of the shop selection list, using the same Text type as the other
    ''' selection headlines.
    ''' </summary>
    <Category("Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Shop-Auswahl - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Shop_Headline_Selection() As Text

#End Region

#Region "StartsWithString"

    ''' <summary>
    ''' This is the headline of the starts-with selection list, using the same Text type as the year
    ''' and shop selection headlines.
    ''' </summary>
    <Category("StartsWithString")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beginnt mit - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_StartsWithString_Headline_Selection() As Text

#End Region

#Region "TextBox_ErrorMsg"

    ''' <summary>
    ''' All textbox error messages sit in one composite TextBoxLanguage_ErrorMsg object rather than
    ''' in individual properties. With the Content setting, its nested texts are serialized as part
    ''' of this language.
    ''' </summary>
    <Category("TextBox_ErrorMsg")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbox - Fehlernachrichten' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ErrorMsg() As JalraTor.Language.TextBoxLanguage_ErrorMsg

#End Region

#Region "Textbox_ToolTip_GotoX"

    ''' <summary>
    ''' This tooltip has no DesignerSerializationVisibility attribute, so the designer uses the
    ''' default Visible behaviour for this String.
    ''' </summary>
    <Category("Textbox_ToolTip_GotoX")>
    <Description("")>
    Public Overridable Property tt_Textbox_GotoX As String

#End Region

#Region "TextBox_Calendar"

    ''' <summary>
    ''' The calendar header is a Text, while the OK and Cancel buttons below are typed as TextType.
    ''' Code that fills these properties must supply the matching type for each one.
    ''' </summary>
    <Category("TextBox_Calendar")>
    <Description("Hier geben Sie den Header der Datumsauswahl an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_LabelHeadline_Calendar() As Text

    ''' <summary>
    ''' The OK caption of the date picker is held as a TextType.
    ''' </summary>
    <Category("TextBox_Calendar")>
    <Description("Hier geben Sie den OK-Button der Datumsauswahl an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_btn_CalendarOk() As JalraTor.Language.TextType

    ''' <summary>
    ''' The Cancel caption of the date picker is held as a TextType, like the OK caption above it.
    ''' </summary>
    <Category("TextBox_Calendar")>
    <Description("Hier geben Sie den Abbrechen-Button der Datumsauswahl an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_btn_CalendarCancel() As JalraTor.Language.TextType

#End Region

#Region "ListView_MenuHeader"

    ''' <summary>
    ''' This property has explicit accessors over the field _lsv_MenuHeader, so that the setter can
    ''' reject Nothing. The fully qualified Category attribute is the same attribute used elsewhere
    ''' in this class.
    ''' </summary>
    <System.ComponentModel.Category("ListView_MenuHeader")>
    <Description("Hier geben Sie die Menu-Einträge vom ListView-Header an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_MenuHeader() As JalraTor.Language.ListViewLanguage_MenuHeader
        Get
            ' The getter returns the field unchanged. Because the setter never stores Nothing, the
            ' result is Nothing only if no non-null header was ever placed in the field.
            Return _lsv_MenuHeader
        End Get
        Set(ByVal value As JalraTor.Language.ListViewLanguage_MenuHeader)
            ' Assigning Nothing is silently ignored. For example, setting lsv_MenuHeader = Nothing
            ' after a header has been loaded leaves the loaded header in place, so replacing the
            ' header requires assigning a new instance.
            If value IsNot Nothing Then _lsv_MenuHeader = value
        End Set
    End Property

#End Region

#Region "ShutdownInfo"

    ''' <summary>
    ''' The three shutdown-info captions are plain Strings without the Content serialization
    ''' setting, unlike most of the Text-typed labels.
    ''' </summary>
    <Category("ShutdownInfo")>
    <Description("Hier geben Sie den Text für 'Kommentar' an.")>
    Public Overridable Property other_ShutdownInfo_CaptionComment As String

    ''' <summary>
    ''' This is the caption for the user who initiated the shutdown, shown next to the comment
    ''' caption.
    ''' </summary>
    <Category("ShutdownInfo")>
    <Description("Hier geben Sie den Text für 'Eingeletet von' an.")>
    Public Overridable Property other_ShutdownInfo_CaptionUser As String

    ''' <summary>
    ''' This is the caption of the hide action in the shutdown info.
    ''' </summary>
    <Category("ShutdownInfo")>
    <Description("Hier geben Sie den Text für 'Ausblenden' an.")>
    Public Overridable Property other_ShutdownInfo_CaptionHide As String

#End Region

#Region "ListView"

    ''' <summary>
    ''' This property has explicit accessors over ListViewCommunication_1Normal_Private. Unlike
    ''' lsv_MenuHeader, it performs no check, so Nothing is stored as given.
    ''' </summary>
    <Category("ListView")>
    <Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Kommunikation' an.")>
    Public Overridable Property ListViewCommunication_1Normal() As String
        Get
            ' The getter returns the private field directly, so a value written to that field from
            ' elsewhere in the class is visible here.
            Return ListViewCommunication_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The setter stores the value without validation, and an empty string or Nothing
            ' passes through unchanged.
            ListViewCommunication_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This property follows the same pass-through pattern over its own private field,
    ''' ListViewCommunication_3ToolTipNormal_Private.
    ''' </summary>
    <Category("WorkflowProgram")>
    <Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Kommunikation' an.")>
    Public Overridable Property ListViewCommunication_3ToolTipNormal() As String
        Get
            ' The getter returns the private tooltip field unchanged.
            Return ListViewCommunication_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The setter writes to the private tooltip field with no check.
            ListViewCommunication_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Global_ListViewHeadline"

    ''' <summary>
    ''' The icon column heading is a plain String, although it carries the Content serialization
    ''' setting like the Text-typed labels.
    ''' </summary>
    <Category("Global_ListViewHeadline")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Icon' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Icon() As String

#End Region

End Class
