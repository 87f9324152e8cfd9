' Declares the captions and messages for the Tour, Trade and Variant screens as overridable
' auto-properties on the partial LanguageOptions class, which implements iLanguage_KanBan. Each
' property carries three attributes from the imported System.ComponentModel namespace. Category
' groups it under its screen name in a PropertyGrid, and Description supplies the German help text
' shown there. DesignerSerializationVisibility.Content asks the designer serializer to persist the
' value's contents. Buttons use TextType; labels, text fields and list views use Text; list-view
' column headers and messages are plain Strings. No property has accessor logic or an initializer,
' so every value starts as Nothing until something assigns it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region " 'Tour'  Language "

    ''' <summary>
    ''' The Category string "Tour" is repeated on every property in this region. A PropertyGrid
    ''' groups entries by exact string match, so a property with a differently spelled Category
    ''' would appear in a separate group.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Tour' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Tour As TextType

    ''' <summary>
    ''' Only the button properties in this file use TextType; every headline, label, text field and
    ''' list view uses Text. An overriding property must match the declared type exactly, so
    ''' changing a type here changes the signature that derived classes have to follow.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection headlines share one Description text. The PropertyGrid
    ''' help pane therefore shows identical help for all three, and only the property name tells
    ''' them apart.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Headline_Register As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Headline_Search As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Headline_Selection As Text

    ''' <summary>
    ''' Label properties come one per field, in this order: Matchcode, Number, Function, Departure,
    ''' Destination, Info, Length, Distance. The txt_ block below repeats the same fields in the
    ''' same order.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Matchcode As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Number As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Zweck' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Function As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Abfahrt-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Departure As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Ziel-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Destination As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Info As Text

    ''' <summary>
    ''' The Description calls this field 'Dauer' and lbl_Tour_Distance 'Distanz'. A translator
    ''' working in the PropertyGrid sees these Descriptions next to the property names.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Dauer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Length As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Distanz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Tour_Distance As Text

    ''' <summary>
    ''' Each txt_ entry holds the text-field caption for the field whose label caption sits in the
    ''' matching lbl_ entry above. A field in this region therefore appears once in each block.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Tour_Matchcode As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Tour_Number As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Zweck' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Tour_Function As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Abfahrt-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Tour_Departure As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Ziel-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Tour_Destination As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Tour_Info As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Dauer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Tour_Length As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Distanz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Tour_Distance As Text

    ''' <summary>
    ''' lsv_Tour is a Text for the list view as a whole, while its column headers below are plain
    ''' Strings rather than Text objects.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Tour - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Tour As Text

    ''' <summary>
    ''' Eight column headers follow, one for each field of the lbl_ and txt_ blocks and in the same
    ''' order, ending with Distance.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Tour_Matchcode As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Tour_Number As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Zweck' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Tour_Function As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Abfahrt-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Tour_Departure As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Ziel-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Tour_Destination As String

    ''' <summary>
    ''' The Description says 'Informationen' here while the label and text field entries say
    ''' 'Information'; the property name follows the same Info pattern as the others.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Informationen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Tour_Info As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Dauer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Tour_Length As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Distanz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Tour_Distance As String


    ''' <summary>
    ''' The Description joins two string constants with vbNewLine. Attribute arguments must be
    ''' compile-time constants, and vbNewLine is a constant, so the concatenation is allowed and the
    ''' grid shows the placeholder hint on a second line. The property stores the raw template, and
    ''' no code in these properties replaces #return#.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Nachricht für 'Tour - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Tour_Delete As String

    ''' <summary>
    ''' The Description lists #Zeit# and #Benutzer# as further placeholders, for the deletion time
    ''' and the deleting user. The String holds the template exactly as assigned, so the tokens must
    ''' be spelled as listed for the substitution to match them.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Nachricht für 'Tour - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Tour_Killed As String

    ''' <summary>
    ''' Delete, Killed and DoubleRecord form the same three-message set in Tour and Trade. Each
    ''' message carries the same placeholder list in its Description as its counterpart in the other
    ''' region.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Nachricht für 'Tour - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Tour_DoubleRecord As String

#End Region

#Region " 'Trade'  Language "

    ''' <summary>
    ''' Trade repeats Tour's layout with a single field, so it has one label, one text field and one
    ''' column header. All entries in this region share the Category "Trade".
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Branche' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Trade As TextType

    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Trade_Headline As Text

    ''' <summary>
    ''' As in Tour, the Register, Search and Selection headlines share one Description, so the grid
    ''' help does not distinguish them.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Trade_Headline_Register As Text

    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Trade_Headline_Search As Text

    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Trade_Headline_Selection As Text

    ''' <summary>
    ''' The Description calls this field 'Branche - Name', while the property and its column are
    ''' named Matchcode. Designer-generated code and overriding classes refer to the property name,
    ''' so renaming it changes every such reference.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Trade_Matchcode As Text

    ''' <summary>
    ''' This text-field entry pairs with lbl_Trade_Matchcode above, following the same lbl_/txt_
    ''' pairing as the Tour fields.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Branche - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Trade_Matchcode As Text

    ''' <summary>
    ''' The list view property is a Text, matching lsv_Tour, while its only column header below is a
    ''' String.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Branche - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Trade As Text

    ''' <summary>
    ''' This is the only column header declared for the Trade list view, matching its single field.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Branche - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Trade_Matchcode As String

    ''' <summary>
    ''' Like msg_Tour_Delete, this stores a template whose #return# placeholder stays in the String
    ''' as typed.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Nachricht für 'Branche - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Trade_Delete As String

    ''' <summary>
    ''' The placeholders match msg_Tour_Killed exactly. A template assigned here is stored
    ''' unchanged, so #Zeit# and #Benutzer# must appear with that spelling.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Nachricht für 'Branche - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Trade_Killed As String

    ''' <summary>
    ''' This is the Trade counterpart of msg_Tour_DoubleRecord, with #return# as its only listed
    ''' placeholder.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Nachricht für 'Branche - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Trade_DoubleRecord As String

#End Region

#Region " 'Variant'  Language "

    ''' <summary>
    ''' Variant declares only a button, headlines and labels. It has no txt_, lsv_ or msg_
    ''' properties, unlike the two regions above.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Variante' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Variant As TextType

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Headline As Text

    ''' <summary>
    ''' The three listing headlines again share one Description text, as in the Tour and Trade
    ''' regions.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Headline_Register As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Headline_Search As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Headline_Selection As Text

    ''' <summary>
    ''' Unlike Tour and Trade, this Matchcode label has no matching txt_ or column entry in this
    ''' region.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Matchcode As Text

    ''' <summary>
    ''' Sort is a label with no counterpart in Tour or Trade. Its Description names it 'Sortierung',
    ''' and like every label here it is typed Text.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Sortierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Sort As Text

    ''' <summary>
    ''' Image1 is the last property of the class in this file. Its numeric suffix follows the 'Bild
    ''' 1' in its Description, and it closes the Variant region with the same three attributes as
    ''' every other property.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Image1 As Text

#End Region

End Class
