' Declares overridable caption properties for several screens: EDI transport and delivery radio
' buttons, the running-change dialogs for dunning, sales tax and selection, a search filter for a
' data-medium-exchange report, and per-user billing workflow defaults. Each property carries three
' attributes. Category groups it in a PropertyGrid, Description gives a German hint to whoever
' edits the texts, and DesignerSerializationVisibility.Content tells the designer to serialize the
' contents of the held object rather than the reference. No property has an initializer or any
' logic, so every value stays at its type's default until something assigns it. Being Overridable,
' any accessor can be replaced in a derived class.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan
#Region " Article_Inventory "
    ''' <summary>
    ''' The grid groups by the Category string, not by the #Region name; regions only fold code in
    ''' the editor. Here both say Article_Inventory, so these four EDI radio captions appear
    ''' together. Changing the string moves the property to another group.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '6' Gemischt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_EDI_TransportType_Mixed As Text

    ''' <summary>
    ''' First of three DeliveryType captions. Each Description quotes the delivery code its button
    ''' stands for, but that code lives only in the hint text; no value in this class is tied to it.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Liefer-Art - 'IMD+++EL' (Eillieferung)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_EDI_DeliveryType_EL As Text

    ''' <summary>
    ''' Second DeliveryType caption. Its Description differs from its siblings only in the quoted
    ''' code and the German name of the delivery kind.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Liefer-Art - 'IMD+++VL‘ (Volllieferung)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_EDI_DeliveryType_VL As Text

    ''' <summary>
    ''' Last DeliveryType caption, described as combining the two previous kinds. The quoted code
    ''' stays inside the Description, so editing it changes only the hint shown in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Liefer-Art - 'IMD+++EV‘ - (Eil- u. Vollieferung)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_EDI_DeliveryType_EV As Text
#End Region

#Region " RunningChanges "
    ''' <summary>
    ''' The RunningChanges region spreads over three Category strings, so the grid shows three
    ''' separate groups: ToDun, CalculateSalesTax and Selection. This group has four members with
    ''' the suffixes Headline, InfoNone, Info and Category.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_ToDun"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Mahnen ja/nein nach Voreinstellung - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_ToDun_Headline As Text

    ''' <summary>
    ''' InfoNone is the info caption for when nothing is chosen. Info, the next property, covers the
    ''' normal case, and the two differ only by suffix.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_ToDun"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Mahnen ja/nein nach Voreinstellung - Info ohne Auswahl' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_ToDun_InfoNone As Text

    ''' <summary>
    ''' General info caption for the dunning preset dialog; its Description says "Info" without the
    ''' "ohne Auswahl" (no selection) qualifier used by InfoNone.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_ToDun"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Mahnen Ja/nein nach Voreinstellung - Info' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_ToDun_Info As Text

    ''' <summary>
    ''' Despite its name, this is a label caption for the preset yes/no dunning choice. It is not
    ''' the Category attribute; its attribute group is still RunningChanges_ToDun.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_ToDun"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Mahnen Ja/nein nach Voreinstellung - Mahnen Ja/nein Voreinstellung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_ToDun_Category As Text

    ''' <summary>
    ''' Repeats the dunning group's Headline/InfoNone/Info/Category layout for the preset that
    ''' decides whether sales tax (MwSt.) is calculated.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_CalculateSalesTax"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung MwSt. berechnen ja/nein nach Voreinstellung - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CalculateSalesTax_Headline As Text

    ''' <summary>
    ''' Caption shown when no sales-tax choice is made, the counterpart of
    ''' lbl_RunningChanges_ToDun_InfoNone.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_CalculateSalesTax"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung MwSt. berechnen ja/nein nach Voreinstellung - Info ohne Auswahl' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CalculateSalesTax_InfoNone As Text

    ''' <summary>
    ''' General info caption for the sales-tax preset dialog. It pairs with InfoNone above.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_CalculateSalesTax"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung MwSt. berechnen ja/nein nach Voreinstellung - Info' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CalculateSalesTax_Info As Text

    ''' <summary>
    ''' Another label caption named Category. It labels the preset yes/no sales-tax choice and has
    ''' nothing to do with the attribute above it.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_CalculateSalesTax"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung MwSt. berechnen ja/nein nach Voreinstellung - MwSt. berechnen ja/nein Voreinstellung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CalculateSalesTax_Category As Text

    ''' <summary>
    ''' The Selection group has nine members: six label captions, two radio-button captions for the
    ''' edit type, and one message string. Unlike the other two running-change groups, it adds
    ''' InfoMore, Selection and EditType labels.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Selection"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Selektion nach Voreinstellung - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Selection_Headline As Text

    ''' <summary>
    ''' Caption for the Selection dialog when nothing is chosen, following the InfoNone pattern of
    ''' the two groups above.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Selection"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Selektion nach Voreinstellung - Info ohne Auswahl' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Selection_InfoNone As Text

    ''' <summary>
    ''' Main info caption of the Selection dialog. InfoMore below holds the additional text.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Selection"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Selektion nach Voreinstellung - Info' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Selection_Info As Text

    ''' <summary>
    ''' Extra info caption; no other running-change group has an InfoMore member.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Selection"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Selektion nach Voreinstellung - Weitere Info' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Selection_InfoMore As Text

    ''' <summary>
    ''' Label caption for the preset selection itself. The suffix Selection repeats the group name
    ''' but names the label, not the category.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Selection"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Selektion nach Voreinstellung - Selektion Voreinstellung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Selection_Selection As Text

    ''' <summary>
    ''' Heading for the kind of edit. The two rad_ captions that follow are its options.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Selection"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Selektion nach Voreinstellung - Art der Bearbeitung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Selection_EditType As Text

    ''' <summary>
    ''' Caption of the "add" option under EditType. It pairs with
    ''' rad_RunningChanges_Selection_EditTypeRemove.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Selection"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Selektion nach Voreinstellung - Art der Bearbeitung - hinzufügen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_Selection_EditTypeAdd As Text

    ''' <summary>
    ''' Caption of the "remove" option, the second of the two EditType radio buttons.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Selection"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Selektion nach Voreinstellung - Art der Bearbeitung - entfernen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_Selection_EditTypeRemove As Text

    ''' <summary>
    ''' Unlike the surrounding Text-typed captions, this message is a plain String. Its Description
    ''' is built from two literals joined with vbCrLf, so the editor hint shows the #return#
    ''' placeholder note on its own line. The property stores the text exactly as assigned, and
    ''' nothing in this class replaces #return# with a line break.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Selection"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Selektion nach Voreinstellung - Selektion - Adress-Art fehlt' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Selection_AddressCharacterFailed As String
#End Region

#Region " Report_Event "
    ''' <summary>
    ''' The Report_Event group has six members for one search filter: a headline, two date labels,
    ''' two text-field captions and a checkbox caption.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Datenträgeraustausch - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_ActionDataMediumExchange_SearchFilter_Headline As Text

    ''' <summary>
    ''' Label caption for the lower booking-date bound of the data-medium-exchange search filter. It
    ''' pairs with the ToDate label that follows.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Datenträgeraustausch - Buchung-Datum' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_ActionDataMediumExchange_SearchFilter_FromDate As Text

    ''' <summary>
    ''' Label caption for the upper booking-date bound, the counterpart of the FromDate label.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Datenträgeraustausch - Buchung-Datum' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_ActionDataMediumExchange_SearchFilter_ToDate As Text

    ''' <summary>
    ''' Caption for the text field that holds the start of the booking-date range. The label
    ''' captions above use separate properties, so label and field text can differ.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Datenträgeraustausch - Buchung-Datum von' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_ActionDataMediumExchange_SearchFilter_FromDate_From As Text

    ''' <summary>
    ''' Caption for the text field that holds the end of the booking-date range, the second half of
    ''' the From/To pair.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Datenträgeraustausch - Buchung-Datum bis' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_ActionDataMediumExchange_SearchFilter_FromDate_To As Text

    ''' <summary>
    ''' Caption of the checkbox described as switching the booking-date query. The two date field
    ''' captions above belong to that query.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Datenträgeraustausch - Buchung-Datum Abfrage' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_ActionDataMediumExchange_SearchFilter_ValidFromDate As Text
#End Region

#Region " Workflow_User "
    ''' <summary>
    ''' The Workflow_User group has thirteen members for the user's billing defaults. Headline and
    ''' plain-label pairs come first, then five checkboxes, one per document type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung Faktura - Anzeige Beleg-Verfolgung / Historie - Beleg-Nummer - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultBillingInlay_DocumentNumberShow_Headline As Text

    ''' <summary>
    ''' Caption of the label for showing the document number in document tracking / history. The
    ''' previous property is its headline.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung Faktura - Anzeige Beleg-Verfolgung / Historie - Beleg-Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultBillingInlay_DocumentNumberShow As Text

    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung Faktura - Voreinstellung Beleg-Kunde bei Links-Klick' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultBillingInlay_DocumentTypeInput_Customer_Headline As Text

    ''' <summary>
    ''' Headline caption for how customer documents take over article texts, parallel to the
    ''' distributor variant below.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung Faktura - Voreinstellung Beleg-Kunde Übernahme von Artikeltexten' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultBillingInlay_ArticleTextTransferSelection_Customer_Headline As Text

    ''' <summary>
    ''' Distributor counterpart of the left-click default headline for customers.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung Faktura - Voreinstellung Beleg-Lieferant bei Links-Klick' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultBillingInlay_DocumentTypeInput_Distributor_Headline As Text

    ''' <summary>
    ''' Distributor counterpart of the article-text takeover headline for customer documents.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung Faktura - Voreinstellung Beleg-Lieferant Übernahme von Artikeltexten' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultBillingInlay_ArticleTextTransferSelection_Distributor_Headline As Text

    ''' <summary>
    ''' Headline caption for taking manually entered article prices into customer-specific
    ''' conditions. The plain label follows as a separate property.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung Faktura - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_Headline As Text

    ''' <summary>
    ''' Label caption for the manual-price takeover into customer conditions, paired with the
    ''' headline above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung Faktura - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition As Text

    ''' <summary>
    ''' First of five checkbox captions that share one wording. Each prefers the standard article
    ''' text from the document being taken over, and only the document type changes: here an offer.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Angebot - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextFromDocument_Offering As Text

    ''' <summary>
    ''' Same preference checkbox caption, for orders.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Auftrag - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextFromDocument_Order As Text

    ''' <summary>
    ''' Same preference checkbox caption, for delivery notes.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Lieferschein - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextFromDocument_Delivery As Text

    ''' <summary>
    ''' Same preference checkbox caption, for invoices.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Rechnung - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextFromDocument_Bill As Text

    ''' <summary>
    ''' Last of the five document-type checkbox captions, for credit notes.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Gutschrift - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."),
     System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextFromDocument_Credit As Text
#End Region

End Class
