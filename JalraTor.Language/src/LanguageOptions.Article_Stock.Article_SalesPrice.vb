' Declares one part of the partial LanguageOptions class, holding the captions and messages for
' three article screens: the sales-price scale editor, the statistic view and the stock view with
' its movement lists. Every member is an overridable auto-property with no initializer, so it
' holds Nothing until something assigns it, and a derived class may override it. On each property,
' Description supplies the German help text, Category groups it by screen in a categorized
' property grid, and DesignerSerializationVisibility.Content asks the designer to serialize the
' value's contents rather than its reference. There is no logic or shared state here, so no call
' order applies, and the Implements clause binds the whole combined class to iLanguage_KanBan, not
' just this part.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Controls"

#Region "Article_SalesPrice"

    ''' <summary>
    ''' Label caption for the gross price that applies without a scale. Labels and text boxes in
    ''' this file are typed as Text, while list columns, the context menu and messages use plain
    ''' String, so a new entry must pick the type that matches its control kind.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - NeBruttotto-Preis (ohne Staffel)' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesPrice_PriceGross As Text
    ''' <summary>
    ''' Heading above the valid-from part of a scale entry. Its Category string equals the region
    ''' name, which keeps every sales-price entry together when the grid is sorted by category.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - Preis gültig ab - Überschrift' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesPrice_Scale_Headline As Text
    ''' <summary>
    ''' Heading above the scale-price part of the editor. Because it has no initializer, a consumer
    ''' reading it before assignment gets Nothing rather than an empty caption.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - Staffel-Preis - Überschrift' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesPrice_Price_Headline As Text

    ''' <summary>
    ''' Caption for the text box with free information on a price scale. It shares its suffix with
    ''' lsv_clm_Article_SalesPrice_Info below, but the two are separate properties and each must be
    ''' set on its own.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K. Staffel-Preise - Information für die Preis-Staffel' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SalesPrice_Info As Text
    ''' <summary>
    ''' Caption for the price-category text box of a scale. A conflicting category choice is
    ''' reported through msg_Article_SalesPrice_InvalidPriceCategorySelection further down.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K. Staffel-Preise - Preis-Kategorie der Preis-Staffel' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SalesPrice_PriceCategory As Text
    ''' <summary>
    ''' Caption for the DocumentNote text box of a scale. Its conflict message is
    ''' msg_Article_SalesPrice_InvalidDocumentNoteSelection.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K. Staffel-Preise - Beleg-Merkmal der Preis-Staffel' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SalesPrice_DocumentNote As Text
    ''' <summary>
    ''' Caption for the net price of a scale entry without scaling. It is the text-box twin of
    ''' lsv_clm_Article_SalesPrice_PriceNet.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K. Staffel-Preise - Artikel-Preis (Netto) der Preis-Staffel ohne Staffelung' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SalesPrice_PriceNet As Text
    ''' <summary>
    ''' Caption for the gross-price text box. It differs from lbl_Article_SalesPrice_PriceGross only
    ''' by its prefix, so renaming or retyping one leaves the other untouched.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K. Staffel-Preise - Artikel-Preis (Brutto) der Preis-Staffel ohne Staffelung' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SalesPrice_PriceGross As Text

    ''' <summary>
    ''' List-view column header for the date a price is valid from. It is a String, unlike the
    ''' Text-typed heading for the same field, and it has no text-box counterpart in this file.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K. Staffel-Preise - Preis gültig seit' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_SalesPrice_ValidFrom As String

    ''' <summary>
    ''' Column header for the price information. It uses the same Info suffix as the text-box
    ''' caption above.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K. Staffel-Preise - Preis-Information' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_SalesPrice_Info As String
    ''' <summary>
    ''' Column header for the price category in the scale list.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K. Staffel-Preise - Preis-Kategorie' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_SalesPrice_PriceCategory As String
    ''' <summary>
    ''' Column header for the DocumentNote value in the scale list.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K. Staffel-Preise - Beleg-Merkmal' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_SalesPrice_DocumentNote As String
    ''' <summary>
    ''' Column header for the net price without scaling.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K. Staffel-Preise - Netto-Preis (ohne Staffel)' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_SalesPrice_PriceNet As String
    ''' <summary>
    ''' Column header for the gross price without scaling. It closes the set of five columns that
    ''' mirror the five text-box captions above.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K. Staffel-Preise - Brutto-Preis (ohne Staffel)' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_SalesPrice_PriceGross As String

    ''' <summary>
    ''' Context-menu entry that makes the selected scale price the standard price. Like the other
    ''' menu and column texts, it is a plain String.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Artikel - V.K. Staffel-Preise - Als Standard-Preis definieren' ein."),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Article_SalesPrice_Standard As String

    ''' <summary>
    ''' Confirmation question shown before selected sales prices are deleted. Because its
    ''' Description joins two strings with vbNewLine, the grid help shows two lines, and the second
    ''' asks for the #return# placeholder wherever a line break belongs in the stored text.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - V.K. Staffel-Preise - Löschen der ausgewähten V.K.-Preis(e)' ein." + vbNewLine +
                                        "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_SalesPrice_Delete As String
    ''' <summary>
    ''' Question shown when the price-category selection is contradictory. It uses the same #return#
    ''' placeholder convention as the delete question.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - V.K. Staffel-Preise - Widerspruch in der Auswahl der Preis-Kategorie' ein." + vbNewLine +
                                        "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_SalesPrice_InvalidPriceCategorySelection As String
    ''' <summary>
    ''' Question shown when the DocumentNote selection is contradictory. It also uses the #return#
    ''' convention.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - V.K. Staffel-Preise - Widerspruch in der Auswahl des Beleg-Merkmals' ein." + vbNewLine +
                                        "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_SalesPrice_InvalidDocumentNoteSelection As String

#End Region

#Region "Article_Statistic"

    ''' <summary>
    ''' Caption for the button that opens the article statistic. This and btn_Article_Stock are the
    ''' only members here typed as TextType, so button captions need that type rather than Text.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Statistik' ein."),
     System.ComponentModel.Category("Article_Statistic"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_Statistic As TextType
    ''' <summary>
    ''' Heading of the statistic view. Its Category moves it out of the sales-price group in the
    ''' property grid.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Statistik - Überschrift' ein."),
     System.ComponentModel.Category("Article_Statistic"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Statistic_Headline As Text
    ''' <summary>
    ''' Heading above the selection area of the statistic view.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Statistik - Auswahl - Überschrift' ein."),
     System.ComponentModel.Category("Article_Statistic"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Statistic_Selection_Headline As Text

#End Region

#Region "Article_Stock"

    ''' <summary>
    ''' Caption for the button that opens the article stock view. It uses TextType, like the
    ''' statistic button.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Lagerbestand' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_Stock As TextType
    ''' <summary>
    ''' Heading of the stock view.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Überschrift' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Headline As Text

    ''' <summary>
    ''' Heading above the selection area of the stock view.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Auswahl - Überschrif' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Selection_Headline As Text

    ''' <summary>
    ''' Heading for the combined movement display.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Überschrift Gesamtanzeige' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Movement_Headline As Text
    ''' <summary>
    ''' Heading for the difference-booking movements.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Überschrift Differenzbuchungen' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Movement_Difference_Headline As Text
    ''' <summary>
    ''' Heading for produce-related difference bookings. Its Description text is the same as the
    ''' previous entry's, so the Category and the property name are what set the two apart in the
    ''' grid.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Überschrift Differenzbuchungen' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Movement_DifferenceProduce_Headline As Text
    ''' <summary>
    ''' Heading for the list of open orders placed.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Offene Bestellungen' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Movement_OpenBooking_Headline As Text
    ''' <summary>
    ''' Heading for incoming-goods movements.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Warenzugänge' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Movement_IncomingGoodsMovement_Headline As Text
    ''' <summary>
    ''' Heading for the list of open customer orders.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Offene Aufträge' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Movement_OpenOrder_Headline As Text
    ''' <summary>
    ''' Heading for delivery notes that have not been billed.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Nicht berechnete Lieferscheine' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Movement_OpenDelivery_Headline As Text
    ''' <summary>
    ''' Heading for invoice movements.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Rechnungen' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Movement_Bill_Headline As Text
    ''' <summary>
    ''' Heading for credit-note movements. It is the last of the movement headings, all of which use
    ''' the Text type.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerbestand - Lagerbewegung - Gutschriften' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Stock_Movement_Credit_Headline As Text

    ''' <summary>
    ''' Column header for the key of a movement. Its name lacks the Stock segment that its
    ''' neighbours carry, so anything that refers to it by name must use it exactly as written.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerbestand - Lagerbewegung - IdKey der Bewegung' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Movement_IdKey As String

    ''' <summary>
    ''' Column header for the name of the stock location.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerbestand - Name des Lagers' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Name As String
    ''' <summary>
    ''' Column header for the customer matchcode of a movement.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Kunde (Matchcode)' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Movement_Matchcode As String
    ''' <summary>
    ''' Column header for the document type of a movement.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Beleg-Art' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Movement_DocumentType As String
    ''' <summary>
    ''' Column header for the document date of a movement.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Beleg-Datum' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Movement_DocumentDate As String
    ''' <summary>
    ''' Column header for the document number of a movement.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Beleg-Nummer' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Movement_DocumentNumber As String
    ''' <summary>
    ''' Column header for the process or delivery-note number.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Vorgangs/Lieferschein -Nummer' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Movement_ProcessDeliveryNumber As String
    ''' <summary>
    ''' Column header for the free document or invoice number.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Freie Beleg/Rechnung -Nummer' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Movement_FreeDocumentBillingNumber As String
    ''' <summary>
    ''' Column header for the quantity moved. Its name uses Lot, while its Description calls the
    ''' value a quantity.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Menge' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Movement_Lot As String
    ''' <summary>
    ''' Column header for the stock level that results from the movement.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Lagerbestand' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Movement_StockLot As String
    ''' <summary>
    ''' Column header for the quantity still open in the document. It is the last entry of the
    ''' Article_Stock category.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Offene Stückzahl in Beleg' ein."),
     System.ComponentModel.Category("Article_Stock"),
     System.ComponentModel.DesignerSerializationVisibility(
         System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Stock_Movement_StockOpen As String

#End Region

#End Region

End Class
