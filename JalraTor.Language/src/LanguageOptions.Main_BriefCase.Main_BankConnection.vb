Imports System.ComponentModel
Imports System.Xml.Serialization

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Inerfaces"

#End Region

#Region "Language MetaTranslations"

#End Region

#Region "VarioSystem"

#Region "Main"

#Region "Main BankConnection"

    ''' <summary>
    ''' Each text below is a plain field behind an Overridable property. Nothing here gives it a
    ''' starting value, so the getter returns Nothing until a value is loaded or set. Callers
    ''' must handle Nothing rather than expect an empty string.
    ''' </summary>
    Private _lsv_clm_Main_BankConnection_AccountNumber As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - Konto-Nummer' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BankConnection"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - Konto-Nummer' ein.")>
    Public Overridable Property lsv_clm_Main_BankConnection_AccountNumber As String
        Get
            ' The stored text comes back exactly as it was entered. No trimming, default or
            ' fallback is applied in this getter.
            Return _lsv_clm_Main_BankConnection_AccountNumber
        End Get
        Set(value As String)
            ' Any value is accepted, including Nothing and the empty string. It replaces the
            ' previous text with no check and no change notification.
            _lsv_clm_Main_BankConnection_AccountNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Every bank connection entry in this region uses the category string
    ''' "Main_BankConnection", which groups them in the property grid. A typo in that string
    ''' would move the entry into a separate group.
    ''' </summary>
    Private _lsv_clm_Main_BankConnection_IBAN As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - IBAN' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BankConnection"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - IBAN' ein.")>
    Public Overridable Property lsv_clm_Main_BankConnection_IBAN As String
        Get
            Return _lsv_clm_Main_BankConnection_IBAN
        End Get
        Set(value As String)
            _lsv_clm_Main_BankConnection_IBAN = value
        End Set
    End Property

    Private _lsv_clm_Main_BankConnection_SWIFTCode As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - SWIFT-Code' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BankConnection"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - SWIFT-Code' ein.")>
    Public Overridable Property lsv_clm_Main_BankConnection_SWIFTCode As String
        Get
            Return _lsv_clm_Main_BankConnection_SWIFTCode
        End Get
        Set(value As String)
            _lsv_clm_Main_BankConnection_SWIFTCode = value
        End Set
    End Property

    Private _lsv_clm_Main_BankConnection_BIC As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - BIC' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BankConnection"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - BIC' ein.")>
    Public Overridable Property lsv_clm_Main_BankConnection_BIC As String
        Get
            Return _lsv_clm_Main_BankConnection_BIC
        End Get
        Set(value As String)
            _lsv_clm_Main_BankConnection_BIC = value
        End Set
    End Property

    Private _lsv_clm_Main_BankConnection_State As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - Land' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BankConnection"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - Land' ein.")>
    Public Overridable Property lsv_clm_Main_BankConnection_State As String
        Get
            Return _lsv_clm_Main_BankConnection_State
        End Get
        Set(value As String)
            _lsv_clm_Main_BankConnection_State = value
        End Set
    End Property

    Private _lsv_clm_Main_BankConnection_SEPA_Revocation_Date As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - SEPA - Mandat entzogen Datum' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BankConnection"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - SEPA - Mandat entzogen Datum' ein.")>
    Public Overridable Property lsv_clm_Main_BankConnection_SEPA_Revocation_Date As String
        Get
            Return _lsv_clm_Main_BankConnection_SEPA_Revocation_Date
        End Get
        Set(value As String)
            _lsv_clm_Main_BankConnection_SEPA_Revocation_Date = value
        End Set
    End Property

    Private _lsv_clm_Main_BankConnection_SEPA_Revocation_Info As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - SEPA - Mandat entzogen Info' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BankConnection"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - SEPA - Mandat entzogen Info' ein.")>
    Public Overridable Property lsv_clm_Main_BankConnection_SEPA_Revocation_Info As String
        Get
            Return _lsv_clm_Main_BankConnection_SEPA_Revocation_Info
        End Get
        Set(value As String)
            _lsv_clm_Main_BankConnection_SEPA_Revocation_Info = value
        End Set
    End Property

    ''' <summary>
    ''' This description is two strings joined with vbNewLine, so the grid's help pane shows it
    ''' on two lines. The second line lists the placeholder token a translation is expected to
    ''' keep.
    ''' </summary>
    Private _msg_Main_BankConnection_SEPASelectionNotValid As String
    ''' <summary>
    ''' Hier geben Sie die Frage für 'Haupt-Stammsatz - Bankverbindung - SEPA - Auswahl nicht möglich' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BankConnection"),
     DescriptionAttribute("Hier geben Sie die Frage für 'Haupt-Stammsatz - Bankverbindung - SEPA - Auswahl nicht möglich' ein." & vbNewLine &
                          "Platzhalter #return# - für Umbruch")>
    Public Overridable Property msg_Main_BankConnection_SEPASelectionNotValid As String
        Get
            ' The #return# token is returned as literal text. This getter does not turn it
            ' into a line break, so any replacement has to happen where the message is shown.
            Return _msg_Main_BankConnection_SEPASelectionNotValid
        End Get
        Set(value As String)
            _msg_Main_BankConnection_SEPASelectionNotValid = value
        End Set
    End Property

#End Region

#Region "Main BriefCase"

    ''' <summary>
    ''' This entry is typed TextType, not String, so it holds Nothing until an instance is
    ''' assigned. With Content visibility, a designer serializer writes out the members of the
    ''' assigned object rather than the object reference.
    ''' </summary>
    Private _btn_Main_BriefCase As TextType
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Aktenkoffer' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Aktenkoffer' ein.")>
    Public Overridable Property btn_Main_BriefCase() As TextType
        Get
            ' No instance is created on first read. A caller that reads this before anything
            ' was assigned gets Nothing.
            Return _btn_Main_BriefCase
        End Get
        Set(value As TextType)
            _btn_Main_BriefCase = value
        End Set
    End Property

    ''' <summary>
    ''' From here on, several entries have no DesignerSerializationVisibility attribute and use
    ''' the default visibility. For these, only CategoryAttribute and DescriptionAttribute
    ''' control how they appear in the grid.
    ''' </summary>
    Private _LabelHeadline_MainBriefCase_1Normal As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Aktenkoffer' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Aktenkoffer' an.")>
    Public Overridable Property LabelHeadline_MainBriefCase_1Normal() As String
        Get
            Return _LabelHeadline_MainBriefCase_1Normal
        End Get
        Set(value As String)
            _LabelHeadline_MainBriefCase_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This tooltip text is stored apart from the headline caption above. Setting one never
    ''' changes the other, so a translator has to fill in both.
    ''' </summary>
    Private _LabelHeadline_MainBriefCase_3ToolTipNormal As String
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Aktenkoffer' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Aktenkoffer' an.")>
    Public Overridable Property LabelHeadline_MainBriefCase_3ToolTipNormal() As String
        Get
            Return _LabelHeadline_MainBriefCase_3ToolTipNormal
        End Get
        Set(value As String)
            _LabelHeadline_MainBriefCase_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' The scanner preview headline and its tooltip are separate entries from the briefcase
    ''' headline pair. Each of the four can be empty on its own.
    ''' </summary>
    Private _LabelHeadline_MainBriefCase_ScannerPreview_1Normal As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Scannervorschau' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Scannervorschau' an.")>
    Public Overridable Property LabelHeadline_MainBriefCase_ScannerPreview_1Normal() As String
        Get
            Return _LabelHeadline_MainBriefCase_ScannerPreview_1Normal
        End Get
        Set(value As String)
            _LabelHeadline_MainBriefCase_ScannerPreview_1Normal = value
        End Set
    End Property

    Private _LabelHeadline_MainBriefCase_ScannerPreview_3ToolTipNormal As String
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Scannervorschau' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Scannervorschau' an.")>
    Public Overridable Property LabelHeadline_MainBriefCase_ScannerPreview_3ToolTipNormal() As String
        Get
            Return _LabelHeadline_MainBriefCase_ScannerPreview_3ToolTipNormal
        End Get
        Set(value As String)
            _LabelHeadline_MainBriefCase_ScannerPreview_3ToolTipNormal = value
        End Set
    End Property

    Private _Label_MainBriefCaseWaitInfo_1Normal As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Aktenkoffer - Warte-Info' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Beschriftung eines Label-Feldes für 'Aktenkoffer - Warte-Info' an.")>
    Public Overridable Property Label_MainBriefCaseWaitInfo_1Normal() As String
        Get
            Return _Label_MainBriefCaseWaitInfo_1Normal
        End Get
        Set(value As String)
            _Label_MainBriefCaseWaitInfo_1Normal = value
        End Set
    End Property

    Private _Label_MainBriefCase_CaptionScannerFileName As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Dateiname' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute(
         "Hier geben Sie die Beschriftung eines Label-Feldes für 'Dateiname' an.")>
    Public Overridable Property Label_MainBriefCase_CaptionScannerFileName() As String
        Get
            Return _Label_MainBriefCase_CaptionScannerFileName
        End Get
        Set(value As String)
            _Label_MainBriefCase_CaptionScannerFileName = value
        End Set
    End Property

    ''' <summary>
    ''' Like the button entry, this holds a Text object that stays Nothing until assigned.
    ''' Content visibility makes a designer serializer write its members rather than the
    ''' reference.
    ''' </summary>
    Private _lbl_Main_BriefCase_Document_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Aktenkoffer - Dokumente der Belege - Überschrift' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Aktenkoffer - Dokumente der Belege - Überschrift' ein.")>
    Public Overridable Property lbl_Main_BriefCase_Document_Headline() As Text
        Get
            Return _lbl_Main_BriefCase_Document_Headline
        End Get
        Set(value As Text)
            _lbl_Main_BriefCase_Document_Headline = value
        End Set
    End Property

    Private _lbl_Main_BriefCase_InwardGoodsMovement As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Aktenkoffer - Dokumente der Warenzugänge - Überschrift' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Aktenkoffer - Dokumente der Warenzugänge - Überschrift' ein.")>
    Public Overridable Property lbl_Main_BriefCase_InwardGoodsMovement() As Text
        Get
            Return _lbl_Main_BriefCase_InwardGoodsMovement
        End Get
        Set(value As Text)
            _lbl_Main_BriefCase_InwardGoodsMovement = value
        End Set
    End Property

    Private _lbl_Main_BriefCase_Document As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Aktenkoffer - Dokumente des Beleges' ein.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Aktenkoffer - Dokumente des Beleges' ein.")>
    Public Overridable Property lbl_Main_BriefCase_Document() As Text
        Get
            Return _lbl_Main_BriefCase_Document
        End Get
        Set(value As Text)
            _lbl_Main_BriefCase_Document = value
        End Set
    End Property

    Private _ListView_MainBriefCase_1Normal As String
    ''' <summary>
    ''' Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Aktenkoffer - Aktenkofferinhalt' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Aktenkoffer - Aktenkofferinhalt' an.")>
    Public Overridable Property ListView_MainBriefCase_1Normal() As String
        Get
            Return _ListView_MainBriefCase_1Normal
        End Get
        Set(value As String)
            _ListView_MainBriefCase_1Normal = value
        End Set
    End Property

    Private _ListView_MainBriefCase_3ToolTipNormal As String
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Aktenkoffer - Aktenkofferinhalt' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Aktenkoffer - Aktenkofferinhalt' an.")>
    Public Overridable Property ListView_MainBriefCase_3ToolTipNormal() As String
        Get
            Return _ListView_MainBriefCase_3ToolTipNormal
        End Get
        Set(value As String)
            _ListView_MainBriefCase_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Each column headline (file name, type, size, last-open date, last-open user) is its own
    ''' entry. Leaving one unset gives Nothing for that column only.
    ''' </summary>
    Private _ListViewHeadline_MainBriefCaseFileName_1Normal As String
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - Dateiname' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - Dateiname' an.")>
    Public Overridable Property ListViewHeadline_MainBriefCaseFileName_1Normal() As String
        Get
            Return _ListViewHeadline_MainBriefCaseFileName_1Normal
        End Get
        Set(value As String)
            _ListViewHeadline_MainBriefCaseFileName_1Normal = value
        End Set
    End Property

    Private _ListViewHeadline_MainBriefCaseFileType_1Normal As String
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - Dateityp' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - Dateityp' an.")>
    Public Overridable Property ListViewHeadline_MainBriefCaseFileType_1Normal() As String
        Get
            Return _ListViewHeadline_MainBriefCaseFileType_1Normal
        End Get
        Set(value As String)
            _ListViewHeadline_MainBriefCaseFileType_1Normal = value
        End Set
    End Property

    Private _ListViewHeadline_MainBriefCaseFileSize_1Normal As String
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - Größe' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - Größe' an.")>
    Public Overridable Property ListViewHeadline_MainBriefCaseFileSize_1Normal() As String
        Get
            Return _ListViewHeadline_MainBriefCaseFileSize_1Normal
        End Get
        Set(value As String)
            _ListViewHeadline_MainBriefCaseFileSize_1Normal = value
        End Set
    End Property

    Private _ListViewHeadline_MainBriefCaseLastOpenDate_1Normal As String
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - zuletzt geöffnet am' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - zuletzt geöffnet am' an.")>
    Public Overridable Property ListViewHeadline_MainBriefCaseLastOpenDate_1Normal() As String
        Get
            Return _ListViewHeadline_MainBriefCaseLastOpenDate_1Normal
        End Get
        Set(value As String)
            _ListViewHeadline_MainBriefCaseLastOpenDate_1Normal = value
        End Set
    End Property

    Private _ListViewHeadline_MainBriefCaseLastOpenUser_1Normal As String
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - zuletzt geöffnet von' an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aktenkoffer  - zuletzt geöffnet von' an.")>
    Public Overridable Property ListViewHeadline_MainBriefCaseLastOpenUser_1Normal() As String
        Get
            Return _ListViewHeadline_MainBriefCaseLastOpenUser_1Normal
        End Get
        Set(value As String)
            _ListViewHeadline_MainBriefCaseLastOpenUser_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The #ordner# token is kept as literal text in this class. If a translation drops the
    ''' token, nothing here adds it back.
    ''' </summary>
    Private _mnu_MainBriefCase_CopyFolder As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Kontextmenüs für 'Aktenkoffer - Kopieren des aktuellen Verzeichnis mit Inhalt in die Zwischenablage' ein.
    ''' Platzhalter #ordner# - für Verzeichnis-Name welches kopiert wird
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Kontextmenüs für 'Aktenkoffer - Kopieren des aktuellen Verzeichnis mit Inhalt in die Zwischenablage' ein." & vbNewLine &
                          "Platzhalter #ordner# - für Verzeichnis-Name welches kopiert wird")>
    Public Overridable Property mnu_MainBriefCase_CopyFolder() As String
        Get
            Return _mnu_MainBriefCase_CopyFolder
        End Get
        Set(value As String)
            _mnu_MainBriefCase_CopyFolder = value
        End Set
    End Property

    ''' <summary>
    ''' The paste caption uses the same #ordner# token as the copy caption, but here it names
    ''' the target folder. Both entries are stored and returned independently.
    ''' </summary>
    Private _mnu_MainBriefCase_PasteFolder As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Kontextmenüs für 'Aktenkoffer - Einfügen aus der Zwischenablage in das aktuelle Verzeichnis' ein.
    ''' Platzhalter #ordner# - für Verzeichnis-Name in welches eingefügt wird
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Kontextmenüs für 'Aktenkoffer - Einfügen aus der Zwischenablage in das aktuelle Verzeichnis' ein." & vbNewLine &
                          "Platzhalter #ordner# - für Verzeichnis-Name in welches eingefügt wird")>
    Public Overridable Property mnu_MainBriefCase_PasteFolder() As String
        Get
            Return _mnu_MainBriefCase_PasteFolder
        End Get
        Set(value As String)
            _mnu_MainBriefCase_PasteFolder = value
        End Set
    End Property

    Private _Message_MainBriefCaseDeleteFolder As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für das Löschen von Aktenkoffer-Ordnern ein.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Nachricht für das Löschen von Aktenkoffer-Ordnern ein.")>
    Public Overridable Property Message_MainBriefCaseDeleteFolder() As String
        Get
            Return _Message_MainBriefCaseDeleteFolder
        End Get
        Set(value As String)
            _Message_MainBriefCaseDeleteFolder = value
        End Set
    End Property

    Private _Message_MainBriefCaseDeleteFiles As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für das Löschen von Aktenkoffer-Dateien ein.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Nachricht für das Löschen von Aktenkoffer-Dateien ein.")>
    Public Overridable Property Message_MainBriefCaseDeleteFiles() As String
        Get
            Return _Message_MainBriefCaseDeleteFiles
        End Get
        Set(value As String)
            _Message_MainBriefCaseDeleteFiles = value
        End Set
    End Property

    ''' <summary>
    ''' This message names three tokens: #return#, #dateiname# and #maxgrösse#. This class
    ''' neither checks that a translation contains them nor fills them in, so each must be
    ''' spelled exactly as listed, including the ö.
    ''' </summary>
    Private _Message_MainBriefCaseOutrunMaxFileSize As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für das Überschreiten der maximalen Dateigröße von Aktenkoffer-Dateien ein
    ''' Platzhalter #return# - für Umbruch, #dateiname# - für Dateiname, #maxgrösse# - für maximale Dateigröße
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Nachricht für das Überschreiten der maximalen Dateigröße von Aktenkoffer-Dateien ein" & vbNewLine &
    "Platzhalter #return# - für Umbruch, #dateiname# - für Dateiname, #maxgrösse# - für maximale Dateigröße")>
    Public Overridable Property Message_MainBriefCaseOutrunMaxFileSize() As String
        Get
            Return _Message_MainBriefCaseOutrunMaxFileSize
        End Get
        Set(value As String)
            _Message_MainBriefCaseOutrunMaxFileSize = value
        End Set
    End Property

    Private _Message_MainBriefNoDefaultMail As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht ein, wenn bei diesem Kunden keine Standardemailadresse hinterlegt ist
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie die Nachricht ein, wenn bei diesem Kunden keine Standardemailadresse hinterlegt ist")>
    Public Overridable Property Message_MainBriefNoDefaultMail() As String
        Get
            Return _Message_MainBriefNoDefaultMail
        End Get
        Set(value As String)
            _Message_MainBriefNoDefaultMail = value
        End Set
    End Property

    ''' <summary>
    ''' The three folder-info messages each list #return# and #anzahlordner#. Each is a separate
    ''' entry, so a translation has to keep the tokens in all three.
    ''' </summary>
    Private _Message_MainBriefCaseFolderInfo_Folder As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für die Anzahl der Ordner ein
    ''' Platzhalter #return# - für Umbruch, #anzahlordner# - für Anzahl der Ordner
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht für die Anzahl der Ordner ein" & vbNewLine &
         "Platzhalter #return# - für Umbruch, #anzahlordner# - für Anzahl der Ordner")>
    Public Overridable Property Message_MainBriefCaseFolderInfo_Folder() As String
        Get
            Return _Message_MainBriefCaseFolderInfo_Folder
        End Get
        Set(value As String)
            _Message_MainBriefCaseFolderInfo_Folder = value
        End Set
    End Property

    ''' <summary>
    ''' For this message the description assigns the token #anzahlordner# to the number of
    ''' events. Translators keep that exact token name even though it counts events here.
    ''' </summary>
    Private _Message_MainBriefCaseFolderInfo_Event As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für die Anzahl der Ordner ein
    ''' Platzhalter #return# - für Umbruch, #anzahlordner# - für Anzahl der Ereignisse
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht für die Anzahl der Ordner ein" & vbNewLine &
         "Platzhalter #return# - für Umbruch, #anzahlordner# - für Anzahl der Ereignisse")>
    Public Overridable Property Message_MainBriefCaseFolderInfo_Event() As String
        Get
            Return _Message_MainBriefCaseFolderInfo_Event
        End Get
        Set(value As String)
            _Message_MainBriefCaseFolderInfo_Event = value
        End Set
    End Property

    ''' <summary>
    ''' Here the same #anzahlordner# token stands for the number of documents, as the
    ''' description states.
    ''' </summary>
    Private _Message_MainBriefCaseFolderInfo_Document As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für die Anzahl der Ordner ein
    ''' Platzhalter #return# - für Umbruch, #anzahlordner# - für Anzahl der Belege
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht für die Anzahl der Ordner ein" & vbNewLine &
         "Platzhalter #return# - für Umbruch, #anzahlordner# - für Anzahl der Belege")>
    Public Overridable Property Message_MainBriefCaseFolderInfo_Document() As String
        Get
            Return _Message_MainBriefCaseFolderInfo_Document
        End Get
        Set(value As String)
            _Message_MainBriefCaseFolderInfo_Document = value
        End Set
    End Property

    ''' <summary>
    ''' The tokens #anzahldateien# and #grössedateien# are matched as typed, so a translation
    ''' must keep the ö and the double s unchanged.
    ''' </summary>
    Private _Message_MainBriefCaseFileInfo As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für die Anzahl der Ordner ein
    ''' Platzhalter #return# - für Umbruch, #anzahldateien# - für Anzahl der Dateien, #grössedateien# - für gesamte Größe der Dateien
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht für die Anzahl der Ordner ein" & vbNewLine &
         "Platzhalter #return# - für Umbruch, #anzahldateien# - für Anzahl der Dateien, #grössedateien# - für gesamte Größe der Dateien")>
    Public Overridable Property Message_MainBriefCaseFileInfo() As String
        Get
            Return _Message_MainBriefCaseFileInfo
        End Get
        Set(value As String)
            _Message_MainBriefCaseFileInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The description lists #dateiname# and #maxgrösse# for this message too. The text is
    ''' still stored and returned unchanged, whatever tokens it contains.
    ''' </summary>
    Private _Message_MainBriefCaseFileAlreadyOpen As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für das wiederholte Öffnen einer Datei an
    ''' Platzhalter #return# - für Umbruch, #dateiname# - für Dateiname, #maxgrösse# - für maximale Dateigröße
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht für das wiederholte Öffnen einer Datei an" & vbNewLine &
         "Platzhalter #return# - für Umbruch, #dateiname# - für Dateiname, #maxgrösse# - für maximale Dateigröße")>
    Public Overridable Property Message_MainBriefCaseFileAlreadyOpen() As String
        Get
            Return _Message_MainBriefCaseFileAlreadyOpen
        End Get
        Set(value As String)
            _Message_MainBriefCaseFileAlreadyOpen = value
        End Set
    End Property

    Private _Message_MainBriefCaseFileNotSaved As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für den Versuch ein, eine nicht gespeicherte Datei zu öffnen.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht für den Versuch ein, eine nicht gespeicherte Datei zu öffnen." & vbNewLine &
         "Platzhalter #return# - für Umbruch")>
    Public Overridable Property Message_MainBriefCaseFileNotSaved() As String
        Get
            Return _Message_MainBriefCaseFileNotSaved
        End Get
        Set(value As String)
            _Message_MainBriefCaseFileNotSaved = value
        End Set
    End Property

    Private _Message_MainBriefCaseEditModeActive As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für den Versuch ein, eine nicht gespeicherte Datei zu öffnen.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht für den Versuch ein, eine nicht gespeicherte Datei zu öffnen." & vbNewLine &
         "Platzhalter #return# - für Umbruch")>
    Public Overridable Property Message_MainBriefCaseEditModeActive() As String
        Get
            Return _Message_MainBriefCaseEditModeActive
        End Get
        Set(value As String)
            _Message_MainBriefCaseEditModeActive = value
        End Set
    End Property

    ''' <summary>
    ''' The description quotes the intended full sentence so translators can see it in the grid.
    ''' The property itself starts as Nothing, not as that sentence.
    ''' </summary>
    Private _Message_MainBriefCaseScannerException As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht 'Fehler beim Ansprechen der Scanner-Hardware. Stellen Sie sicher, dass ein Scanner angeschlossen und ein WIA-Treiber installiert ist.' ein.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht 'Fehler beim Ansprechen der Scanner-Hardware. Stellen Sie sicher, dass ein Scanner angeschlossen und ein WIA-Treiber installiert ist.' ein.")>
    Public Overridable Property Message_MainBriefCaseScannerException() As String
        Get
            Return _Message_MainBriefCaseScannerException
        End Get
        Set(value As String)
            _Message_MainBriefCaseScannerException = value
        End Set
    End Property

    Private _Message_MainBriefCaseSaveScanException As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht 'Unbekannter Fehler beim Speichern des gescannten Dokuments' ein.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht 'Unbekannter Fehler beim Speichern des gescannten Dokuments' ein.")>
    Public Overridable Property Message_MainBriefCaseSaveScanException() As String
        Get
            Return _Message_MainBriefCaseSaveScanException
        End Get
        Set(value As String)
            _Message_MainBriefCaseSaveScanException = value
        End Set
    End Property

    ''' <summary>
    ''' This entry is filed under the category "Main", not "Main_BriefCase", so the property
    ''' grid lists it apart from the other briefcase texts even though it sits in this region.
    ''' </summary>
    Private _Message_MainBriefCaseScanUpdateWiaWindowsXP As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'WIA-Treiber Installation' ein.
    ''' </summary>
    <CategoryAttribute("Main"),
     DescriptionAttribute("Hier geben Sie die Nachricht für 'WIA-Treiber Installation' ein.")>
    Public Overridable Property Message_MainBriefCaseScanUpdateWiaWindowsXP() As String
        Get
            Return _Message_MainBriefCaseScanUpdateWiaWindowsXP
        End Get
        Set(value As String)
            _Message_MainBriefCaseScanUpdateWiaWindowsXP = value
        End Set
    End Property

    ''' <summary>
    ''' This message lists #return# and #ordner#. As with the others, the tokens stay literal
    ''' text in the stored value.
    ''' </summary>
    Private _Message_MainBriefCaseCancel As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Abfrage - Abbrechen der Eingabe' ein.
    ''' Platzhalter #return# - für Umbruch, #ordner# - für Ordner-Name
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht für 'Abfrage - Abbrechen der Eingabe' ein." & vbNewLine &
         "Platzhalter #return# - für Umbruch, #ordner# - für Ordner-Name")>
    Public Overridable Property Message_MainBriefCaseCancel() As String
        Get
            Return _Message_MainBriefCaseCancel
        End Get
        Set(value As String)
            _Message_MainBriefCaseCancel = value
        End Set
    End Property

    Private _msg_BriefCase_Copy As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht ein für 'Aktenkoffer - Kopierfunktion - Hinweis welches Verzeichnis aktuell kopiert wird' ein.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht ein für 'Aktenkoffer - Kopierfunktion - Hinweis welches Verzeichnis aktuell kopiert wird' ein.")>
    Public Overridable Property msg_BriefCase_Copy() As String
        Get
            Return _msg_BriefCase_Copy
        End Get
        Set(value As String)
            _msg_BriefCase_Copy = value
        End Set
    End Property

    Private _msg_BriefCase_Paste As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht ein für 'Aktenkoffer - Kopierfunktion - Hinweis in welches Verzeichnis die Verzeichnisse und Dateien aus der Zwischenablage eingefügt werden.' ein.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht ein für 'Aktenkoffer - Kopierfunktion - Hinweis in welches Verzeichnis die Verzeichnisse und Dateien aus der Zwischenablage eingefügt werden.' ein.")>
    Public Overridable Property msg_BriefCase_Paste() As String
        Get
            Return _msg_BriefCase_Paste
        End Get
        Set(value As String)
            _msg_BriefCase_Paste = value
        End Set
    End Property

    ''' <summary>
    ''' No placeholder is listed for this notice, so whatever text is entered is returned as it
    ''' stands.
    ''' </summary>
    Private _msg_BriefCase_Paste_DoubleEntry As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht ein für 'Aktenkoffer - Kopierfunktion - Hinweis - Doppelte Einträge übergangen' ein.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"), DescriptionAttribute(
         "Hier geben Sie die Nachricht ein für 'Aktenkoffer - Kopierfunktion - Hinweis - Doppelte Einträge übergangen' ein.")>
    Public Overridable Property msg_BriefCase_Paste_DoubleEntry() As String
        Get
            Return _msg_BriefCase_Paste_DoubleEntry
        End Get
        Set(value As String)
            _msg_BriefCase_Paste_DoubleEntry = value
        End Set
    End Property

    ''' <summary>
    ''' The folder name entries are stored like any other text. Nothing here rejects an empty
    ''' value or Nothing.
    ''' </summary>
    Private _Message_MainBriefEventFolderName As String
    ''' <summary>
    ''' Hier geben Sie den Namen des Ereignisse-Ordner an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie den Namen des Ereignisse-Ordner an.")>
    Public Overridable Property Message_MainBriefEventFolderName() As String
        Get
            Return _Message_MainBriefEventFolderName
        End Get
        Set(value As String)
            _Message_MainBriefEventFolderName = value
        End Set
    End Property

    Private _Message_MainBriefCaseDeletedEventCaption As String
    ''' <summary>
    ''' Hier geben Sie den Text für ein gelöschtes Ereignis an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie den Text für ein gelöschtes Ereignis an.")>
    Public Overridable Property Message_MainBriefCaseDeletedEventCaption() As String
        Get
            Return _Message_MainBriefCaseDeletedEventCaption
        End Get
        Set(value As String)
            _Message_MainBriefCaseDeletedEventCaption = value
        End Set
    End Property

    Private _Message_MainBriefDocumentFolderName As String
    ''' <summary>
    ''' Hier geben Sie den Namen des Belege-Ordner an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie den Namen des Belege-Ordner an.")>
    Public Overridable Property Message_MainBriefDocumentFolderName() As String
        Get
            Return _Message_MainBriefDocumentFolderName
        End Get
        Set(value As String)
            _Message_MainBriefDocumentFolderName = value
        End Set
    End Property

    Private _Message_MainBriefCaseDeletedDocumentCaption As String
    ''' <summary>
    ''' Hier geben Sie den Text für einen gelöschten Beleg an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie den Text für einen gelöschten Beleg an.")>
    Public Overridable Property Message_MainBriefCaseDeletedDocumentCaption() As String
        Get
            Return _Message_MainBriefCaseDeletedDocumentCaption
        End Get
        Set(value As String)
            _Message_MainBriefCaseDeletedDocumentCaption = value
        End Set
    End Property

    Private _Message_MainBriefDocumentCollectiveBillFolderName As String
    ''' <summary>
    ''' Hier geben Sie den Namen des Sammelrechnungs-Ordner an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie den Namen des Sammelrechnungs-Ordner an.")>
    Public Overridable Property Message_MainBriefDocumentCollectiveBillFolderName() As String
        Get
            Return _Message_MainBriefDocumentCollectiveBillFolderName
        End Get
        Set(value As String)
            _Message_MainBriefDocumentCollectiveBillFolderName = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other folder names, this one is independent. Setting it does not change the
    ''' event, document, collective bill or event type folder names.
    ''' </summary>
    Private _Message_MainBriefcaseKanBanStepFolderName As String
    ''' <summary>
    ''' Hier geben Sie den Namen des KanBanStep-Ordner an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie den Namen des KanBanStep-Ordner an.")>
    Public Overridable Property Message_MainBriefcaseKanBanStepFolderName() As String
        Get
            Return _Message_MainBriefcaseKanBanStepFolderName
        End Get
        Set(value As String)
            _Message_MainBriefcaseKanBanStepFolderName = value
        End Set
    End Property

    Private _Message_MainBriefcaseEventTypeFolderName As String
    ''' <summary>
    ''' Hier geben Sie den Namen des Eregnisarten-Ordner an.
    ''' </summary>
    <CategoryAttribute("Main_BriefCase"),
     DescriptionAttribute("Hier geben Sie den Namen des Eregnisarten-Ordner an.")>
    Public Overridable Property Message_MainBriefcaseEventTypeFolderName() As String
        Get
            Return _Message_MainBriefcaseEventTypeFolderName
        End Get
        Set(value As String)
            _Message_MainBriefcaseEventTypeFolderName = value
        End Set
    End Property

#End Region

#End Region

#End Region

End Class
