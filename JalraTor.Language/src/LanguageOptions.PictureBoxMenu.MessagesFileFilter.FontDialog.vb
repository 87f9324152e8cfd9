' Declares part of the LanguageOptions settings class: auto-implemented, overridable properties
' that hold captions for a font dialog, info texts for file-type filters and tooltip texts for
' menu picture boxes. No member holds logic. Each one keeps the value last assigned and is Nothing
' until a caller or a derived class sets it. The Category and Description attributes group and
' describe the properties when the object is shown in a PropertyGrid or a designer, under the
' three categories FontDialog, MessagesFileFilter and Menu. The font dialog entries are typed as
' TextType or Text and marked for content serialization, while every other entry is a plain
' String.
Option Explicit On
Option Infer Off
Option Strict On

Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "KanBan"

    ''' <summary>
    ''' Unlike the string entries further down, this property is typed as TextType and marked with
    ''' Content visibility. A designer serializer therefore writes out the public members of the
    ''' object it holds rather than emitting a new object for the property. The generated code sets
    ''' those members on the existing instance, so the property must not be Nothing when that code
    ''' runs.
    ''' </summary>
    <Category("FontDialog")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'OK' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ButtonFontDialog_OK As TextType

    ''' <summary>
    ''' This pairs with the OK caption and follows the same TextType and Content serialization rule.
    ''' Because it is Overridable, a derived language class can replace the accessors, for example
    ''' to return a fixed caption, without changing callers that use the base type.
    ''' </summary>
    <Category("FontDialog")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ButtonFontDialog_Cancel As TextType

    ''' <summary>
    ''' The five font style labels use the Text type rather than the TextType used by the two button
    ''' captions. Code that fills both groups has to create the matching type for each. Content
    ''' visibility applies here too, so each label object has to exist before designer-generated
    ''' code assigns its members.
    ''' </summary>
    <Category("FontDialog")>
    <Description("Hier geben Sie die Beschriftung für den Schriftstil 'Normal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property FontDialog_FontStyleRegular As Text

    ''' <summary>
    ''' This follows the same Text type and Content serialization rule as the Regular label.
    ''' </summary>
    <Category("FontDialog")>
    <Description("Hier geben Sie die Beschriftung für den Schriftstil 'Fett' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property FontDialog_FontStyleBold As Text

    <Category("FontDialog")>
    <Description("Hier geben Sie die Beschriftung für den Schriftstil 'Kursiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property FontDialog_FontStyleItalic As Text

    ''' <summary>
    ''' This entry and the Strikethrough entry below follow the same pattern as the other style
    ''' labels. Being auto-properties without initializers, they stay Nothing until something
    ''' assigns them.
    ''' </summary>
    <Category("FontDialog")>
    <Description("Hier geben Sie die Beschriftung für den Schriftstil 'Unterstrichen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property FontDialog_FontStyleUnderline As Text

    <Category("FontDialog")>
    <Description("Hier geben Sie die Beschriftung für den Schriftstil 'Durchgestrichen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property FontDialog_FontStyleStrikethrough As Text

    ''' <summary>
    ''' This begins the MessagesFileFilter strings. They carry no DesignerSerializationVisibility
    ''' attribute, so they keep the default Visible setting, and a designer stores the string value
    ''' itself rather than the members of an object.
    ''' </summary>
    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'alle Dateien (*.*)' ein.")>
    Public Overridable Property InfoMessageFilterAllFiles As String

    ''' <summary>
    ''' The combined text-file entry is its own property, separate from the Csv and Txt entries at
    ''' the end of this group. Setting one therefore does not change the others.
    ''' </summary>
    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'alle Textdateien (*.txt, *.csv)' ein.")>
    Public Overridable Property InfoMessageFilterAllTextFiles As String

    ''' <summary>
    ''' This entry stands alone like the filter strings around it, with no link in this class to any
    ''' other property.
    ''' </summary>
    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'CS-Importdateien (*.cstxt)' ein.")>
    Public Overridable Property InfoMessageFilterCsImportFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'Word-Vorlagen (*.dot)' ein.")>
    Public Overridable Property InfoMessageFilterDotFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'Word-Dokumente (*.doc)' ein.")>
    Public Overridable Property InfoMessageFilterDocFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'Pdf-Dokumente (*.pdf)' ein.")>
    Public Overridable Property InfoMessageFilterPdfFiles As String

    ''' <summary>
    ''' The combined image entry sits apart from the per-format entries that follow (Bmp through
    ''' Wmf). Each of those is assigned independently, so a language that fills only this one leaves
    ''' the per-format ones as Nothing.
    ''' </summary>
    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'Alle Bildformate (bmp;emf;gif;ico;jpg;jpeg;png;tif;wmf)' ein.")>
    Public Overridable Property InfoMessageFilterAllImageFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'BMP Bildformat (*.bmp)' ein.")>
    Public Overridable Property InfoMessageFilterBmpFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'EMF Bildformat (*.emf)' ein.")>
    Public Overridable Property InfoMessageFilterEmfFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'GIF Bildformat (*.gif)' ein.")>
    Public Overridable Property InfoMessageFilterGifFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'ICO Bildformat (*.ico)' ein.")>
    Public Overridable Property InfoMessageFilterIconFiles As String

    ''' <summary>
    ''' Jpeg and Jpg are two distinct properties, so each needs its own text even though both name
    ''' JPEG images.
    ''' </summary>
    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'JPEG Bildformat (Jpeg) (*.jpeg)' ein.")>
    Public Overridable Property InfoMessageFilterJpegFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'JPG Bildformat (Jpg) (*.jpg)' ein.")>
    Public Overridable Property InfoMessageFilterJpgFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'PNG Bildformat' (*.png)' ein.")>
    Public Overridable Property InfoMessageFilterPngFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'TIF Bildformat' (*.tif)' ein.")>
    Public Overridable Property InfoMessageFilterTifFiles As String

    ''' <summary>
    ''' This is the last of the image-format entries and is declared the same way as the ones before
    ''' it.
    ''' </summary>
    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'WMF Bildformat' (*.wmf)' ein.")>
    Public Overridable Property InfoMessageFilterWmfFiles As String

    ''' <summary>
    ''' This Csv entry and the Txt entry below are the single-format counterparts of the combined
    ''' text-file entry declared earlier in this group.
    ''' </summary>
    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'CSV Textformat' (*.csv)' ein.")>
    Public Overridable Property InfoMessageFilterCsvFiles As String

    <Category("MessagesFileFilter")>
    <Description("Hier geben Sie die Info des Datei-Filters für 'TXT Textformat' (*.txt)' ein.")>
    Public Overridable Property InfoMessageFilterTxtFiles As String


    ''' <summary>
    ''' This begins the Menu category, with one String tooltip text per picture-box button, all
    ''' declared the same way. Each name ends in _3ToolTipNormal. Code that shows these texts gets
    ''' Nothing for any entry that has not been assigned.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Abdocken' an.")>
    Public Overridable Property PictureBoxUndock_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Ereignis' an.")>
    Public Overridable Property PictureBoxEvent_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Wiedervorlage' an.")>
    Public Overridable Property PictureBoxReminder_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Historie' an.")>
    Public Overridable Property PictureBoxHistory_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Handelsvertretung' an.")>
    Public Overridable Property PictureBoxCommercialAgency_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Fakturation' an.")>
    Public Overridable Property PictureBoxBilling_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zahlungseingang' an.")>
    Public Overridable Property PictureBoxIncomingPayments_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Warenzugang' an.")>
    Public Overridable Property PictureBoxInwardGoodsMovement_3ToolTipNormal As String

    ''' <summary>
    ''' Save info and its history have separate tooltip texts, so they can be worded independently.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Speicher-Informationen' an.")>
    Public Overridable Property PictureBoxSaveInfo_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'History der Speicher-Informationen' an.")>
    Public Overridable Property PictureBoxSaveInfoHistory_3ToolTipNormal As String

    ''' <summary>
    ''' Address linking and the following document linking entry are separate properties with no
    ''' shared value.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Adress-Verkettung' an.")>
    Public Overridable Property PictureBoxAddressLinking_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Dokument-Verkettung' an.")>
    Public Overridable Property PictureBoxDocumentLinking_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Kopie (PDF) anzeigen' an.")>
    Public Overridable Property PictureBoxCopyPdf_3ToolTipNormal As String

    ''' <summary>
    ''' This and the next entry are navigation tooltips, one for going to the incoming payments and
    ''' one for going to the document.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'gehe zu Zahlungseingänge der ausgewählten Rechnung' an.")>
    Public Overridable Property PictureBoxGotoIncomingPayments_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'gehe zur Rechnung' an.")>
    Public Overridable Property PictureBoxGotoDocument_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zahlungsplan' an.")>
    Public Overridable Property PictureBoxPaymentShedule_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Excel-Kalkulation' anzeigen' an.")>
    Public Overridable Property PictureBoxExcelCalculation_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Termineingabe' an.")>
    Public Overridable Property PictureBoxMeeting_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Aufklappen / Zuklappen' an.")>
    Public Overridable Property PictureBoxCollapseExpand_3ToolTipNormal As String

    ''' <summary>
    ''' This entry follows the same String declaration as the rest of the Menu group.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Word' an.")>
    Public Overridable Property PictureBoxLetter_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'JIRA-Ticket anlegen' an.")>
    Public Overridable Property PictureBoxJira_3ToolTipNormal As String

    ''' <summary>
    ''' The plain report tooltip and its three variants (_IP, _DME, _Dunning) are four independent
    ''' properties. A language has to fill each one for every variant button to show a text.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Übergabe an Liste' an.")>
    Public Overridable Property PictureBoxReport_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Übergabe an Liste - Zahlungseingang' an.")>
    Public Overridable Property PictureBoxReport_IP_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Übergabe an Liste - D.T.A (Datenträgeraustausch)' an.")>
    Public Overridable Property PictureBoxReport_DME_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Übergabe an Liste - Mahnungen von heute' an.")>
    Public Overridable Property PictureBoxReport_Dunning_3ToolTipNormal As String

    ''' <summary>
    ''' Direct printing has its own tooltip, distinct from the report-list entries above it.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Direktdruck' an.")>
    Public Overridable Property PictureBoxReportDirect_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Übergabe an Etikett' an.")>
    Public Overridable Property PictureBoxLabel_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Übergabe an E-Mail' an.")>
    Public Overridable Property PictureBoxEMail_3ToolTipNormal As String

    ''' <summary>
    ''' This begins the ShowEdit set: the base entry plus the Variable, RestoreCurrent and
    ''' DeleteVariable entries, each an independent String.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'ShowEdit' an.")>
    Public Overridable Property PictureBoxShowEdit_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Variable-Auswahl öffnen' an.")>
    Public Overridable Property PictureBoxShowEditVariable_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Standard wiederherstellen' an.")>
    Public Overridable Property PictureBoxShowEditRestoreCurrent_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Entfernen der Variablen' an.")>
    Public Overridable Property PictureBoxShowEditDeleteVariable_3ToolTipNormal As String

    ''' <summary>
    ''' This and the ButtonDown entry after it form the up and down pair and are the last properties
    ''' in the KanBan region of this class.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Block nach oben' an.")>
    Public Overridable Property PictureBoxButtonUp_3ToolTipNormal As String

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Block nach unten' an.")>
    Public Overridable Property PictureBoxButtonDown_3ToolTipNormal As String


#End Region

End Class
