' Declares a block of user-editable captions and messages on the partial LanguageOptions class,
' grouped for a property editor such as the PropertyGrid. Every member is an auto-implemented
' Overridable property with the same three attributes. Category picks the group it is listed
' under, and Description supplies the German help text shown for it.
' DesignerSerializationVisibility.Content tells the designer serializer to write out the
' property's contents rather than assign a reference. The properties hold no logic and share no
' state, and each stays Nothing until something assigns it or a derived class overrides it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "VoIP_Connection ..."

	''' <summary>
	''' Column header caption for the master phone number of a VoIP connection in a list view. It is
	''' typed as a plain String, unlike the Text-typed label captions further down.
	''' </summary>
	<Category("VoIP_Connection"),
	Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - Stamm-Rufnummer' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_VoIP_Connection_PhoneNumberMaster() As String

	''' <summary>
	''' Column header caption for the phone number block of a VoIP connection. It shares the
	''' VoIP_Connection category with its neighbours, so the editor shows the three of them
	''' together.
	''' </summary>
	<Category("VoIP_Connection"),
	Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - Rufnummer-Block' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_VoIP_Connection_PhoneNumberBlock() As String

	''' <summary>
	''' Message for a VoIP connection that already exists. Its Description tells whoever edits it
	''' that #return# stands for a line break. A translation should therefore keep that marker
	''' wherever the message must wrap, rather than typing a real newline into the grid.
	''' </summary>
	<Category("VoIP_Connection"),
	Description("Hier geben Sie die Nachricht für 'Konstanten - Telefonie - VoIP-Anschluss - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_VoIP_Connection_DoubleRecord() As String

#End Region

#Region "DataAdministration_SalesTax ..."

	''' <summary>
	''' Headline caption for the sales tax maintenance screen. Like every property here it is
	''' Overridable, so a language-specific subclass can return a fixed value instead of the
	''' assigned one.
	''' </summary>
	<Category("DataAdministration_SalesTax"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - MwSt.-Pflege - Überschrift' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_DataAdministration_SalesTax_Headline() As Text

	''' <summary>
	''' Checkbox caption in the sales tax region. Its Category string is
	''' DataAdministration_SalesTax16 rather than DataAdministration_SalesTax, so the property grid
	''' lists it under a separate group from the headline above.
	''' </summary>
	<Category("DataAdministration_SalesTax16"),
	Description("Hier geben Sie die Beschriftung der Checkbox für 'Datenpflege - MwSt.-Pflege - Vorhandene Kopien überschreiben' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_DataAdministration_SalesTax16_All() As Text

#End Region

#Region "DataAdministration_SetAddressDataToMain ..."

	''' <summary>
	''' Question asked before addresses are filled in according to the workflow setting, in the
	''' customer variant. Like the other message strings, its Description gives #return# as the
	''' marker for a line break.
	''' </summary>
	<Category("DataAdministration_SetAddressDataToMain"),
	Description("Hier geben Sie die Frage für 'Datenpflege - Nachpflegen von Adressen laut Workflow-Einstellung - Kunden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_DataAdministration_SetAddressDataToMain_Customer() As String

	''' <summary>
	''' The same question for distributors. It is a separate property from the customer variant so
	''' the two can be worded independently in each language.
	''' </summary>
	<Category("DataAdministration_SetAddressDataToMain"),
	Description("Hier geben Sie die Frage für 'Datenpflege - Nachpflegen von Adressen laut Workflow-Einstellung - Lieferanten' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_DataAdministration_SetAddressDataToMain_Distributor() As String

#End Region

#Region "DataAdministration_ReportDocumentCopy ..."

	''' <summary>
	''' Headline caption for the screen that creates copies of documents.
	''' </summary>
	<Category("DataAdministration_ReportDocumentCopy"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - Erstellung von Beleg-Kopien - Überschrift' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_DataAdministration_ReportDocumentCopy_Headline() As Text

	''' <summary>
	''' Label caption for the number of copies to be created.
	''' </summary>
	<Category("DataAdministration_ReportDocumentCopy"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - Erstellung von Beleg-Kopien - Anzahl der zu erstellenden Kopien' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_DataAdministration_ReportDocumentCopy_StatusHeadline() As Text

	''' <summary>
	''' Label caption for selecting documents by their document date.
	''' </summary>
	<Category("DataAdministration_ReportDocumentCopy"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - Erstellung von Beleg-Kopien - Auswahl nach Belegdatum' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_DataAdministration_ReportDocumentCopy_DocumentsBetween() As Text

	''' <summary>
	''' Checkbox caption for overwriting copies that already exist. It belongs to the document copy
	''' category, so it is listed apart from the similar sales tax checkbox.
	''' </summary>
	<Category("DataAdministration_ReportDocumentCopy"),
	Description("Hier geben Sie die Beschriftung der Checkbox für 'Datenpflege - Erstellung von Beleg-Kopien - Vorhandene Kopien überschreiben' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_DataAdministration_ReportDocumentCopy_All() As Text

#End Region

#Region "Form_Search ..."

	''' <summary>
	''' Caption for the search form's text field holding the number of past days.
	''' </summary>
	<Category("Form_Search"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Formular - Suche - Anzahl der zurückliegenden Tage' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Form_Search_Days() As Text

	''' <summary>
	''' Caption for the search option covering all years. It is one of four radio captions in the
	''' Form_Search category that name the time filters.
	''' </summary>
	<Category("Form_Search"),
	Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Formular - Suche - Alle Jahre' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Form_Search_AllYears() As Text

	''' <summary>
	''' Caption for the search option limited to the current year.
	''' </summary>
	<Category("Form_Search"),
	Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Formular - Suche - Aktuelles Jahr' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Form_Search_CurrentYear() As Text

	''' <summary>
	''' Caption for the search option limited to the previous year.
	''' </summary>
	<Category("Form_Search"),
	Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Formular - Suche - Vorjahr' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Form_Search_PrevousYear() As Text

	''' <summary>
	''' Caption for the search option described as older than a number of days.
	''' </summary>
	<Category("Form_Search"),
	Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Formular - Suche - Älter als (Tage)' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Form_Search_NotOlderThan() As Text

#End Region

#Region "Global_ArticleTextTransferSelection ..."

	''' <summary>
	''' Headline caption for the article text transfer setting that applies to offers. The next five
	''' labels repeat this for orders, delivery notes, invoices, credit notes and purchase orders.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Angebot' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_ArticleTextTransferSelection_Offering() As Text

	''' <summary>
	''' Headline caption for the transfer setting on orders.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Auftrag' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_ArticleTextTransferSelection_Order() As Text

	''' <summary>
	''' Headline caption for the transfer setting on delivery notes.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Lieferschein' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_ArticleTextTransferSelection_Delivery() As Text

	''' <summary>
	''' Headline caption for the transfer setting on invoices.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Rechnung' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_ArticleTextTransferSelection_Bill() As Text

	''' <summary>
	''' Headline caption for the transfer setting on credit notes.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Gutschrift' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_ArticleTextTransferSelection_Credit() As Text

	''' <summary>
	''' Headline caption for the transfer setting on purchase orders, as the Description states.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Bestellung' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_ArticleTextTransferSelection_Booking() As Text

	''' <summary>
	''' Headline caption for the transfer setting within the document itself, kept separate from the
	''' per-document-type labels above.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Im Beleg' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_ArticleTextTransferSelection_Transfer() As Text

	''' <summary>
	''' Radio caption for taking the article long text. The five rad_ properties in this group name
	''' the alternative article texts the selection offers.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Langtext"),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Global_ArticleTextTransferSelection_ArticleLongtext() As Text

	''' <summary>
	''' Radio caption for taking the article's offer text.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Angebotstext"),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Global_ArticleTextTransferSelection_ArticleOfferingText() As Text

	''' <summary>
	''' Radio caption for taking the article's detail info.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Detailinfo"),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Global_ArticleTextTransferSelection_ArticleDetailInfo() As Text

	''' <summary>
	''' Radio caption for taking the article's product info.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Produktinfo"),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Global_ArticleTextTransferSelection_ArticleProductInfo() As Text

	''' <summary>
	''' Radio caption for taking the article's catalogue description, the last of the five text
	''' sources.
	''' </summary>
	<Category("Global_ArticleTextTransferSelection"),
	Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Katalogbeschreibung"),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Global_ArticleTextTransferSelection_ArticleCatalogDescription() As Text

#End Region

#Region "Global_Scale (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) ..."

	''' <summary>
	''' Caption for tier 1 of a scale such as a price, discount or commission scale. The ten tier
	''' labels are declared as separate numbered properties rather than as a collection, so each
	''' shows as its own row in the editor. Adding a tier therefore means declaring another
	''' property.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 1' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale1() As Text
	''' <summary>
	''' Caption for tier 2.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 2' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale2() As Text
	''' <summary>
	''' Caption for tier 3.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 3' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale3() As Text
	''' <summary>
	''' Caption for tier 4.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 4' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale4() As Text
	''' <summary>
	''' Caption for tier 5.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 5' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale5() As Text
	''' <summary>
	''' Caption for tier 6.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 6' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale6() As Text
	''' <summary>
	''' Caption for tier 7.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 7' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale7() As Text
	''' <summary>
	''' Caption for tier 8.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 8' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale8() As Text
	''' <summary>
	''' Caption for tier 9.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 9' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale9() As Text
	''' <summary>
	''' Caption for tier 10, the highest numbered tier label in this group.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 10' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale10() As Text

	''' <summary>
	''' Plausibility caption that the Description gives as 'OK', for a tier that passes its check.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel - Plausibilitätsanzeige 'OK'' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale_Plausibility_True() As Text

	''' <summary>
	''' Plausibility caption that the Description calls 'ineffective', the general case for a tier
	''' that does not apply.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel - Plausibilitätsanzeige 'unwirksam'' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale_Plausibility_False() As Text

	''' <summary>
	''' Plausibility caption for the narrower case where, per the Description, a tier is not greater
	''' than the one before it. By that wording, tier 2 starting at 5 after tier 1 starting at 10
	''' would fall under this caption, while tier 2 at 15 would not.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel - Plausibilitätsanzeige 'unwirksam (Staffel muss grösser als vorherige sein)'' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Global_Scale_Plausibility_ProportionFalse() As Text

	''' <summary>
	''' Caption for the text field that holds the value from which tier 1 is valid.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 1 gültig ab' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Global_Scale1() As Text
	''' <summary>
	''' Caption for the text field that holds the value from which tier 2 is valid.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 2 gültig ab' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Global_Scale2() As Text
	''' <summary>
	''' Caption for the text field that holds the value from which tier 3 is valid.
	''' </summary>
	<Category("Global_Scale"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 3 gültig ab' ein."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Global_Scale3() As Text

#End Region

End Class
