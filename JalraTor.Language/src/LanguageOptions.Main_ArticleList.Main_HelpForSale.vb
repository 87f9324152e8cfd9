' Holds the display captions, column headers and messages for the sales-aid, article-reference and
' sample screens as plain auto-properties of the partial LanguageOptions class, with no logic of
' their own. Each property carries three attributes. Category groups it in a PropertyGrid,
' Description supplies the German help text shown for it, and
' DesignerSerializationVisibility.Content tells the designer to serialize the object's contents
' rather than a reference to it. Every value stays Nothing until something assigns it, and the
' Implements clause here applies to the whole class across all its partial parts.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "local Declarations"

#Region "LanguageOptions - Parts declared as SubClasses"

#Region "Main_HelpForSale"

    ''' <summary>
    ''' Category strings must match exactly across entries for the PropertyGrid to show them in one
    ''' group; a misspelled "Main_HelpForSale" would open a separate group.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSale_Info As Text

    ''' <summary>
    ''' Label caption for the online-access link; its text-box counterpart is
    ''' txt_Main_HelpForSale_OnlineAccess further down.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Online-Zugang (Link zum Katalog)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSale_OnlineAccess As Text

    ''' <summary>
    ''' Overridable lets a derived language class replace the accessor, for example to return a
    ''' fixed caption, without changing any caller.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Online-Zugang Benutzername' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSale_OnlineAccess_UserName As Text

    ''' <summary>
    ''' Password label caption only; it stores wording, never the credential itself.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Online-Zugang Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSale_OnlineAccess_Password As Text

    ''' <summary>
    ''' Buttons use TextType rather than Text; each btn_ property in this class follows that
    ''' pattern, so keep the type when adding a new button entry.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Verkaufshilfen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_HelpForSale As TextType

    ''' <summary>
    ''' Column headers are plain String, unlike the label and text-box captions; the four
    ''' lsv_clm_Main_HelpForSale_ columns mirror the txt_ fields Distributor, HelpForSale,
    ''' ControlDate and Count.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Verkaufshilfen - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_HelpForSale_Distributor As String

    ''' <summary>
    ''' Name repeats the section name (HelpForSale twice); since the property is public, renaming it
    ''' changes the class surface.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Verkaufshilfen - Verkaufshilfe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_HelpForSale_HelpForSale As String

    ''' <summary>
    ''' Holds only the header wording for the control-date column; no date format is defined by this
    ''' property.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Verkaufshilfen - Kontroll-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_HelpForSale_ControlDate As String

    ''' <summary>
    ''' Header for the count column, independent of txt_Main_HelpForSale_Count, so the two captions
    ''' may differ.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Verkaufshilfen - Anzahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_HelpForSale_Count As String

    ''' <summary>
    ''' Text-box captions start with txt_ and share the Text type with the lbl_ entries.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Verkaufshilfen - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSale_Distributor As Text

    ''' <summary>
    ''' Caption for the sales-aid text box itself, paired with the column
    ''' lsv_clm_Main_HelpForSale_HelpForSale.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Verkaufshilfen - Verkaufshilfe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSale_HelpForSale As Text

    ''' <summary>
    ''' Control-date text-box caption; it starts as Nothing like every other property here.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Verkaufshilfen - Kontroll-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSale_ControlDate As Text

    ''' <summary>
    ''' Count text-box caption; pairs with the count column header above.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Verkaufshilfen - Anzahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSale_Count As Text

    ''' <summary>
    ''' Information text-box caption, the counterpart of lbl_Main_HelpForSale_Info.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Verkaufshilfen - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSale_Info As Text

    ''' <summary>
    ''' Online-access text-box caption; together with the user-name and password entries it forms a
    ''' three-field group that mirrors the three lbl_ online-access labels.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Verkaufshilfen - Online-Zugang (Link zum Katalog)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSale_OnlineAccess As Text

    ''' <summary>
    ''' User-name text-box caption within that online-access group.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Verkaufshilfen - Online-Zugang Benutzername' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSale_OnlineAccess_UserName As Text

    ''' <summary>
    ''' Password text-box caption; closes the online-access group.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Verkaufshilfen - Online-Zugang Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSale_OnlineAccess_Password As Text

    ''' <summary>
    ''' The Description joins two lines with vbCrLf so the help pane shows the placeholder note on
    ''' its own line; the property stores the raw text with #return# still in it.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Nachricht für 'Haupt - Verkaufshilfen - Löschen' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_HelpForSale_Delete As String

    ''' <summary>
    ''' Three tokens, #return#, #Zeit# and #Benutzer#, are named in the description. A text such as
    ''' "Gelöscht am #Zeit# von #Benutzer#" holds both tokens literally, so they keep their exact
    ''' spelling whenever the text changes.
    ''' </summary>
    <Category("Main_HelpForSale")>
    <Description("Hier geben Sie die Nachricht für 'Haupt - Verkaufshilfen - Bereits Gelöscht' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_HelpForSale_Killed As String

#End Region

#Region "Main_ArticleList"

    ''' <summary>
    ''' Start of the Main_ArticleList group, which the PropertyGrid shows apart from
    ''' Main_HelpForSale because of the different Category string.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Artikelbezüge - Überschrift der Artikelbezüge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ArticleList_Headline_Register As Text

    ''' <summary>
    ''' Status caption shown while data is being searched; it pairs with the selection status label
    ''' that follows.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Artikellistung - Bearbeitungsstatus Suche Daten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ArticleList_Status_Search As Text

    ''' <summary>
    ''' Status caption for the selection state, the second of the two processing-status labels.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Artikellistung - Bearbeitungsstatus Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ArticleList_Status_Select As Text

    ''' <summary>
    ''' Main button for the article references, typed TextType like every button entry.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Artikelbezüge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_ArticleList As TextType

    ''' <summary>
    ''' Refresh button caption for the article listing.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Artikellistung - Aktualisierung der Anzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_ArticleList_Refresh As TextType

    ''' <summary>
    ''' Cancel button caption for stopping the data compilation; it stores wording only and triggers
    ''' nothing.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Artikellistung - Abbruch der Datenzusammenstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_ArticleList_Cancel As TextType

    ''' <summary>
    ''' First of the article-list column headers; like every lsv_clm_ entry it is a plain String.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Artikelnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_ArticleNumber As String

    ''' <summary>
    ''' Header for the distributor's own article number, kept apart from the internal number above.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Lieferant-Artikelnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_DistributorArticleNumber As String

    ''' <summary>
    ''' Article-code column header.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Artikel-Code' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_ArticleCode As String

    ''' <summary>
    ''' Match-code column header.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_MatchCode As String

    ''' <summary>
    ''' Descriptions 1 to 5 are five separate properties, one per column; adding a sixth needs a new
    ''' property, since nothing here indexes them.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Artikelbezeichnung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_ArticleDescription1 As String

    ''' <summary>
    ''' Header for description column 2.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Artikelbezeichnung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_ArticleDescription2 As String

    ''' <summary>
    ''' Header for description column 3.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Artikelbezeichnung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_ArticleDescription3 As String

    ''' <summary>
    ''' Header for description column 4.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Artikelbezeichnung 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_ArticleDescription4 As String

    ''' <summary>
    ''' Header for description column 5, the last of the numbered set.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Artikelbezeichnung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_ArticleDescription5 As String

    ''' <summary>
    ''' Distributor column header for the article list, separate from
    ''' lsv_clm_Main_HelpForSale_Distributor even though both describe a distributor.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_Distributor As String

    ''' <summary>
    ''' Header for the sales-quantity column; the name says Lot while the description says quantity.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Verkaufs-Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_Lot As String

    ''' <summary>
    ''' The description marks this price as an average, so the header wording can say that.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Verkaufs-Preis (Durchschnitt)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_Price As String

    ''' <summary>
    ''' Header for the sales-sum column.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Verkaufs-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_Sum As String

    ''' <summary>
    ''' First allowance-sum header; Allowance2Sum below is a separate column with its own caption.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Verkaufs-Rabatt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_AllowanceSum As String

    ''' <summary>
    ''' Header for the second allowance sum.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Verkaufs-Rabatt-Summe 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_Allowance2Sum As String

    ''' <summary>
    ''' Net-sum column header.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Verkaufs-Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_Net As String

    ''' <summary>
    ''' Headers for the last-document date, quantity and number form a set of three describing the
    ''' most recent document.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Datum letzter Beleg' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_LastDocumentDate As String

    ''' <summary>
    ''' Quantity on the last document.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Menge letzter Beleg' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_LastLot As String

    ''' <summary>
    ''' Number of the last document, the final column header of the article list.
    ''' </summary>
    <Category("Main_ArticleList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikelbezüge - Belegnummer letzter Beleg' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleList_LastDocumentNumber As String

#End Region

#Region "Main_Model"

    ''' <summary>
    ''' The Main_Model category has only this one property in this file, the sample-items headline
    ''' label.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Musterstück - Überschrift der Musterstücke' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Model_Headline_Register As Text

#End Region

#End Region

#End Region

End Class
