Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Interface"

#Region "Interface - Export"

#Region "Interface - Export - Article Image"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Bezeichnung 2' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Bezeichnung 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Export_ArticleImage_ArticleDescription2 As String
        Get
            ' Every String property in this region returns its backing field unchanged. No
            ' fallback or default text is applied on read, so whatever the field holds is what
            ' reaches the list view column.
            Return _lsv_clm_Interface_Export_ArticleImage_ArticleDescription2
        End Get
        Set(value As String)
            ' Setters in this class store the value as given, without trimming or validation;
            ' Nothing and empty strings are kept. The one exception is the Text-typed label
            ' further down.
            _lsv_clm_Interface_Export_ArticleImage_ArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Bezeichnung 3' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Bezeichnung 3' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Export_ArticleImage_ArticleDescription3 As String
        Get
            ' Overridable, like every property here, so a derived class can replace both
            ' accessors. An override that skips the base setter leaves this backing field
            ' untouched.
            Return _lsv_clm_Interface_Export_ArticleImage_ArticleDescription3
        End Get
        Set(value As String)
            _lsv_clm_Interface_Export_ArticleImage_ArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Bezeichnung 4' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Bezeichnung 4' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Export_ArticleImage_ArticleDescription4 As String
        Get
            Return _lsv_clm_Interface_Export_ArticleImage_ArticleDescription4
        End Get
        Set(value As String)
            _lsv_clm_Interface_Export_ArticleImage_ArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Bezeichnung 5' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Bezeichnung 5' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Export_ArticleImage_ArticleDescription5 As String
        Get
            Return _lsv_clm_Interface_Export_ArticleImage_ArticleDescription5
        End Get
        Set(value As String)
            _lsv_clm_Interface_Export_ArticleImage_ArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikelnummer' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikelnummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_ArticleNumber As String
        Get
            ' The Article Image region groups this column with the description columns, although
            ' its name lacks the Export_ArticleImage segment they carry. It is looked up by this
            ' exact name.
            Return _lsv_clm_Interface_ArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Interface_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikelnummer des Lieferanten' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikelnummer des Lieferanten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_ArticleNumberDistributor As String
        Get
            ' Same naming pattern as lsv_clm_Interface_ArticleNumber, without the
            ' Export_ArticleImage segment.
            Return _lsv_clm_Interface_ArticleNumberDistributor
        End Get
        Set(value As String)
            _lsv_clm_Interface_ArticleNumberDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Code' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Code' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_ArticleCode As String
        Get
            ' Same naming pattern as the two article number columns above.
            Return _lsv_clm_Interface_ArticleCode
        End Get
        Set(value As String)
            _lsv_clm_Interface_ArticleCode = value
        End Set
    End Property

#End Region ' "Interface - Export" - "Interface - Export - Article Image"

#End Region

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung 'Schnittstellen - Bericht speichern' in den Dialogboxen an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Bezeichnung 'Schnittstellen - Bericht speichern' in den Dialogboxen an.")>
    Public Overridable Property msg_Interface_ReportSave As String
        Get
            ' Unlike most of its neighbours, this property carries no
            ' DesignerSerializationVisibility attribute, so the default designer serialization
            ' applies to it.
            Return _msg_Interface_ReportSave
        End Get
        Set(value As String)
            _msg_Interface_ReportSave = value
        End Set
    End Property

#Region "Replication"

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung 'Schnittstellen - Abbruch bei der Abgleich-Vorbereiten' in den Dialogboxen an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Bezeichnung 'Schnittstellen - Abbruch bei der Abgleich-Vorbereiten' in den Dialogboxen an.")>
    Public Overridable Property msg_Interface_Replication_PrepareCancel As String
        Get
            ' This property and the other replication and export cancel texts up to
            ' msg_Interface_Export_Cancel have no DesignerSerializationVisibility attribute,
            ' unlike the messages marked Content further down.
            Return _msg_Interface_Replication_PrepareCancel
        End Get
        Set(value As String)
            _msg_Interface_Replication_PrepareCancel = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung 'Schnittstellen - Abbruch des Abgleich' in den Dialogboxen an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Bezeichnung 'Schnittstellen - Abbruch des Abgleich' in den Dialogboxen an.")>
    Public Overridable Property msg_Interface_Replication_Cancel As String
        Get
            Return _msg_Interface_Replication_Cancel
        End Get
        Set(value As String)
            _msg_Interface_Replication_Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung 'Schnittstellen - Vorbereiten der Daten' an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Bezeichnung 'Schnittstellen - Vorbereiten der Daten' an.")>
    Public Overridable Property msg_Interface_Replication_PrepareInfo As String
        Get
            Return _msg_Interface_Replication_PrepareInfo
        End Get
        Set(value As String)
            _msg_Interface_Replication_PrepareInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung 'Schnittstellen - Vorbereiten der Daten' an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Bezeichnung 'Schnittstellen - Vorbereiten der Daten' an.")>
    Public Overridable Property msg_Interface_Replication_CheckFile As String
        Get
            ' The summary and grid description are the same as those of
            ' msg_Interface_Replication_PrepareInfo, so the grid shows identical help text for
            ' both entries.
            Return _msg_Interface_Replication_CheckFile
        End Get
        Set(value As String)
            _msg_Interface_Replication_CheckFile = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung 'Schnittstellen - Vorbereiten der Daten' an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Bezeichnung 'Schnittstellen - Vorbereiten der Daten' an.")>
    Public Overridable Property msg_Interface_Replication_CheckRecordsToDelete As String
        Get
            ' Shares its summary and grid description with msg_Interface_Replication_PrepareInfo
            ' and msg_Interface_Replication_CheckFile; only the property name separates the three.
            Return _msg_Interface_Replication_CheckRecordsToDelete
        End Get
        Set(value As String)
            _msg_Interface_Replication_CheckRecordsToDelete = value
        End Set
    End Property

#End Region ' "Replication"

#Region "Export"

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung 'Schnittstellen - Abbruch bei der Export-Vorbereiten' in den Dialogboxen an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Bezeichnung 'Schnittstellen - Abbruch bei der Export-Vorbereiten' in den Dialogboxen an.")>
    Public Overridable Property msg_Interface_Export_PrepareCancel As String
        Get
            Return _msg_Interface_Export_PrepareCancel
        End Get
        Set(value As String)
            _msg_Interface_Export_PrepareCancel = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung 'Schnittstellen - Abbruch des Export' in den Dialogboxen an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Bezeichnung 'Schnittstellen - Abbruch des Export' in den Dialogboxen an.")>
    Public Overridable Property msg_Interface_Export_Cancel As String
        Get
            Return _msg_Interface_Export_Cancel
        End Get
        Set(value As String)
            _msg_Interface_Export_Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Daten Vorbereitung' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Daten Vorbereitung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_PrepareData As String
        Get
            ' The Description attribute text is what the property grid shows, while the XML
            ' summary only reaches code tooling. The two are kept as separate literals, so editing
            ' one leaves the other unchanged.
            Return _msg_Interface_Export_PrepareData
        End Get
        Set(value As String)
            _msg_Interface_Export_PrepareData = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Daten-Export' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Daten-Export' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_Info As String
        Get
            Return _msg_Interface_Export_Info
        End Get
        Set(value As String)
            _msg_Interface_Export_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Lade' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Lade' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_Load As String
        Get
            Return _msg_Interface_Export_Load
        End Get
        Set(value As String)
            _msg_Interface_Export_Load = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Start' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Start' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_Start As String
        Get
            Return _msg_Interface_Export_Start
        End Get
        Set(value As String)
            _msg_Interface_Export_Start = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Ende' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Ende' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_End As String
        Get
            Return _msg_Interface_Export_End
        End Get
        Set(value As String)
            _msg_Interface_Export_End = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Abgebrochen' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Abgebrochen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_Rollback As String
        Get
            Return _msg_Interface_Export_Rollback
        End Get
        Set(value As String)
            _msg_Interface_Export_Rollback = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Info zur Pfad-Auswahl' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Info zur Pfad-Auswahl' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_FolderSelectionInfo As String
        Get
            Return _msg_Interface_Export_FolderSelectionInfo
        End Get
        Set(value As String)
            _msg_Interface_Export_FolderSelectionInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Daten Vorbereitung - Abbruch' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Daten Vorbereitung - Abbruch' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_PrepareDataCancel As String
        Get
            Return _msg_Interface_Export_PrepareDataCancel
        End Get
        Set(value As String)
            _msg_Interface_Export_PrepareDataCancel = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Abbruch' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Abbruch' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_DataCancel As String
        Get
            Return _msg_Interface_Export_DataCancel
        End Get
        Set(value As String)
            _msg_Interface_Export_DataCancel = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Neu' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Neu' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_State_New As String
        Get
            ' Export defines only the New and UnChanged state texts here, while import defines
            ' New, UnChanged, Changed and Delete.
            Return _msg_Interface_Export_State_New
        End Get
        Set(value As String)
            _msg_Interface_Export_State_New = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Export - Übergangen' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Export - Übergangen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Export_State_UnChanged As String
        Get
            Return _msg_Interface_Export_State_UnChanged
        End Get
        Set(value As String)
            _msg_Interface_Export_State_UnChanged = value
        End Set
    End Property

#End Region ' "Export"

#Region "Import"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Lade Daten' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Lade Daten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_LoadData As String
        Get
            Return _msg_Interface_Import_LoadData
        End Get
        Set(value As String)
            _msg_Interface_Import_LoadData = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Lese Daten' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Lese Daten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_ReadData As String
        Get
            Return _msg_Interface_Import_ReadData
        End Get
        Set(value As String)
            _msg_Interface_Import_ReadData = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Daten Vorbereitung' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Daten Vorbereitung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_PrepareData As String
        Get
            Return _msg_Interface_Import_PrepareData
        End Get
        Set(value As String)
            _msg_Interface_Import_PrepareData = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Daten-Import' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Daten-Import' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_Info As String
        Get
            Return _msg_Interface_Import_Info
        End Get
        Set(value As String)
            _msg_Interface_Import_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Inkorrektes Daten-Format' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Inkorrektes Daten-Format' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_Error As String
        Get
            Return _msg_Interface_Import_Error
        End Get
        Set(value As String)
            _msg_Interface_Import_Error = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Info zur Pfad-Auswahl' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Info zur Pfad-Auswahl' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_FolderSelectionInfo As String
        Get
            Return _msg_Interface_Import_FolderSelectionInfo
        End Get
        Set(value As String)
            _msg_Interface_Import_FolderSelectionInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Daten Vorbereitung - Abbruch' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Daten Vorbereitung - Abbruch' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_PrepareDataCancel As String
        Get
            Return _msg_Interface_Import_PrepareDataCancel
        End Get
        Set(value As String)
            _msg_Interface_Import_PrepareDataCancel = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Abbruch' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Abbruch' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_DataCancel As String
        Get
            Return _msg_Interface_Import_DataCancel
        End Get
        Set(value As String)
            _msg_Interface_Import_DataCancel = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Status - Neu' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Status - Neu' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_State_New As String
        Get
            ' One of the four import state texts (New, UnChanged, Changed, Delete). Each is stored
            ' independently and none is derived from another.
            Return _msg_Interface_Import_State_New
        End Get
        Set(value As String)
            _msg_Interface_Import_State_New = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Status - Unverändert' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Status - Unverändert' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_State_UnChanged As String
        Get
            Return _msg_Interface_Import_State_UnChanged
        End Get
        Set(value As String)
            _msg_Interface_Import_State_UnChanged = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Status - Verändert' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Status - Verändert' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_State_Changed As String
        Get
            Return _msg_Interface_Import_State_Changed
        End Get
        Set(value As String)
            _msg_Interface_Import_State_Changed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Status - Löschen' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Status - Löschen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_State_Delete As String
        Get
            Return _msg_Interface_Import_State_Delete
        End Get
        Set(value As String)
            _msg_Interface_Import_State_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Start mit Löschung' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Start mit Löschung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Replication_StartWithDelete As String
        Get
            ' This property is declared in the Import region and described as the import start
            ' with deletion, yet its name carries the Replication prefix. It is referenced by that
            ' exact name.
            Return _msg_Interface_Replication_StartWithDelete
        End Get
        Set(value As String)
            _msg_Interface_Replication_StartWithDelete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Start' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Start' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_Start As String
        Get
            Return _msg_Interface_Import_Start
        End Get
        Set(value As String)
            _msg_Interface_Import_Start = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Daten importiert - Abfrage ob gespeichert werden soll' ein.
    ''' <para>Platzhalter #return# - für Umbruch, #NewRecords# - für neu eingelesene Datensätze, #ChangedRecords# - für geänderte Datensätze, #DeleteRecords# - für gelöschte Datensätze, #ErrorRecords# - für Fehler</para>
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Daten importiert - Abfrage ob gespeichert werden soll' ein." & ControlChars.CrLf &
                                "Platzhalter #return# - für Umbruch, #NewRecords# - für neu eingelesene Datensätze, #ChangedRecords# - für geänderte Datensätze, #DeleteRecords# - für gelöschte Datensätze, #ErrorRecords# - für Fehler")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_QuestionEnd As String
        Get
            ' The text is stored verbatim. The placeholders #return#, #NewRecords#,
            ' #ChangedRecords#, #DeleteRecords# and #ErrorRecords# are not checked here, so a
            ' mistyped or missing token stays in the stored message unchanged.
            Return _msg_Interface_Import_QuestionEnd
        End Get
        Set(value As String)
            ' Nothing and empty strings are accepted as they are; no check ensures the
            ' placeholders survive an edit.
            _msg_Interface_Import_QuestionEnd = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Beendet' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Beendet' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_End As String
        Get
            Return _msg_Interface_Import_End
        End Get
        Set(value As String)
            _msg_Interface_Import_End = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Abgebrochen' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Abgebrochen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_Rollback As String
        Get
            Return _msg_Interface_Import_Rollback
        End Get
        Set(value As String)
            _msg_Interface_Import_Rollback = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Parameter fehlen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Parameter fehlen' ein." & ControlChars.CrLf &
                                "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_ParameterFailed As String
        Get
            ' The #return# placeholder is kept literally in the stored text. Nothing in this
            ' accessor turns it into a line break.
            Return _msg_Interface_Import_ParameterFailed
        End Get
        Set(value As String)
            _msg_Interface_Import_ParameterFailed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Parameter fehlen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Parameter fehlen' ein." & ControlChars.CrLf &
                                "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_ExistControlFailed As String
        Get
            ' The XML summary and the grid description match those of
            ' msg_Interface_Import_ParameterFailed word for word. In the property grid the two
            ' entries can only be told apart by their property names.
            Return _msg_Interface_Import_ExistControlFailed
        End Get
        Set(value As String)
            _msg_Interface_Import_ExistControlFailed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Schnittstelle - Import - Datei bereits von einem anderen Programm geöffnet' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstelle - Import - Datei bereits von einem anderen Programm geöffnet' ein." & ControlChars.CrLf &
                                "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_Import_FileOpenByAnotherProcess As String
        Get
            ' As with the other import messages, #return# is stored literally and no placeholder
            ' check is made on assignment.
            Return _msg_Interface_Import_FileOpenByAnotherProcess
        End Get
        Set(value As String)
            _msg_Interface_Import_FileOpenByAnotherProcess = value
        End Set
    End Property

#End Region ' "Import"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Formular 'Schnittstelle - Export' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für das Formular 'Schnittstelle - Export' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_Interface_Export As String
        Get
            ' Form caption texts are stored as plain strings with no fallback on read, so an empty
            ' value yields an empty caption string.
            Return _frm_Interface_Export
        End Get
        Set(value As String)
            _frm_Interface_Export = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Formular 'Schnittstelle - Import' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für das Formular 'Schnittstelle - Import' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_Interface_Import As String
        Get
            Return _frm_Interface_Import
        End Get
        Set(value As String)
            _frm_Interface_Import = value
        End Set
    End Property

#Region "Incoming Payments"

#Region "Import"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Obtatia - Info zur Auswahl der Abgleich-Datei' ein.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface_IncomingPayments_Import")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Obtatia - Info zur Auswahl der Abgleich-Datei' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_IncomingPayments_ImportFileSelection As Text
        Get
            ' The getter hands out the stored Text instance itself. Because of the Content
            ' serialization attribute, the designer writes out the members of this object rather
            ' than replacing the reference, so edits made in the grid land on the same instance
            ' returned here.
            Return _lbl_Interface_IncomingPayments_ImportFileSelection
        End Get

        Set(value As Text)
            ' A Nothing assignment is ignored and the label keeps its current Text object. Callers
            ' therefore cannot clear this label through the property, unlike the String properties
            ' in this class, which store Nothing as given.
            If value Is Nothing Then Return

            ' Only non-Nothing values reach this line. Text is a reference type (the Is Nothing
            ' test requires one), so the caller's instance itself is kept, not a copy. Later edits
            ' to that object show up in this label.
            _lbl_Interface_IncomingPayments_ImportFileSelection = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstelle - Zahlungseingang - Abgleich' an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface_IncomingPayments_Import")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstelle - Zahlungseingang - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_IncomingPayments_Import_1Normal() As String
        Get
            ' The backing store here uses the _Private suffix instead of the leading underscore
            ' used elsewhere. The setter has no Nothing guard, in contrast to
            ' lbl_Interface_IncomingPayments_ImportFileSelection.
            Return LabelHeadline_Interface_IncomingPayments_Import_1Normal_Private
        End Get
        Set(value As String)
            ' Any value is stored, including Nothing and an empty string. No
            ' DesignerSerializationVisibility attribute is set, so default serialization applies.
            LabelHeadline_Interface_IncomingPayments_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Zahlungseingang - Abgleich' an.
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Category("Interface_IncomingPayments_Import")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Zahlungseingang - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_IncomingPayments_Import_3ToolTipNormal() As String
        Get
            ' This tooltip text sits in the same Interface_IncomingPayments_Import grid category
            ' as the headline above it. Changing that category string only moves the entry in the
            ' property grid.
            Return LabelHeadline_Interface_IncomingPayments_Import_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stored unchecked, like the headline text; Nothing is accepted.
            LabelHeadline_Interface_IncomingPayments_Import_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region ' "Import"

#End Region ' "Zahlungseingang"

#End Region ' "Interface"

End Class
