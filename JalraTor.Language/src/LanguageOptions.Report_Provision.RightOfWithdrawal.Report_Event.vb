' Declares, as one part of the LanguageOptions class, the captions and messages that can be
' localised for four areas: the event report search filter, the provision report search filter,
' the right-of-withdrawal screen and the invoicing screen. Every entry is an auto-implemented
' Overridable property with no initializer, so it holds its type's default value until something
' assigns it, and a derived class can replace its accessors. The three attributes on each property
' feed the System.ComponentModel design-time model. Category groups the entries under one heading
' in a property grid, and Description supplies the German help text shown for the selected entry.
' DesignerSerializationVisibility.Content tells a designer serializer to write out the members of
' the assigned object rather than the object reference. The Implements clause applies to the whole
' class, but no property here has its own Implements clause, so none of them fulfils a member of
' that interface.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Options Report - Event"
    ''' <summary>
    ''' The property grid heading comes from the Category string, not from the #Region name, so the
    ''' two can differ without effect. The first four entries pair a "from" and a "to" text box
    ''' caption for the event start date and the event end date.
    ''' </summary>
    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Ereignis - Start-Datum von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Event_SearchFilter_StartDateFrom As Text

    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Ereignis - Start-Datum bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Event_SearchFilter_StartDateTo As Text

    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Ereignis - End-Datum von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Event_SearchFilter_EndDateFrom As Text

    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Ereignis - End-Datum bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Event_SearchFilter_EndDateTo As Text

    ''' <summary>
    ''' Title is the only free-text search field in the event filter; it has a single caption, not a
    ''' from/to pair.
    ''' </summary>
    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Ereignis - Titel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Event_SearchFilter_Title As Text

    ''' <summary>
    ''' The three chk_ entries hold checkbox captions, and each description ties its checkbox to one
    ''' date query: capture date, start date or end date.
    ''' </summary>
    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Ereignis - Erfassungs-Datum Abfrage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Event_SearchFilter_NewDate As Text

    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Ereignis - Start-Datum Abfrage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Event_SearchFilter_StartDate As Text

    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Ereignis - End-Datum Abfrage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Event_SearchFilter_EndDate As Text

#End Region

#Region "Options Report - Provision"
    ''' <summary>
    ''' Report_Provision starts a new grid heading. By their names, the first two labels are the
    ''' headline of the report itself and the headline of its search filter area.
    ''' </summary>
    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Provision - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Provision_Report_Headline As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Provision - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Provision_SearchFilter_Headline As Text

    ''' <summary>
    ''' Each lbl_ entry from here on names one provision filter field: the document date, the
    ''' document number, the process number, and the customer's own document date and document
    ''' number.
    ''' </summary>
    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Provision - Beleg-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Provision_SearchFilter_DocumentDate As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Provision - Beleg-Numer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Provision_SearchFilter_DocumentNumber As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Provision - Beleg Vorgangs-Numer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Provision_SearchFilter_DocumentProcessNumber As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Provision - Beleg-Datum des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Provision_SearchFilter_CustomerDocumentDate As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Provision - Beleg-Numer des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Provision_SearchFilter_CustomerDocumentNumber As Text

    ''' <summary>
    ''' The txt_ captions follow the same pattern as the event report. Date fields get a From and a
    ''' To caption, while number fields get a single caption each.
    ''' </summary>
    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Provision - Beleg-Datum von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Provision_SearchFilter_DocumentDateFrom As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Provision - Beleg-Datum bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Provision_SearchFilter_DocumentDateTo As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Provision - Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Provision_SearchFilter_DocumentNumber As Text

    ''' <summary>
    ''' The process number text box sits alongside the document number box, matching the lbl_ entry
    ''' for the same field above.
    ''' </summary>
    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Provision - Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Provision_SearchFilter_DocumentProcessNumber As Text

    ''' <summary>
    ''' Customer document dates use their own From/To pair, kept apart from the internal document
    ''' date range above.
    ''' </summary>
    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Provision - Beleg-Datum des Kunden von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Provision_SearchFilter_CustomerDocumentDateFrom As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Provision - Beleg-Datum des Kunden bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Provision_SearchFilter_CustomerDocumentDateTo As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Provision - Beleg-Nummer des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Provision_SearchFilter_CustomerDocumentNumber As Text

    ''' <summary>
    ''' Only the two date ranges get checkbox captions here. The number fields have no matching chk_
    ''' entry in this file.
    ''' </summary>
    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Provision - Beleg-Datum Abfrage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Provision_SearchFilter_DocumentDate As Text

    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Provision - Beleg-Datum des Kunden Abfrage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Provision_SearchFilter_CustomerDocumentDate As Text

    ''' <summary>
    ''' Unlike its neighbours, this combo box item caption is typed String, so a property grid edits
    ''' it as one plain value rather than expanding an object.
    ''' </summary>
    <Category("Report_Provision")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'Report - Suchauswahl - Provision - Provisions-Listen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_Provision_Report As String

#End Region

#Region "Widerrufsrecht"

    ''' <summary>
    ''' This is the only property in this file typed TextType instead of Text. Code that reads
    ''' button captions must handle that type rather than Text.
    ''' </summary>
    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Widerrufsrecht' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RightOfWithdrawal As TextType

    ''' <summary>
    ''' RightOfWithdrawal groups the screen's captions. These four labels cover the general headline
    ''' and, by name, the headlines of the register, search and selection sections.
    ''' </summary>
    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RightOfWithdrawal_Headline As Text

    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RightOfWithdrawal_Headline_Register As Text

    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RightOfWithdrawal_Headline_Search As Text

    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RightOfWithdrawal_Headline_Selection As Text

    ''' <summary>
    ''' The Matchcode and Text fields each have a label caption here and a text box caption further
    ''' down. Both members of a pair have to be translated for one field to read consistently.
    ''' </summary>
    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RightOfWithdrawal_Matchcode As Text

    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RightOfWithdrawal_Text As Text

    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Widerrufsrecht - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_RightOfWithdrawal_Matchcode As Text

    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Widerrufsrecht - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_RightOfWithdrawal_Text As Text

    ''' <summary>
    ''' The list-view caption is a Text, while its column header below is a plain String. The two
    ''' are edited differently in a property grid.
    ''' </summary>
    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Widerrufsrecht - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_RightOfWithdrawal As Text

    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'RightOfWithdrawal - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_RightOfWithdrawal_Matchcode As String


    ''' <summary>
    ''' Attribute arguments must be constant expressions; joining vbNewLine to a literal with &amp;
    ''' is still a constant, so the help text can span two lines. Per the description, the message
    ''' itself marks a line break with the token #return#.
    ''' </summary>
    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Nachricht für 'Widerrufsrecht - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RightOfWithdrawal_Delete As String

    ''' <summary>
    ''' The description lists three tokens for this message: #return#, #Zeit# for the deletion date
    ''' and time, and #Benutzer# for the deleting user. The property only stores the string, so the
    ''' tokens stay in it verbatim.
    ''' </summary>
    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Nachricht für 'Widerrufsrecht - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RightOfWithdrawal_Killed As String

    ''' <summary>
    ''' This message covers an entry that already exists. Its description documents only the
    ''' #return# token.
    ''' </summary>
    <Category("RightOfWithdrawal")>
    <Description("Hier geben Sie die Nachricht für 'Widerrufsrecht - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RightOfWithdrawal_DoubleRecord As String

#End Region

#Region "Invoicing"

    ''' <summary>
    ''' Invoicing groups the invoice dispatch captions: one overall headline, then one headline per
    ''' dispatch channel (post, ePost and EDI).
    ''' </summary>
    <Category("Invoicing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_Headline As Text

    <Category("Invoicing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Versand - Post - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_Post_Headline As Text

    <Category("Invoicing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Versand - ePost - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_ePost_Headline As Text

    <Category("Invoicing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Versand - PosEDI - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_EDI_Headline As Text

    ''' <summary>
    ''' The Info and LastExecute labels describe the dispatch process. Only their captions live
    ''' here, not the process data they introduce.
    ''' </summary>
    <Category("Invoicing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_Info As Text

    ''' <summary>
    ''' This property stores only the caption for the last run. The run time itself is not held in
    ''' this class part.
    ''' </summary>
    <Category("Invoicing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Letzte Ausführung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_LastExecute As Text

#End Region

End Class
