Imports System.ComponentModel
Imports JalraTor.Tools

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Module: EbayArticleExprot"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Max Abfertigungszeit' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Max Abfertigungszeit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_DispatchMaxTime() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Rücknahme' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Rücknahme' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_ReturnPolicyAccept() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Dauer' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Dauer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_Duration() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Bezeichnung' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Bezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_Name() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Zusatz-Bezeichnung' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Zusatz-Bezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_NameSub() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Preis' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_Price() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Ebay-Kategorie' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Ebay-Kategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_EbayCategory() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Zahlungsart' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Zahlungsart' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_Payment() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Versandart' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Versandart' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_ShippingType() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Versandkosten' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Versandkosten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_ShippingCost() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Zusatz-Versandkosten' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Zusatz-Versandkosten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_ShippingCostAdd() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Versand-Priorität' ein.
    ''' </summary>
    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Versand-Priorität' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_ShippingPriority() As Text

#End Region

#Region "Module: FAS_Export"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'FIBU - Export - Starten' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'FIBU - Export - Starten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_FAS_Export_Start() As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Debitoren -  Überschrift' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Debitoren -  Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FAS_Export_Debitor_Headline() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Buchungen - Überschrift' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Buchungen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FAS_Export_Booking_Headline() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Buchungen - Startdatum der Buchungssätze' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Buchungen - Startdatum der Buchungssätze' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FAS_Export_Booking_StartDate() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Buchungen - Enddatum der Buchungssätze' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Buchungen - Enddatum der Buchungssätze' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FAS_Export_Booking_EndDate() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Verzeichnis-Selektion' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Verzeichnis-Selektion' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FAS_Export_FolderSelection() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Kodierung der Datei' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Kodierung der Datei' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FAS_Export_Coding() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Schlüssel-Feld' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU - Export - Schlüssel-Feld' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FAS_Export_KeyField() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Sachkontenlänge' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Sachkontenlänge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FAS_Export_Booking_AccountLength() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'FIBU - Export - Verzeichnis-Selektion' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'FIBU - Export - Verzeichnis-Selektion' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_FAS_Export_FolderSelection() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Mit Headerinformation' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Mit Headerinformation' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_WithHeader() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Mit Überschrift' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Mit Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_WithHeadline() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Nach Export Verzeichnis öffnen' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Nach Export Verzeichnis öffnen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_OpenFolder() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Übergabe mit den bereits übergebene Buchungssätze im Zeitraum' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Übergabe mit den bereits übergebene Buchungssätze im Zeitraum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_Booking_AlreadyTransfer() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Übergabe von Rechnungs-Umlagen' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Übergabe von Rechnungs-Umlagen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_Booking_Assesments() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Festschreibung' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Festschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_Booking_Fixation() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Kein Jahr' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Kein Jahr' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_Booking_NoYear() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Kein Prefix' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Kein Prefix' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_Booking_NoPrefix() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Inland' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Inland' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_Booking_Inland() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - EG Ausland' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - EG Ausland' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_Booking_EGOutland() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Ausland' ein.
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'FIBU - Export - Ausland' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_FAS_Export_Booking_Outland() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'FIBU - Export - Datev-Datei' ein.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'FIBU - Export - Datev-Datei' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_FAS_Export_FileDATEV() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'FIBU - Export - Text-Datei' ein.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'FIBU - Export - Text-Datei' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_FAS_Export_FileText() As Text

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'FIBU - Export - Fehlende Verzeichnisangabe' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Nachricht für 'FIBU - Export - Fehlende Verzeichnisangabe' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_FAS_Export_MissedFolder() As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'FIBU - Export - Falsche Verzeichnisangabe' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Nachricht für 'FIBU - Export - Falsche Verzeichnisangabe' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_FAS_Export_FailedFolder() As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'FIBU - Export - Fehlende Lizenzangaben' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Nachricht für 'FIBU - Export - Fehlende Lizenzangaben' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_FAS_Export_MissedLicenceInfo() As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'FIBU - Export - Fehlende Auswahl der Kasse' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("FAS_Export")>
    <Description("Hier geben Sie die Nachricht für 'FIBU - Export - Fehlende Auswahl der Kasse' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_FAS_Export_MissedCashregister() As String

#End Region

#Region "Module: ArticleGroup"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Gruppe' ein.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Gruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_ArticleGroup() As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Gruppe - Überschrift' ein.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Gruppe - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ArticleGroup_Headline() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Gruppe - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Gruppe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ArticleGroup_Headline_Register() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Gruppe - Artikel-Auswahl' ein.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Gruppe - Artikel-Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ArticleGroup_Article() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Gruppe - Info' ein.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Gruppe - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ArticleGroup_Info() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Gruppe - Artikel-Auswahl' ein.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Gruppe - Artikel-Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ArticleGroup_Article() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Matchcode' ein.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_ArticleMatchcode() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Beschreibung 1' ein.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Beschreibung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_ArticleDescription1() As String

#End Region

End Class
