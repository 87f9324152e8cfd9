' Declares the English user-interface strings for the Ebay category, Google Shop category, image
' and imprint screens as auto-implemented overrides of LanguageOptions properties. Each value
' therefore lives in a hidden backing field of this class and stays Nothing until something
' assigns it. Every property carries the same three attributes: a Category that groups it in a
' property grid, a German Description that guides whoever types the value, and a Content
' serialization visibility. Property types follow the base declarations: Text for labels, text
' fields and list views, TextType for buttons, and String for column headers, messages and form
' descriptions. No logic runs here; all behaviour comes from the attributes and from the code that
' reads the properties.
Partial Public Class LanguageOptions_English
    Inherits JalraTor.Language.LanguageOptions

#Region "Ebay Category"

    ''' <summary>
    ''' The eleven Ebay properties all use the Category string "EbayCategory". A property grid
    ''' groups by that literal text, so a variant spelling on one member would split it into a
    ''' second group.
    ''' </summary>
    <ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_EbayCategory_Name() As JalraTor.Language.Text

    ''' <summary>
    ''' This headline label belongs to the Ebay interface screen. As an auto-implemented override
    ''' with no initializer, it reads as Nothing until it is assigned.
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Interface - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_EbayCategory_Interface_Headline() As JalraTor.Language.Text

    ''' <summary>
    ''' This info label appears on the Ebay interface screen. Content visibility lets a designer
    ''' serializer write the members of the Text object instead of replacing the whole reference.
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Interface - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_EbayCategory_Interface_ReplicationInfo() As JalraTor.Language.Text

    ''' <summary>
    ''' The txt_ prefix marks the caption of the input field, which is a separate property from
    ''' lbl_EbayCategory_Name, so the label and the field can carry different wording.
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ebay-Kategorie - Kategorie-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_EbayCategory_Name() As JalraTor.Language.Text

    ''' <summary>
    ''' The list view caption is typed Text, while its column headers below are plain String.
    ''' Overrides requires each type to match the base declaration exactly, so changing a type here
    ''' alone will not compile.
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Ebay-Kategorie - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_EbayCategory() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the header of the category name column. Like every String auto-property here, it
    ''' defaults to Nothing until assigned, not to an empty string.
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ebay-Kategorie - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_EbayCategory_Name() As String

    ''' <summary>
    ''' This is the header of the Ebay ID column. It is independent of the name header, so each can
    ''' be translated on its own.
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ebay-Kategorie - ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_EbayCategory_Id() As String

    ''' <summary>
    ''' The Description joins ChrW(13) and ChrW(10), a carriage return and line feed, into the text.
    ''' This is legal inside an attribute because ChrW of a constant is itself a constant
    ''' expression. The result is two-line help: the purpose first, then the placeholder note.
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ebay-Kategorie - Löschen' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_EbayCategory_Delete() As String

    ''' <summary>
    ''' The Description documents three placeholders, #return#, #Zeit# and #Benutzer#, for this
    ''' message. An English value should keep those tokens exactly as written, for example "Deleted
    ''' on #Zeit# by #Benutzer#".
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ebay-Kategorie - Bereits Gelöscht' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_EbayCategory_Killed() As String

    ''' <summary>
    ''' This message is for a record that already exists. As with the delete message, its help text
    ''' documents only #return# as a placeholder.
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ebay-Kategorie - Bereits Vorhanden' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_EbayCategory_DoubleRecord() As String

    ''' <summary>
    ''' Like every frm_ property, this is a plain String rather than Text. It describes the Ebay
    ''' matching form, and its Description has no placeholder note.
    ''' </summary>
    <System.ComponentModel.Category("EbayCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'Ebay-Kategorie - Abgleich' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property frm_EbayCategory_Interface() As String

#End Region

#Region "GoogleShopCategory"

    ''' <summary>
    ''' The Google Shop group has eighteen properties under "GoogleShopCategory" and opens with the
    ''' button caption. That caption is typed TextType, like the other btn_ members, not Text.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Google Shop-Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_GoogleShopCategory() As JalraTor.Language.TextType

    ''' <summary>
    ''' This is the main headline of the Google Shop screen. The Register, Search and Selection
    ''' headlines below are separate properties, so all four can differ.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google Shop-Kategorie - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_GoogleShopCategory_Headline() As JalraTor.Language.Text

    ''' <summary>
    ''' The Register, Search and Selection headlines share one identical Description text, so in a
    ''' property grid only their member names tell them apart.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google Shop-Kategorie - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_GoogleShopCategory_Headline_Register() As JalraTor.Language.Text

    ''' <summary>
    ''' This search headline is stored separately from the register headline, even though its help
    ''' text reads the same.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google Shop-Kategorie - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_GoogleShopCategory_Headline_Search() As JalraTor.Language.Text

    ''' <summary>
    ''' This selection headline is the third of the headlines with the same help text, told apart
    ''' only by its member name.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google Shop-Kategorie - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_GoogleShopCategory_Headline_Selection() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the name label for a Google Shop category. Unlike the Ebay group, this group also
    ''' has a State label and text field pair.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google Shop-Kategorie - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_GoogleShopCategory_Name() As JalraTor.Language.Text

    ''' <summary>
    ''' Its Description calls this the country ('Land') label of the category; the member name State
    ''' is used as it stands.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google Shop-Kategorie - Land' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_GoogleShopCategory_State() As JalraTor.Language.Text

    ''' <summary>
    ''' This interface headline is the Google Shop counterpart of
    ''' lbl_EbayCategory_Interface_Headline, with the same Text type and the same three attributes.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google Shop-Kategorie - Interface - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_GoogleShopCategory_Interface_Headline() As JalraTor.Language.Text

    ''' <summary>
    ''' This info label is for the Google Shop interface screen. Content serialization makes a
    ''' designer write the inner members of its Text object.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google Shop-Kategorie - Interface - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_GoogleShopCategory_Interface_ReplicationInfo() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the caption of the text field for the category name, kept apart from the label
    ''' lbl_GoogleShopCategory_Name.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Google Shop-Kategorie - Kategorie-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_GoogleShopCategory_Name() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the caption of the text field for the category's country, the input partner of
    ''' lbl_GoogleShopCategory_State.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Google Shop-Kategorie - Land der Google-Shop Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_GoogleShopCategory_State() As JalraTor.Language.Text

    ''' <summary>
    ''' The Google Shop list view caption is typed Text, like the other lsv_ control properties,
    ''' while its column headers are String.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Google Shop-Kategorie - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_GoogleShopCategory() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the header of the name column in the Google Shop list.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Google Shop-Kategorie - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_GoogleShopCategory_Name() As String

    ''' <summary>
    ''' This is the header of the interface import column. This list has no ID column, unlike the
    ''' Ebay list, so the group has exactly two column headers.
    ''' </summary>
    <ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Google Shop-Kategorie - Interface' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_GoogleShopCategory_Interface_Import() As String

    ''' <summary>
    ''' Per its two-line help text, #return# in the value marks a line break. For example, "Delete
    ''' this category?#return#This cannot be undone." is documented to break between the two
    ''' sentences.
    ''' </summary>
    <System.ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Google Shop-Kategorie - Löschen' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_GoogleShopCategory_Delete() As String

    ''' <summary>
    ''' This message is for a record that has already been deleted. It is documented with the same
    ''' three placeholders as msg_EbayCategory_Killed.
    ''' </summary>
    <System.ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Google Shop-Kategorie - Bereits Gelöscht' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_GoogleShopCategory_Killed() As String

    ''' <summary>
    ''' This is the duplicate record message; only #return# is documented for it.
    ''' </summary>
    <System.ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Google Shop-Kategorie - Bereits Vorhanden' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_GoogleShopCategory_DoubleRecord() As String

    ''' <summary>
    ''' This String describes the Google Shop matching form and, like its Ebay counterpart, has no
    ''' placeholder note.
    ''' </summary>
    <System.ComponentModel.Category("GoogleShopCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'Google Shop-Kategorie - Abgleich' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property frm_GoogleShopCategory_Interface() As String

#End Region

#Region "Image"

    ''' <summary>
    ''' The Image group has twelve properties under Category "Image". It starts with a TextType
    ''' button caption, like the other groups.
    ''' </summary>
    <ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bilder' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Image() As JalraTor.Language.TextType

    ''' <summary>
    ''' This is the main headline of the image screen. The three headline variants below follow the
    ''' same Register, Search and Selection pattern as the Google Shop group.
    ''' </summary>
    <System.ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Image_Headline() As JalraTor.Language.Text

    ''' <summary>
    ''' This register headline shares its help text with the search and selection headlines that
    ''' follow.
    ''' </summary>
    <System.ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Image_Headline_Register() As JalraTor.Language.Text

    ''' <summary>
    ''' This search headline holds its own value despite having the same help text as the register
    ''' headline.
    ''' </summary>
    <System.ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Image_Headline_Search() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the selection headline of the image screen.
    ''' </summary>
    <System.ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Image_Headline_Selection() As JalraTor.Language.Text

    ''' <summary>
    ''' This group uses a Matchcode label where the category groups use a Name label.
    ''' </summary>
    <System.ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bilder - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Image_Matchcode() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the caption of the matchcode text field, paired with lbl_Image_Matchcode.
    ''' </summary>
    <System.ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Bilder - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Image_Matchcode() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the caption of the image list view, typed Text like the other lsv_ control members.
    ''' </summary>
    <System.ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Bilder - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Image() As JalraTor.Language.Text

    ''' <summary>
    ''' This matchcode header is the only column header defined for the image list.
    ''' </summary>
    <System.ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Bilder - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Image_Matchcode() As String

    ''' <summary>
    ''' This is the delete message for images; #return# is its only documented placeholder.
    ''' </summary>
    <ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Bilder - Löschen' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Image_Delete() As String

    ''' <summary>
    ''' This already-deleted message documents #Zeit# and #Benutzer# in addition to #return#. Unlike
    ''' the two category groups, the Image group has no frm_ form description.
    ''' </summary>
    <ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Bilder - Bereits Gelöscht' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Image_Killed() As String

    ''' <summary>
    ''' This is the duplicate record message for images, the last member of the Image group.
    ''' </summary>
    <System.ComponentModel.Category("Image")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Bilder - Bereits Vorhanden' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Image_DoubleRecord() As String

#End Region

#Region "Imprint"

    ''' <summary>
    ''' The Imprint group has nine properties under Category "Imprint". Unlike the other groups, it
    ''' has no list view, column header or message members. It begins with the TextType button
    ''' caption.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Impressum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Imprint() As JalraTor.Language.TextType

    ''' <summary>
    ''' This is the main headline of the imprint screen.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Imprint_Headline() As JalraTor.Language.Text

    ''' <summary>
    ''' This register headline shares its help text with the search and selection headlines below.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Imprint_Headline_Register() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the search headline of the imprint screen.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Imprint_Headline_Search() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the selection headline of the imprint screen.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Imprint_Headline_Selection() As JalraTor.Language.Text

    ''' <summary>
    ''' This matchcode label follows the same naming as lbl_Image_Matchcode in the Image group.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Imprint_Matchcode() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the label for the imprint body text. The member name ends in Text and its type is
    ''' also JalraTor.Language.Text, so the member and its type are easy to confuse.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Imprint_Text() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the caption of the text field for the imprint matchcode.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Impressum - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Imprint_Matchcode() As JalraTor.Language.Text

    ''' <summary>
    ''' This is the caption of the text field for the imprint body text. Any property added to this
    ''' class needs an Overridable or MustOverride counterpart in LanguageOptions, or the Overrides
    ''' keyword will not compile.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Impressum - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Imprint_Text() As JalraTor.Language.Text

#End Region

End Class
