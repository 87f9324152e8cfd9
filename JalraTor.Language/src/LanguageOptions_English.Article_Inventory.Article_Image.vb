' Holds the English captions and messages for the article image screen and the article inventory
' entry screen. Each one is an auto-implemented property that overrides a member of
' LanguageOptions. Every property carries three System.ComponentModel attributes. Category groups
' it in a categorized property grid, Description supplies the German help text shown for it there,
' and DesignerSerializationVisibility.Content tells the designer serializer to write the contents
' of the value object instead of the reference. No property is assigned here, so each keeps its
' default of Nothing until other code sets it.
Imports System.ComponentModel
Partial Public Class LanguageOptions_English
   Inherits LanguageOptions

#Region "Beschriftung BS_Article_Image"

#Region "Verschiedenes"

#Region "Label"

#Region "Shop"

   ''' <summary>
   ''' Because this is an auto-implemented Overrides property, VB creates a private backing field
   ''' and a plain getter and setter for it. The base class must declare lbl_Article_ShopActive as
   ''' Overridable or MustOverride with the same type, Text, or this line does not compile.
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Shop-Verwendung' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_ShopActive As Text
#End Region

#End Region

#Region "Textfeld"

   ''' <summary>
   ''' With DesignerSerializationVisibility.Content, designer code generation emits assignments to
   ''' the members of the existing Text object rather than one assignment of the property itself.
   ''' The Text object therefore keeps its identity while its captions are edited.
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Bilder - Bildname' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_ImageName As Text

   ''' <summary>
   ''' VB lets an attribute be written with or without its Attribute suffix, so
   ''' DesignerSerializationVisibilityAttribute is the same attribute as the shorter
   ''' DesignerSerializationVisibility used above. The two spellings behave identically.
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Bilder - Bildbeschreibung' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_ImageDescription As Text

   ''' <summary>
   ''' This caption belongs to the field for the display order of an article image. Only the caption
   ''' lives here; the order value itself is handled wherever the image record is edited.
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Bilder - Anzeige-Reihenfolge' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_ImageOrder As Text

#End Region

#Region "Checkbox"

#Region "Shop"

   ''' <summary>
   ''' #Region blocks only fold code in the editor and do nothing at run time. The property grid
   ''' groups these shop checkboxes purely by Category "Article_Image", together with every other
   ''' image caption in this class, whatever their region nesting.
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Bilder - Shop aktiv' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property chk_Article_ImageShopActive As Text

   ''' <summary>
   ''' These shop checkboxes follow the same pattern as the others: an override of type Text whose
   ''' value stays Nothing until it is assigned.
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Bilder - Bild im Shop als Icon' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property chk_Article_ImageShopIcon As Text

   <Category("Article_Image")>
   <Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Bilder - Bild im Shop als Galerie-Bild' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property chk_Article_ImageShopGallery As Text

   <Category("Article_Image")>
   <Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Bilder - Bild im Shop als Druck-Bild' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property chk_Article_ImageShopPrint As Text

#End Region

#End Region

#Region "Fragen"

   ''' <summary>
   ''' Message texts are typed String rather than Text, so each carries a single plain string per
   ''' language. The Description says #return# marks a line break. Any replacement of that token
   ''' happens where the message is displayed, not in this property.
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Frage für 'Artikel - Bild - Löschen der Artikel-Bilder' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property msg_Article_Image_Delete As String

#End Region

#Region "Nachrichten"

   ''' <summary>
   ''' The Description lists three tokens for this message: #return#, #Zeit# for the deletion date
   ''' and time, and #Benutzer# for the deleting user. Translations should keep these tokens spelled
   ''' exactly as listed, because the description names them as the markers to use.
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Nachricht für 'Artikel - Bilder - Bereits Gelöscht' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property msg_Article_Image_Killed As String

   ''' <summary>
   ''' This is the informational message about duplicate images. Like the other String messages, it
   ''' documents only the #return# token.
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Nachricht für 'Artikel - Bilder - Doppelte Bilder Information' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property msg_Article_Image_DoubleRecord As String

#End Region

#Region "Warnung/Fehler"

   ''' <summary>
   ''' This warning sits under "Warnung/Fehler", but its Description calls it a question ("Frage").
   ''' Its grid category is still "Article_Image".
   ''' </summary>
   <Category("Article_Image")>
   <Description("Hier geben Sie die Frage für 'Artikel - Bild - Kein Bild angegeben' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property msg_Article_Image_NoImage As String

#End Region

#End Region

#End Region


#Region "Beschriftung BS_Article_Inventory"

#Region "Schaltfläche"

   ''' <summary>
   ''' Button captions are typed TextType, not Text. Overrides requires an identical property type,
   ''' so the matching base members must also be declared as TextType.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Inventureingabe - Kopfeingabe - Weiter' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Article_Inventory_Continue As TextType

   ''' <summary>
   ''' All four inventory buttons share Category "Article_Inventory", so they appear in the grid
   ''' next to the inventory labels and text fields.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Inventureingabe - Import - Mobiles Gerät' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Article_Inventory_ImportMobile As TextType

   ''' <summary>
   ''' The import buttons are split by source into a mobile device, a text file and an Excel file,
   ''' and each has its own caption property.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Inventureingabe - Import - Datei - Text' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Article_Inventory_ImportFile_Text As TextType

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Inventureingabe - Import - Datei - Excel' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Article_Inventory_ImportFile_Excel As TextType

#End Region

#Region "Label"

   ''' <summary>
   ''' These are the header labels of the inventory entry screen, all grouped under
   ''' "Article_Inventory".
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Überschrift' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_Headline As Text

   ''' <summary>
   ''' The Description calls this caption the calculation type ("Berechnungs-Art"). Its choices are
   ''' the StockShow radio buttons further down, total stock and day-exact.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Berechnungs-Art' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_StockShow As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Inventur-Datum' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_Date As Text

   ''' <summary>
   ''' This label captions the booking type selector. Its options are the ArticleBookingType radio
   ''' buttons further down.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Inventur-Art' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_ArticleBookingType As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Inventur-Information' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_Info As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Lager' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_Stock As Text

   ''' <summary>
   ''' This caption and the one that follows belong to the two stock fields used by a rebooking.
   ''' This one is the source stock that quantity is taken from; the next one is the target stock it
   ''' is booked to.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Lager wovon der Bestand bei Umbuchung entnommen werden soll' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_StockBookingFrom As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Lager wohin der Bestand bei Umbuchung gebucht werden soll' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_StockBookingTo As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Mitarbeiter' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_User As Text

#End Region

#Region "Label Gruppen-Box Artikel"

   ''' <summary>
   ''' The labels of the article group box use their own Category, "Article_Inventory_Article", so
   ''' the grid shows them as a separate section. The text fields for the same values, further down,
   ''' stay under "Article_Inventory".
   ''' </summary>
   <Category("Article_Inventory_Article")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Artikel' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_Article_Article As Text

   ''' <summary>
   ''' The Description ties this label to the stock difference, as opposed to the old actual stock
   ''' and the counted stock captioned next to it.
   ''' </summary>
   <Category("Article_Inventory_Article")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Bestand Differenz' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_Article_ActualDifference As Text

   <Category("Article_Inventory_Article")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Bestand IST (Alt)' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_Article_ActualStock As Text

   <Category("Article_Inventory_Article")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Differenz-Bestand' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_Article_DifferenceStock As Text

   ''' <summary>
   ''' Per its Description, this label marks the counted quantity that becomes the new actual stock.
   ''' </summary>
   <Category("Article_Inventory_Article")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Bestand gezählt (Neuer IST-Bestand)' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Article_Inventory_Article_LotCounted As Text

#End Region

#Region "Textfeld"

   ''' <summary>
   ''' Text field captions use the same Text type and attributes as the labels. Only the German
   ''' Description tells a label caption from a field caption.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Inventur-Datum' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_Inventory_Date As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Inventur-Information' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_Inventory_Info As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Lager' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_Inventory_Stock As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Mitarbeiter' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_Inventory_User As Text

   ''' <summary>
   ''' These article-level text fields are filed under "Article_Inventory", not
   ''' "Article_Inventory_Article", so in the grid they appear apart from their matching labels.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Artikel' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_Inventory_Article_Article As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - gezählter Bestand (Neuer IST-Bestand)' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_Inventory_Article_LotCounted As Text

   ''' <summary>
   ''' This caption belongs to the text field for the difference quantity, which pairs with the
   ''' DifferenceStock label.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Differenz-Bestand' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Article_Inventory_Article_DifferenceLot As Text

#End Region

#Region "Radio-Button"

   ''' <summary>
   ''' The six ArticleBookingType radio buttons caption the booking types listed in their
   ''' Descriptions: inventory, difference booking, rebooking, rebooking by commission document,
   ''' backposting from commission and rebooking by production.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Inventur' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property rad_Article_Inventory_ArticleBookingType_Inventory As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Differenzbuchung' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property rad_Article_Inventory_ArticleBookingType_Difference As Text

   ''' <summary>
   ''' The rebooking option is the case the StockBookingFrom and StockBookingTo labels above
   ''' describe.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property rad_Article_Inventory_ArticleBookingType_Rebooking As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung durch Kommissionsbeleg' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property rad_Article_Inventory_ArticleBookingType_RebookingCommission As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Rückbuchung aus Kommission' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property rad_Article_Inventory_ArticleBookingType_BackpostingCommission As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung durch Fertigung' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property rad_Article_Inventory_ArticleBookingType_RebookingProduction As Text


   ''' <summary>
   ''' These two StockShow radio buttons form a separate choice from the booking type. The
   ''' Descriptions name them total stock and day-exact stock display.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Bestand-Anzeige - Gesamtbestand' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property rad_Article_Inventory_StockShow_TotalStock As Text

   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Bestand-Anzeige - Tagesgenau' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property rad_Article_Inventory_StockShow_DayExact As Text

#End Region

#Region "Checkbox"

   ''' <summary>
   ''' This checkbox is filed under Category "Article_FastInput", so a categorized grid shows it
   ''' outside the "Article_Inventory" section, although its Description refers to inventory entry.
   ''' </summary>
   <Category("Article_FastInput")>
   <Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Inventureingabe - Bearbeitung - alle nicht gezählten Artikel auf 0 setzen' ein.")>
   <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
   Public Overrides Property chk_Article_Inventory_SetArticle0 As Text

#End Region

#End Region

#Region "ListView-Column related"

#Region "Artikel-Inventureingabe"

   ''' <summary>
   ''' ListView column headers are typed String, like the messages, rather than Text. This one
   ''' captions the article matchcode column of the inventory list.
   ''' </summary>
   <Category("Article_Inventory")>
   <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Matchcode' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lsv_clm_Article_Inventory_ArticleMatchcode As String

#End Region

#End Region

End Class
