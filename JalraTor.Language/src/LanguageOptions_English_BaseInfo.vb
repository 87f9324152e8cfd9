' Declares the English captions and messages for the article base-info and base-price screens.
' Each one is an auto-implemented property that overrides a LanguageOptions member, so code
' holding a LanguageOptions reference reads these values through the base members. Every property
' carries the same three attributes: a Category that groups it in a property grid under
' Article_BaseInfo or Article_BasePrice, a German Description shown to whoever edits the texts,
' and Content serialization visibility so a designer serializer writes the value's contents rather
' than an object reference. No logic runs here, and each value stays Nothing until something
' assigns it.
Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

#Region "Article_BaseInfo"

	''' <summary>
	''' Caption of the label for the price-information area. txt_Article_BaseInfo_PriceInfo further
	''' down has the same German wording but is a separate property, so the label and the text field
	''' can be worded differently.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Preis-Information' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BaseInfo_PriceInfo As Text

	''' <summary>
	''' Text-field caption for the net price. Because it overrides a LanguageOptions member,
	''' renaming it or changing its Text type here alone stops the class from compiling.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Netto-Preis' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_NetPrice As Text

	''' <summary>
	''' Text-field caption for the cost price, which the Description calls Einstand-Preis.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Einstand-Preis' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_CostPrice As Text

	''' <summary>
	''' Caption for the packaging unit. Several captions that follow are described in their
	''' attributes as amounts per packaging unit.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Verpackungseinheit' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_Unit As Text

	''' <summary>
	''' Caption for the quantity per packaging unit.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Menge per Verpackungseinheit' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_LotPerUnit As Text

	''' <summary>
	''' Caption exposed as txt_Article_BaseInfo_WeightPerUnit. In a property grid, this property's
	''' own Description attribute is what appears beside it.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Menge per Verpackungseinheit' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_WeightPerUnit As Text

	''' <summary>
	''' Caption for the per-article weight field, the counterpart of the per-unit caption above.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Menge per Artikel' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_WeightPerArticle As Text

	''' <summary>
	''' Caption for the volume per packaging unit.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Volumen per Verpackungseinheit' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_VolumePerUnit As Text

	''' <summary>
	''' Caption for the volume per article, the counterpart of the per-unit volume caption.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Volumen per Artikel' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_VolumePerArticle As Text

	''' <summary>
	''' First of three dimension captions (length, width and height). Each axis has its own
	''' property, so each one can be translated independently.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Abmaße des Artikels - Länge' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_Dimensions_Length As Text

	''' <summary>
	''' Caption for the article width, the second of the three dimension captions.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Abmaße des Artikels - Breite' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_Dimensions_Width As Text

	''' <summary>
	''' Caption for the article height, the last of the three dimension captions.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Abmaße des Artikels - Höhe' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_Dimensions_Height As Text

	''' <summary>
	''' Caption for the outer-carton (Umkarton) information field.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Umkarton-Info' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_InfoCoveringBox As Text

	''' <summary>
	''' Caption for the outer-carton weight field.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Umkarton-Gewicht' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_WeightCoveringBox As Text

	''' <summary>
	''' Inner-packaging information captions are numbered 1 to 3. Their suffixes match those of the
	''' inner-packaging weight captions, so index 1 pairs with WeightInnerPackages1.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 1' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_InfoInnerPackages1 As Text

	''' <summary>
	''' Inner-packaging information caption number 2.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 2' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_InfoInnerPackages2 As Text

	''' <summary>
	''' Inner-packaging information caption number 3.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 3' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_InfoInnerPackages3 As Text

	''' <summary>
	''' Weight caption for inner packaging 1, the partner of InfoInnerPackages1.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 1' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_WeightInnerPackages1 As Text

	''' <summary>
	''' Weight caption for inner packaging 2.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 2' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_WeightInnerPackages2 As Text

	''' <summary>
	''' Weight caption for inner packaging 3.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 3' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_WeightInnerPackages3 As Text

	''' <summary>
	''' Caption for the packaging code field.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Verpackungs-Code' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_PackageCode As Text

	''' <summary>
	''' Text-field caption for price information. It is the field counterpart of
	''' lbl_Article_BaseInfo_PriceInfo.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Preis-Information' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BaseInfo_PriceInfo As Text

	''' <summary>
	''' Deletion message, typed as String rather than Text. The Description is joined with &amp;
	''' vbNewLine &amp;, which an attribute argument accepts because the result is still a constant
	''' expression. The Description shows on two lines, and its second line notes that #return# in
	''' the message is a placeholder for a line break.
	''' </summary>
	<System.ComponentModel.Category("Article_BaseInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - E.K.-Information - Löschen' ein." & vbNewLine &
										"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Article_BaseInfo_Delete As String

	''' <summary>
	''' The Article_BasePrice category starts here, even though the #Region is still named
	''' Article_BaseInfo. Regions only fold code in the editor and do not affect the Category
	''' attribute. This button caption is the only property in this class typed as TextType.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - E.K.-Preise' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Article_BasePrice As TextType

	''' <summary>
	''' Caption of the headline label on the base-price screen.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Preise - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BasePrice_Headline As Text

	''' <summary>
	''' Caption of the headline label above the list of base prices.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Preise - Überschrift der Auflistung' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BasePrice_Headline_Register As Text

	''' <summary>
	''' Label caption for the date from which a price is valid. lsv_clm_Article_BasePrice_ValidFrom
	''' is the matching list column header.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Preise - Preis gültig seit' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BasePrice_ValidFrom As Text

	''' <summary>
	''' Label caption for price information. lsv_clm_Article_BasePrice_Info is the matching column
	''' header.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Preise - Preis-Information' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BasePrice_Info As Text

	''' <summary>
	''' Label caption for the price category. lsv_clm_Article_BasePrice_PriceCategory is the
	''' matching column header.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Preise - Preis-Kategorie' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BasePrice_PriceCategory As Text

	''' <summary>
	''' Label caption for the document note (Beleg-Merkmal). lsv_clm_Article_BasePrice_DocumentNote
	''' is the matching column header.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Preise - Beleg-Merkmal' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BasePrice_DocumentNote As Text

	''' <summary>
	''' Label caption for the price without scaling (ohne Staffel).
	''' lsv_clm_Article_BasePrice_PriceNet is the matching column header.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Preise - Preis (ohne Staffel)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BasePrice_Price As Text

	''' <summary>
	''' Headline label whose Description refers to the 'Preis gültig ab' heading of the scale area.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Preise - Preis gültig ab - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BasePrice_Scale_Headline As Text

	''' <summary>
	''' Headline label whose Description refers to the scale-price heading.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Preise - Staffel-Preis - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_BasePrice_Price_Headline As Text

	''' <summary>
	''' Text-field caption for the information of a price scale. It is the field counterpart of
	''' lbl_Article_BasePrice_Info.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Preise - Information für die Preis-Staffel' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BasePrice_Info As Text

	''' <summary>
	''' Text-field caption for the price category of a price scale.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Preise - Preis-Kategorie der Preis-Staffel' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BasePrice_PriceCategory As Text

	''' <summary>
	''' Text-field caption for the document note of a price scale.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Preise - Beleg-Merkmal der Preis-Staffel' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BasePrice_DocumentNote As Text

	''' <summary>
	''' Text-field caption for the net article price of a price scale without scaling. It is the
	''' field counterpart of lbl_Article_BasePrice_Price.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Preise - Artikel-Preis (Netto) der Preis-Staffel ohne Staffelung' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_BasePrice_PriceNet As Text

	''' <summary>
	''' The list-view column headers are plain String, unlike the label and field captions, which
	''' use Text. There are five of them (ValidFrom, Info, PriceCategory, DocumentNote and
	''' PriceNet), mirroring the label captions above.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Preise - Preis gültig seit' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_BasePrice_ValidFrom As String

	''' <summary>
	''' Column header for price information.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Preise - Preis-Information' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_BasePrice_Info As String

	''' <summary>
	''' Column header for the price category.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Preise - Preis-Kategorie' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_BasePrice_PriceCategory As String

	''' <summary>
	''' Column header for the document note.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Preise - Beleg-Merkmal' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_BasePrice_DocumentNote As String

	''' <summary>
	''' Column header for the net price without scaling.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Preise - Netto-Preis (ohne Staffel)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_BasePrice_PriceNet As String

	''' <summary>
	''' Context-menu entry, held as String, for marking a selected price as the standard price.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Artikel - E.K.-Preise - Als Standard-Preis definieren' ein.")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property cmnu_Article_BasePrice_Standard As String

	''' <summary>
	''' Confirmation question for deleting the selected base prices. Its Description is built from
	''' two constant parts and notes that #return# marks a line break within the question.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - E.K.-Preise - Löschen der ausgewähten E.K.-Preis(e)' ein." & vbNewLine &
										"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Article_BasePrice_Delete As String

	''' <summary>
	''' Question shown for a contradictory price-category selection. It follows the same #return#
	''' line-break convention as the other messages in this class.
	''' </summary>
	<System.ComponentModel.Category("Article_BasePrice")>
	<System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - E.K.-Preise - Widerspruch in der Auswahl der Preis-Kategorie' ein." & vbNewLine &
										"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Article_BasePrice_InvalidPriceCategorySelection As String

#End Region

End Class
