' Holds the English captions and messages for the article screens for documents, popup
' information, product information and sales information, as overrides of properties declared by
' the LanguageOptions base type. Each member is an auto-implemented property with no logic of its
' own, so a value is only stored until it is read or replaced, and a reference-typed value stays
' Nothing until something assigns it. Code that holds a LanguageOptions reference reaches these
' values through virtual dispatch and never needs this concrete type. The three attributes on
' every property tell a designer surface such as a PropertyGrid how to show and persist it:
' Category groups it, Description supplies the help text, and
' DesignerSerializationVisibility.Content asks for the value's contents to be serialized.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Properties"
#Region "Article_Paper"
    ''' <summary>
    ''' The PropertyGrid groups properties by the exact Category string, so every member of this
    ''' group must carry the same "Article_Paper" text; a differently spelled string would open a
    ''' separate category. Each Overrides signature must match the base declaration in name and
    ''' type, so renaming or retyping a property means changing the base class and this class
    ''' together.
    ''' </summary>
    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Dokumente - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Paper_Headline As Text

    ''' <summary>
    ''' Content visibility makes the designer serializer write out the members of the Text object
    ''' held here instead of assigning a whole new object. The generated code then sets values on
    ''' the existing instance, so the property has to hold an instance when that code runs.
    ''' </summary>
    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Dokumente - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Paper_Headline_Register As Text

    ''' <summary>
    ''' Labels and text boxes in this class are typed Text, the list-view column captions below are
    ''' plain String and the buttons are TextType, so the type of each member follows its role and
    ''' is fixed by the base declaration.
    ''' </summary>
    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Dokumente - Name' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Paper_Name As Text

    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Dokumente - Name' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Paper_Description As Text

    ''' <summary>
    ''' Text-box captions share the Text type with the labels, so both kinds are edited and
    ''' serialized the same way in the grid.
    ''' </summary>
    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Dokumente - Name' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_Paper_Name As Text

    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Dokumente - Name' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_Paper_Description As Text

    ''' <summary>
    ''' Column captions are plain String values, so the grid edits them inline as text rather than
    ''' expanding them into sub-properties as it does for Text members.
    ''' </summary>
    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Dokumente - Dokumentname' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Paper_Name As String

    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Dokumente - Dokument-Beschreibung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Paper_Description As String

    ''' <summary>
    ''' Attribute arguments must be compile-time constants, so the Description can only be built
    ''' from literals joined with &amp; and constants such as vbNewLine; the line break shows up in
    ''' the grid's description pane. The #return# token is kept in the stored value exactly as
    ''' typed, because nothing in this class replaces it.
    ''' </summary>
    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Dokumente - Löschen' ein." & vbNewLine &
                                "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Paper_Delete As String

    ''' <summary>
    ''' This message lists three placeholders. A value such as "Deleted at #Zeit##return#by
    ''' #Benutzer#" is stored verbatim; any substitution of the time, the user and the line break
    ''' happens wherever the message is read, so the tokens must be written exactly as the
    ''' Description spells them.
    ''' </summary>
    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Dokumente - Bereits Gelöscht' ein." & vbNewLine &
                                "Platzhalter #return# - für Umbruch, " &
                                "#Zeit# - für Löschdatum und Zeit, " &
                                "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Paper_Killed As String

    ''' <summary>
    ''' Only the #return# placeholder is listed here, so this message carries no time or user token.
    ''' </summary>
    <ComponentModel.Category("Article_Paper")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Dokumente - Doppelte Dokumente Information' ein." &
                                vbNewLine &
                                 "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Paper_DoubleRecord As String

#End Region

#Region "Article_PopupInfo"
    ''' <summary>
    ''' Every button in this class is typed TextType rather than Text. Dropping Overrides here would
    ''' make the member shadow the base property, and code going through a LanguageOptions reference
    ''' would then no longer see the value stored on this class.
    ''' </summary>
    <ComponentModel.Category("Article_PopupInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Popup-Information' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_PopupInfo As TextType

    ''' <summary>
    ''' The popup-information group repeats the pattern of the document group: a headline label, a
    ''' field label, a text-box caption, then the delete, already-deleted and duplicate messages.
    ''' </summary>
    <ComponentModel.Category("Article_PopupInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Popup-Information - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_PopupInfo_Headline As Text

    ''' <summary>
    ''' This label and the text box below it form one caption pair for the same field, and each is
    ''' stored as its own separate Text value.
    ''' </summary>
    <ComponentModel.Category("Article_PopupInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Popup-Information' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_PopupInfo As Text

    ''' <summary>
    ''' As with the other Text members, Content visibility means the designer persists this
    ''' caption's inner values rather than a reference to another object.
    ''' </summary>
    <ComponentModel.Category("Article_PopupInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Popup-Information' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_PopupInfo As Text

    ''' <summary>
    ''' This message is worded as a question in its Description; the #return# token lets a
    ''' translator break it across lines without putting a literal newline into the stored string.
    ''' </summary>
    <ComponentModel.Category("Article_PopupInfo")>
    <ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Popup-Information - Löschen der Popup-Information' ein." & vbNewLine &
                                "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_PopupInfo_Delete As String

    ''' <summary>
    ''' The placeholders are the same as for the document already-deleted message, so translations
    ''' of the three already-deleted texts can follow one token layout.
    ''' </summary>
    <ComponentModel.Category("Article_PopupInfo")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Popup-Information - Bereits Gelöscht' ein." & vbNewLine &
                                "Platzhalter #return# - für Umbruch, " &
                                "#Zeit# - für Löschdatum und Zeit, " &
                                "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_PopupInfo_Killed As String

    ''' <summary>
    ''' The duplicate message again allows only #return#.
    ''' </summary>
    <ComponentModel.Category("Article_PopupInfo")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Popup-Information - Doppelte Popup-Information' ein." & vbNewLine &
                                "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_PopupInfo_DoubleRecord As String
#End Region

#Region "Article_ProductInfo"
    ''' <summary>
    ''' The Category string switches to "Article_ProductInfo" here, so these members appear under
    ''' their own heading in the grid even though they sit in the same class as the groups above.
    ''' </summary>
    <ComponentModel.Category("Article_ProductInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Produkt-Information' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_ProductInfo As TextType

    ''' <summary>
    ''' The headline label of the product-information screen.
    ''' </summary>
    <ComponentModel.Category("Article_ProductInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Produkt-Information - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_ProductInfo_Headline As Text

    ''' <summary>
    ''' Its name places Register before _Headline, unlike lbl_Article_Paper_Headline_Register above.
    ''' Because an override has to match the base name exactly, this spelling must stay as it is
    ''' unless the base changes with it.
    ''' </summary>
    <ComponentModel.Category("Article_ProductInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Katalogbeschreibung - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_ProductInfoRegister_Headline As Text

    ''' <summary>
    ''' The caption for the product-information field, paired with the text-box caption that
    ''' follows.
    ''' </summary>
    <ComponentModel.Category("Article_ProductInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Produkt-Information' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_ProductInfo As Text

    ''' <summary>
    ''' Kept as a separate Text value from the label above, so the two captions can differ.
    ''' </summary>
    <ComponentModel.Category("Article_ProductInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Produkt-Information' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_ProductInfo As Text

    ''' <summary>
    ''' A question-style delete message with only the #return# placeholder.
    ''' </summary>
    <ComponentModel.Category("Article_ProductInfo")>
    <ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Produkt-Information - Löschen der Produkt-Information' ein." & vbNewLine &
                                "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_ProductInfo_Delete As String

    ''' <summary>
    ''' This message allows the same three placeholders as the other already-deleted messages, and
    ''' it is stored unchanged until read.
    ''' </summary>
    <ComponentModel.Category("Article_ProductInfo")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Produkt-Information - Bereits Gelöscht' ein." & vbNewLine &
                                "Platzhalter #return# - für Umbruch, " &
                                "#Zeit# - für Löschdatum und Zeit, " &
                                "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_ProductInfo_Killed As String

    ''' <summary>
    ''' The duplicate message for product information, with #return# as its only placeholder.
    ''' </summary>
    <ComponentModel.Category("Article_ProductInfo")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Produkt-Information - Doppelte Produkt-Information' ein." & vbNewLine &
                                "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_ProductInfo_DoubleRecord As String
#End Region

#Region "Article_SalesInfo"
    ''' <summary>
    ''' This is the only button in the sales-information group, and like the other buttons it uses
    ''' TextType.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - V.K.-Information' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_SalesInfo As TextType

    ''' <summary>
    ''' The headline label of the sales-information screen.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_Headline As Text

    ''' <summary>
    ''' The sales-information labels from here on are all Text values, one per field, so each
    ''' caption can be changed without affecting the others.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Einstand-Preis' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_CostPrice As Text

    ''' <summary>
    ''' This label has its own entry in the grid, separate from the cost-price label above.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Brutto-Preis Eingabe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_GrossPrice As Text

    ''' <summary>
    ''' The label for the sales unit, which the quantity, weight and volume labels that follow are
    ''' expressed against.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Verpackungseinheit' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_SalesUnit As Text

    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Menge per Verpackungseinheit' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_LotPerUnit As Text

    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Menge per Verpackungseinheit' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_WeightPerUnit As Text

    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Menge per Artikel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_WeightPerArticle As Text

    ''' <summary>
    ''' Volume is split into a per-unit label and a per-article label, each stored separately.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Volumen per Verpackungseinheit' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_VolumePerUnit As Text

    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Volumen per Artikel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_VolumePerArticle As Text

    ''' <summary>
    ''' A single Text property serves as the caption for the article's dimensions, so this one label
    ''' covers the whole dimensions field.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Abmaße des Artikels in Länge / Breite / Höhe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_Dimensions As Text

    ''' <summary>
    ''' The label for the price unit.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Preis-Einheit' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_PriceUnit As Text

    ''' <summary>
    ''' Net and gross recommended retail prices get separate labels, so a translation can name each
    ''' one on its own.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Netto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_RecommendedRetailPrice As Text

    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Brutto)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_RecommendedRetailGrossPrice As Text

    ''' <summary>
    ''' The outer-carton information and weight labels form their own pair within this group.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Umkarton-Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_InfoCoveringBox As Text

    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Umkarton-Gewicht' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_WeightCoveringBox As Text

    ''' <summary>
    ''' The inner-package labels are numbered members rather than a collection, so adding another
    ''' package label means declaring a new property in the base class and overriding it here.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 1' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_InfoInnerPackages1 As Text

    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_InfoInnerPackages2 As Text

    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 3' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_InfoInnerPackages3 As Text

    ''' <summary>
    ''' This is the last member of the Properties region. Regions only fold code in the editor and
    ''' have no effect on compilation, so a new property still needs its Category attribute to show
    ''' up under the right group in the grid.
    ''' </summary>
    <ComponentModel.Category("Article_SalesInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 1' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_WeightInnerPackages1 As Text

#End Region

#End Region

End Class
