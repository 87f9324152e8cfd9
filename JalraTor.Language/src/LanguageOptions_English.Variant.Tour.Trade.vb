' Holds the English language options for the tour, trade, variant and variant-set screens. Each
' member overrides a LanguageOptions property as an auto-implemented property that stores one
' caption, column header, message or context-menu text. Every member carries the same three
' attributes: Category groups it under its screen in a property grid, Description shows German
' editing guidance there, and DesignerSerializationVisibility.Content makes the designer
' serializer write out the value's contents rather than a reference to it. Because the class is
' Partial, these members merge with the class's other declarations into one type, so a property
' name used here cannot be declared again elsewhere in the class.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region " Tour "

    ''' <summary>
    ''' Each override is auto-implemented, so its value lives in a backing field of this class and
    ''' the base implementation is not called on get or set. Text-box captions such as this one use
    ''' the Text type, whose members the Content setting tells the designer to serialize one by one.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Tour_Info As Text

    ''' <summary>
    ''' The text box for the tour duration follows the same pattern as the information box above;
    ''' only the Description differs.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Dauer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Tour_Length As Text

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Distanz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Tour_Distance As Text

    ''' <summary>
    ''' The list view's caption is a Text value, while each of its column headers below is a plain
    ''' String.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Tour - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Tour As Text

    ''' <summary>
    ''' The Tour group has eight column headers: Matchcode, Number, Function, Departure,
    ''' Destination, Info, Length and Distance. Each header repeats this attribute set, and the
    ''' Category value "Tour" must be spelled identically on every one so the grid keeps them in a
    ''' single group.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Tour_Matchcode As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Tour_Number As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Zweck' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Tour_Function As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Abfahrt-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Tour_Departure As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Ziel-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Tour_Destination As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Informationen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Tour_Info As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Dauer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Tour_Length As String

    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Tour - Distanz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Tour_Distance As String

    ''' <summary>
    ''' The Description joins constant strings with vbNewLine, which is allowed because attribute
    ''' arguments must be compile-time constants. Its second line tells the editor that #return# in
    ''' the message stands for a line break, so a translated message should keep that token wherever
    ''' a break is wanted.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Nachricht für 'Tour - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Tour_Delete As String

    ''' <summary>
    ''' For the already-deleted message, the description lists three tokens: #return# for a line
    ''' break, #Zeit# for the deletion date and time, and #Benutzer# for the user who deleted the
    ''' record. These tokens are written in German, and because they are markers rather than prose
    ''' they stay unchanged in the English text.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Nachricht für 'Tour - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Tour_Killed As String

    ''' <summary>
    ''' The duplicate-record message documents only the #return# token, the same as the delete
    ''' message.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Nachricht für 'Tour - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Tour_DoubleRecord As String

#End Region

#Region " Trade "

    ''' <summary>
    ''' Button captions use the TextType type rather than Text, as do btn_Variant and
    ''' btn_VariantType further down. An override must keep the type of the property it overrides,
    ''' so changing any of these types means changing the base declaration too.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Branche' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Trade As TextType

    ''' <summary>
    ''' Trade has a main headline plus Register, Search and Selection headings, and each of them is
    ''' a separate Text value overriding its own base property.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Trade_Headline As Text

    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Trade_Headline_Register As Text

    ''' <summary>
    ''' The Search and Selection headings reuse the Description text of the Register heading, so in
    ''' the grid these three entries differ only by their property names.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Trade_Headline_Search As Text

    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Trade_Headline_Selection As Text

    ''' <summary>
    ''' The label and the text box for the trade name are separate properties, so editing one
    ''' caption leaves the other unchanged.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Trade_Matchcode As Text

    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Branche - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Trade_Matchcode As Text

    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Branche - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Trade As Text

    <Category("Trade")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Branche - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Trade_Matchcode As String

    ''' <summary>
    ''' The Trade messages mirror the Tour messages one to one (delete, already deleted and
    ''' duplicate record) and list the same placeholder tokens in their descriptions.
    ''' </summary>
    <Category("Trade")>
    <Description("Hier geben Sie die Nachricht für 'Branche - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Trade_Delete As String

    <Category("Trade")>
    <Description("Hier geben Sie die Nachricht für 'Branche - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Trade_Killed As String

    <Category("Trade")>
    <Description("Hier geben Sie die Nachricht für 'Branche - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Trade_DoubleRecord As String

#End Region

#Region " Variant "

    ''' <summary>
    ''' Variant is the largest of the four groups. On top of the pattern used for Tour and Trade, it
    ''' adds sort fields, five image labels and two context-menu entries.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Variante' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Variant As TextType

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Headline As Text

    ''' <summary>
    ''' As in Trade, the Register, Search and Selection headings below share one Description text.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Headline_Register As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Headline_Search As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Headline_Selection As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Matchcode As Text

    ''' <summary>
    ''' The sort label, the sort text box and the sort column header are three independent
    ''' properties, so a wording change has to be made in each of them.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Sortierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Sort As Text

    ''' <summary>
    ''' The image labels are numbered 1 to 5 as separate properties rather than a collection. Adding
    ''' another image slot therefore needs a new property here, and since it is declared Overrides,
    ''' the base class must also declare a matching member.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Image1 As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Image2 As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Image3 As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Image4 As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Variant_Image5 As Text

    ''' <summary>
    ''' Text-box captions for the matchcode and the sort field are Text values, matching the
    ''' corresponding labels above.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Variante - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Variant_Matchcode As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Variante - Sortierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Variant_Sort As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Variante - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Variant As Text

    ''' <summary>
    ''' As in the other groups, column headers are String while the matching label and text-box
    ''' captions are Text.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Variante - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Variant_Matchcode As String

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Variante - Sortierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Variant_Sort As String

    ''' <summary>
    ''' The delete message documents only #return#, like the delete messages for Tour and Trade.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Nachricht für 'Variante - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Variant_Delete As String

    ''' <summary>
    ''' Uses the same three placeholder tokens as the other already-deleted messages: #return#,
    ''' #Zeit# and #Benutzer#.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Nachricht für 'Variante - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Variant_Killed As String

    ''' <summary>
    ''' The duplicate-record message again lists only #return# as a token.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Nachricht für 'Variante - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Variant_DoubleRecord As String

    ''' <summary>
    ''' Context-menu captions are plain strings, and no other group in this class has a counterpart
    ''' to them.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Variante - bearbeiten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Variant_Edit As String

    ''' <summary>
    ''' The remove entry's caption sits alongside the edit entry and follows the same String
    ''' pattern.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Variante - entfernen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Variant_Delete As String

#End Region

#Region " VariantType "

    ''' <summary>
    ''' The VariantType group declares only four members: the button, the main headline, and the
    ''' Register and Search headings. It has no Selection heading, column header, message or menu
    ''' entry.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Varianten-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_VariantType As TextType

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_VariantType_Headline As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_VariantType_Headline_Register As Text

    ''' <summary>
    ''' The Search heading repeats the Description of the Register heading, so in the grid the two
    ''' differ only by property name.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_VariantType_Headline_Search As Text

#End Region

End Class
