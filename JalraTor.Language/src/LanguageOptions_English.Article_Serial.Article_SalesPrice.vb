' Declares the English captions and messages for the article sales-price and serial-number
' screens, as one part of the partial LanguageOptions_English class. Each member is an
' auto-implemented override of a LanguageOptions property, so the base type decides which entries
' exist and this part only supplies storage and designer metadata. Category groups each entry
' under Article_SalesPrice or Article_Serial in a property-grid editor, and Description shows the
' German editing hint there. DesignerSerializationVisibility.Content tells the designer serializer
' to write out the value's contents. No member holds logic, and every value starts at its type's
' default until it is set.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

    '*************************************************************************************************
    ' Artikel
    '*************************************************************************************************

    'Artikel
    '*************************************************************************************************

    'Artikel - V.K.-Preise
    '-----------------------------------------------------
    'Spalten
    <Category("Article_SalesPrice"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K.-Preise - Preis-Information' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_SalesPrice_Info As String
    ''' <summary>
    ''' Like every list-view column caption here, this is a plain String rather than a Text or
    ''' TextType object, so each caption is a single value.
    ''' </summary>
    <Category("Article_SalesPrice"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K.-Preise - Preis-Kategorie' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_SalesPrice_PriceCategory As String
    ''' <summary>
    ''' The Category string must match the other sales-price members character for character. A
    ''' different spelling would put this entry in a separate group in the property grid.
    ''' </summary>
    <Category("Article_SalesPrice"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K.-Preise - Beleg-Merkmal' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_SalesPrice_DocumentNote As String
    ''' <summary>
    ''' The German hint marks this as the net price without graduated tiers (ohne Staffel), a
    ''' distinction the English caption should keep so it is not mistaken for a tiered price.
    ''' </summary>
    <Category("Article_SalesPrice"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K.-Preise - Netto-Preis (ohne Staffel)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_SalesPrice_PriceNet As String
    ''' <summary>
    ''' This is the gross counterpart of lsv_clm_Article_SalesPrice_PriceNet and carries the same
    ''' tier restriction in its hint, so the two captions should be worded in parallel.
    ''' </summary>
    <Category("Article_SalesPrice"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K.-Preise - Brutto-Preis (ohne Staffel)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_SalesPrice_PriceGross As String
    'Kontextmenü
    <Category("Article_SalesPrice"),
    Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Artikel - V.K.-Preise - Als Standard-Preis definieren' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Article_SalesPrice_Standard As String
    'Nachrichten
    <Category("Article_SalesPrice"),
    Description("Hier geben Sie die Frage für 'Artikel - V.K.-Preise - Löschen der ausgewähten V.K.-Preis(e)' ein." & ControlChars.NewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_SalesPrice_Delete As String
    ''' <summary>
    ''' Message descriptions add a second line through ControlChars.NewLine, which the property
    ''' grid's help pane shows below the first. The #return# token is stored in this text exactly as
    ''' typed, because the auto-property does no substitution.
    ''' </summary>
    <Category("Article_SalesPrice"),
    Description("Hier geben Sie die Frage für 'Artikel - V.K.-Preise - Widerspruch in der Auswahl der Preis-Kategorie' ein." & ControlChars.NewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_SalesPrice_InvalidPriceCategorySelection As String
    ''' <summary>
    ''' This follows the same pattern as the price-category conflict message above. It is a String
    ''' with the #return# hint, and only the subject changes to the document note selection.
    ''' </summary>
    <Category("Article_SalesPrice"),
    Description("Hier geben Sie die Frage für 'Artikel - V.K.-Preise - Widerspruch in der Auswahl des Beleg-Merkmals' ein." & ControlChars.NewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_SalesPrice_InvalidDocumentNoteSelection As String

    'Artikel - Seriennummer-Verwaltung
    '-----------------------------------------------------
    'Schaltflächen
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Serial As TextType
    ''' <summary>
    ''' Buttons use TextType, while labels and text boxes use Text and columns use String. An
    ''' override must repeat the exact type of the base property, so changing the type here alone
    ''' will not compile.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung - Auftrag-Anzeige' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Serial_ShowOrder As TextType
    ''' <summary>
    ''' This is the second of four document buttons (order, delivery, bill, credit) that share
    ''' identical attributes and differ only in name and hint.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung - Lieferschein-Anzeige' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Serial_ShowDelivery As TextType
    ''' <summary>
    ''' A further document button needs a matching Overridable or MustOverride member in
    ''' LanguageOptions before an override like this one can be declared here.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung - Rechnung-Anzeige' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Serial_ShowBill As TextType
    ''' <summary>
    ''' This is the credit-note button, the last of the four document buttons. Its hint follows the
    ''' same wording pattern as the order, delivery and bill buttons.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Verwaltung - Gutschrift-Anzeige' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Serial_ShowCredit As TextType
    'Labels
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Überschrift' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_Headline As Text
    ''' <summary>
    ''' The hint here says 'Artikel-Serie' instead of the serial-number-management wording used by
    ''' its neighbours. Translators therefore see different text in the editor even though the
    ''' category is the same.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Serie - Überschrift' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_Register As Text
    ''' <summary>
    ''' This label covers the combined entry of prefix plus value. The two text boxes declared under
    ''' 'Textfelder' carry their own captions for the separate prefix and value parts.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Seriennummer-Eingabe (Prefix + Wert)' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_SerialNumberInput As Text
    ''' <summary>
    ''' This is a plain serial-number label, distinct from the input label above it, so the heading
    ''' and the entry field can be captioned independently.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Seriennummer' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_SerialNumber As Text

    ''' <summary>
    ''' This description text is identical to the one on lbl_Article_Serial_DeliveryInfo. In a
    ''' property grid the two entries are therefore told apart only by their property names.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Lieferschein Überschrift' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_CustomerMatchcode As Text

    ''' <summary>
    ''' Order, delivery, bill and credit each get the same trio of Info, Date and Number labels in
    ''' that order. Keeping the pattern makes a gap easy to see when comparing the groups.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Auftrag Überschrift' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_OrderInfo As Text
    ''' <summary>
    ''' This is the order date label and sits between the order heading and the order number label,
    ''' as the date does in each document trio.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Auftrag-Datum' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_OrderDate As Text
    ''' <summary>
    ''' This closes the order trio. The delivery, bill and credit groups below repeat the same
    ''' three-member layout.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Auftrag-Nummer' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_OrderNumber As Text

    ''' <summary>
    ''' This is the delivery-note heading; its hint is the one shared verbatim with
    ''' lbl_Article_Serial_CustomerMatchcode.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Lieferschein Überschrift' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_DeliveryInfo As Text
    ''' <summary>
    ''' This is the delivery date label, the second of the delivery trio.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Datum' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_DeliveryDate As Text
    ''' <summary>
    ''' This delivery-number label closes the delivery trio.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Nummer' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_DeliveryNumber As Text

    ''' <summary>
    ''' This bill heading opens the third document trio, with the same attributes as the order and
    ''' delivery headings.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Rechnung Überschrift' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_BillInfo As Text
    ''' <summary>
    ''' This is the bill date label, the second of the bill trio.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Rechnung-Datum' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_BillDate As Text
    ''' <summary>
    ''' This bill-number label closes the bill trio.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Rechnung-Nummer' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_BillNumber As Text

    ''' <summary>
    ''' This credit-note heading opens the last document trio.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Gutschrift Überschrift' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_CreditInfo As Text
    ''' <summary>
    ''' This is the credit date label, the second of the credit trio.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Datum' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_CreditDate As Text
    ''' <summary>
    ''' This credit-number label ends the document trios. The members after it belong to the
    ''' automatic, sequential creation dialog.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Nummer' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_CreditNumber As Text
    '- Automatic
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_Automatic_Headline As Text
    ''' <summary>
    ''' The automatic-creation captions are separate members from the manual ones above, so the
    ''' sequential dialog can word its serial input differently from single entry.
    ''' </summary>
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer-Eingabe' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_Automatic_SerialNumberInput As Text
    ''' <summary>
    ''' This caption is for the field holding how many serial numbers to create in one run.
    ''' </summary>
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Anzahl der zu erstellenden Seriennummern' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_Automatic_Count As Text
    ''' <summary>
    ''' This is a Text label that still carries the #return# hint, unlike the other labels. Its
    ''' stored text may hold the token, and this property leaves the token unchanged.
    ''' </summary>
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Info' ein." & ControlChars.NewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_Automatic_Info As Text
    ''' <summary>
    ''' ResultFrom and ResultTo form a pair captioning the first and last serial number of a
    ''' generated range, so their wording should match.
    ''' </summary>
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer Resultat von' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_Automatic_ResultFrom As Text
    ''' <summary>
    ''' This is the upper bound of the generated range, worded to pair with
    ''' lbl_Article_Serial_Automatic_ResultFrom.
    ''' </summary>
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer Resultat bis' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Serial_Automatic_ResultTo As Text
    'Textfelder
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Seriennummer-Verwaltung - Seriennummer-Prefix' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_Serial_SerialNumberPrefix As Text
    ''' <summary>
    ''' The text-box captions are of type Text like the labels. The value part pairs with the prefix
    ''' part declared just before it.
    ''' </summary>
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Seriennummer-Verwaltung - Seriennummer-Wert' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_Serial_SerialNumberValue As Text
    ''' <summary>
    ''' The prefix caption for automatic creation is separate from
    ''' txt_Article_Serial_SerialNumberPrefix, so the two dialogs can word their prefix boxes
    ''' differently.
    ''' </summary>
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer-Prefix' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_Serial_Automatic_SerialNumberPrefix As Text
    ''' <summary>
    ''' This is the value counterpart of the automatic prefix caption, completing the
    ''' prefix-plus-value pair for the sequential dialog.
    ''' </summary>
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer-Wert' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_Serial_Automatic_SerialNumberValue As Text
    'Spalten
    <Category("Article_Serial"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Seriennummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_SerialNumber As String

    ''' <summary>
    ''' The document columns carry 'Document' in their names, which sets them apart from the plain
    ''' serial-number column above while keeping the same category.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Kunde-Matchcode' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_Document_CustomerMatchcode As String

    ''' <summary>
    ''' This is a String column caption for the order date, matching the order date label but kept
    ''' as a separate member for the list view.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Auftrag-Datum' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_Document_OrderDate As String
    ''' <summary>
    ''' This is the last column caption in this part, for the order number. Every property in the
    ''' class is declared before End Class, because a member cannot be added after it.
    ''' </summary>
    <Category("Article_Serial"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Auftrag-Nummer' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_Document_OrderNumber As String

End Class
