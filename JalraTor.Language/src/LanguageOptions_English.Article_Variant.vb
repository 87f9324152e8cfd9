Imports System.ComponentModel

Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

#Region "Message-Option"

#Region "Article_StockInfo"

	''' <summary>
	''' Gets or Sets the msg_Article_StockInfo_Delete.
	''' </summary>
	''' <returns>Returns or Set the value msg_Article_StockInfo_Delete.</returns>
	<CategoryAttribute("Article_StockInfo"), _
	DescriptionAttribute("Hier geben Sie die Frage für 'Artikel - Lagerinformation - Löschen der ausgewähten E.K.-Preis(e)' ein." & vbNewLine & _
								"Platzhalter #return# - für Umbruch"), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overrides Property msg_Article_StockInfo_Delete() As String
		Get
			' Returns the question text exactly as stored, with the #return# placeholder still
			' in it. Any line break has to be inserted by whatever reads this value.
			Return Me._msg_Article_StockInfo_Delete
		End Get
		Set(ByVal value As String)
			' No check is made here. Nothing, an empty string or text without #return# are all
			' stored as given, and the next read returns that same value.
			Me._msg_Article_StockInfo_Delete = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the msg_Article_StockInfo_Killed.
	''' </summary>
	''' <returns>Returns or Set the value msg_Article_StockInfo_Killed.</returns>
	<CategoryAttribute("Article_StockInfo"), _
	DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Lagerinformation - Bereits Gelöscht' ein." & vbNewLine & _
								"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overrides Property msg_Article_StockInfo_Killed() As String
		Get
			' The text comes back with #Zeit# and #Benutzer# untouched. Filling in the
			' deletion time and the deleting user has to happen on the string returned here.
			Return Me._msg_Article_StockInfo_Killed
		End Get
		Set(ByVal value As String)
			' The setter accepts text with all, some or none of #return#, #Zeit# and
			' #Benutzer#. A misspelled token is kept as ordinary text and nothing here reports
			' it.
			Me._msg_Article_StockInfo_Killed = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the msg_Article_StockInfo_DoubleRecord.
	''' </summary>
	''' <returns>Returns or Set the value msg_Article_StockInfo_DoubleRecord.</returns>
	<CategoryAttribute("Article_StockInfo"), _
	DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Lagerinformation - Bereits Vorhanden' ein." & vbNewLine & _
								"Platzhalter #return# - für Umbruch"), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overrides Property msg_Article_StockInfo_DoubleRecord() As String
		Get
			' Unlike the Killed message, the description lists only #return# for this text. No
			' time or user token is documented for it.
			Return Me._msg_Article_StockInfo_DoubleRecord
		End Get
		Set(ByVal value As String)
			' Stored unchanged. The property overrides the one declared in LanguageOptions, so
			' its name and its String type must stay the same as there.
			Me._msg_Article_StockInfo_DoubleRecord = value
		End Set
	End Property

#End Region

#End Region

#Region "Top-Menu Text"

#Region "Article_Variant"

	''' <summary>
	''' Gets or Sets the btn_Article_Variant.
	''' </summary>
	''' <returns>Returns or Set the value btn_Article_Variant.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Variante' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overrides Property btn_Article_Variant() As TextType
		Get
			' btn_Article_Variant is the only TextType property in this file. Labels and text
			' fields use Text, while messages, context menus and list columns use String.
			' Changing any of these types breaks the Overrides match with LanguageOptions.
			Return Me._btn_Article_Variant
		End Get
		Set(ByVal value As TextType)
			' With DesignerSerializationVisibility.Content, the designer serializer writes out
			' the members of the value returned by the getter, instead of assigning a new
			' value through this setter.
			Me._btn_Article_Variant = value
		End Set
	End Property

#End Region

#End Region

#Region "Sub-Menu Text"

#Region "Article_Variant"
	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_Headline.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_Headline.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Überschrift' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_Headline() As Text
		Get
			' Headline of the variant screen itself. The Register headline below is the one
			' for the listing, so the two texts are kept apart.
			Return Me._lbl_Article_Variant_Headline
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_Headline = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_Headline_Register.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_Headline_Register.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Auflistung - Überschrift' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_Headline_Register() As Text
		Get
			' Caption above the variant listing, as opposed to the screen headline above.
			Return Me._lbl_Article_Variant_Headline_Register
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_Headline_Register = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_Type_Headline.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_Type_Headline.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Überschrift - Ausgewählte Variantensätze' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_Type_Headline() As Text
		Get
			' Headline for the variant sets already selected. Swapping its text with the
			' Selection headline below swaps the captions of the two lists.
			Return Me._lbl_Article_Variant_Type_Headline
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_Type_Headline = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_Type_Selection_Headline.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_Type_Selection_Headline.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Überschrift - zur Verfügung stehende Variantensätze' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_Type_Selection_Headline() As Text
		Get
			' Headline for the variant sets still available to choose from. It pairs with the
			' Type headline above.
			Return Me._lbl_Article_Variant_Type_Selection_Headline
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_Type_Selection_Headline = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_NoVariant_Info.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_NoVariant_Info.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Info - keine Artikel-Varianten angelegt' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_NoVariant_Info() As Text
		Get
			' Caption for the case where no article variants have been created. It is a Text
			' like the other labels, not a message String with placeholders.
			Return Me._lbl_Article_Variant_NoVariant_Info
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_NoVariant_Info = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_Matchcode.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_Matchcode.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Matchcode' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_Matchcode() As Text
		Get
			' The Matchcode caption exists three times: as this label, as a text-field caption
			' and as a list-view column. Each one is set on its own, so changing one leaves
			' the others as they are.
			Return Me._lbl_Article_Variant_Matchcode
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_Description.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_Description.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Artikelbezeichnung' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_Description() As Text
		Get
			' The label reads 'Artikelbezeichnung', while the matching list column is
			' described only as 'Bezeichnung'. Both are stored separately.
			Return Me._lbl_Article_Variant_Description
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_Description = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_ArticleNumber.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_ArticleNumber.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Artikel-Nummer' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_ArticleNumber() As Text
		Get
			' Article number of the variant. The supplier's article number is a separate
			' caption in ArticleNumberDistributor.
			Return Me._lbl_Article_Variant_ArticleNumber
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_ArticleNumber = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_ArticleNumberDistributor.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_ArticleNumberDistributor.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Artikelnummer des Lieferanten' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_ArticleNumberDistributor() As Text
		Get
			' Supplier's article number. It is kept apart from ArticleNumber in labels, text
			' fields and list columns alike.
			Return Me._lbl_Article_Variant_ArticleNumberDistributor
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_ArticleNumberDistributor = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_ArticleCode.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_ArticleCode.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Artikel-Code' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_ArticleCode() As Text
		Get
			Return Me._lbl_Article_Variant_ArticleCode
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_ArticleCode = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_BasePriceNet.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_BasePriceNet.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - E.K.-Netto' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_BasePriceNet() As Text
		Get
			' E.K.-Netto caption. BasePrice below is the E.K.-Einstand caption, so the "Net"
			' suffix is what tells the two purchase-price captions apart.
			Return Me._lbl_Article_Variant_BasePriceNet
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_BasePriceNet = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_BasePrice.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_BasePrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - E.K.-Einstand' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_BasePrice() As Text
		Get
			' E.K.-Einstand caption. It pairs with BasePriceNet above and must not be confused
			' with it.
			Return Me._lbl_Article_Variant_BasePrice
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_BasePrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_SalesPrice.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_SalesPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - V.K.-Einstand' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_SalesPrice() As Text
		Get
			' The label and text field for SalesPrice are described as V.K.-Einstand, while
			' the SalesPrice list column is described as V.K.-Netto. Each text is set on its
			' own.
			Return Me._lbl_Article_Variant_SalesPrice
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_SalesPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_GrossPrice.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_GrossPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - V.K.-Brutto' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_GrossPrice() As Text
		Get
			' V.K.-Brutto caption, the gross counterpart on the sales side.
			Return Me._lbl_Article_Variant_GrossPrice
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_GrossPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_RecommendedRetailPrice.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_RecommendedRetailPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Unverbindliche Preisempfehlung (Netto)' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_RecommendedRetailPrice() As Text
		Get
			' Recommended retail price, net. The gross variant follows in
			' RecommendedRetailGrossPrice, and both exist for labels, text fields and list
			' columns.
			Return Me._lbl_Article_Variant_RecommendedRetailPrice
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_RecommendedRetailPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_RecommendedRetailGrossPrice.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_RecommendedRetailGrossPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Unverbindliche Preisempfehlung (Brutto)' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_RecommendedRetailGrossPrice() As Text
		Get
			' Recommended retail price, gross. The label wording is spelled out in full, while
			' the matching list column is described with the short form U.V.P.-Brutto.
			Return Me._lbl_Article_Variant_RecommendedRetailGrossPrice
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_RecommendedRetailGrossPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_Active.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_Active.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Aktiv' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_Active() As Text
		Get
			' Active has a label but no text-field caption and no list column in this file,
			' unlike most other variant fields.
			Return Me._lbl_Article_Variant_Active
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_Active = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lbl_Article_Variant_ImageName.
	''' </summary>
	''' <returns>Returns or Set the value lbl_Article_Variant_ImageName.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Bildname' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lbl_Article_Variant_ImageName() As Text
		Get
			' ImageName has a label and a text-field caption but no list column in this file.
			Return Me._lbl_Article_Variant_ImageName
		End Get
		Set(ByVal value As Text)
			Me._lbl_Article_Variant_ImageName = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_Matchcode.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_Matchcode.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Matchcode' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_Matchcode() As Text
		Get
			' The txt_ properties are captions for the text fields. They are kept separate
			' from the lbl_ properties of the same field so that the two texts can differ.
			Return Me._txt_Article_Variant_Matchcode
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_Description.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_Description.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Artikelbezeichnung' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_Description() As Text
		Get
			' Text-field caption for the article description. It is independent of
			' lbl_Article_Variant_Description.
			Return Me._txt_Article_Variant_Description
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_Description = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_ArticleNumber.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_ArticleNumber.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Artikel-Nummer' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_ArticleNumber() As Text
		Get
			' Text-field caption for the article number. It is independent of the label and
			' the list column of the same field.
			Return Me._txt_Article_Variant_ArticleNumber
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_ArticleNumber = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_ArticleNumberDistributor.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_ArticleNumberDistributor.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Artikelnummer des Lieferanten' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_ArticleNumberDistributor() As Text
		Get
			' Text-field caption for the supplier's article number.
			Return Me._txt_Article_Variant_ArticleNumberDistributor
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_ArticleNumberDistributor = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_ArticleCode.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_ArticleCode.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Artikel-Code' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_ArticleCode() As Text
		Get
			' Text-field caption for the article code.
			Return Me._txt_Article_Variant_ArticleCode
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_ArticleCode = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_BasePriceNet.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_BasePriceNet.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - E.K.-Netto' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_BasePriceNet() As Text
		Get
			' Text-field caption for E.K.-Netto. It pairs with txt_Article_Variant_BasePrice
			' for E.K.-Einstand.
			Return Me._txt_Article_Variant_BasePriceNet
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_BasePriceNet = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_BasePrice.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_BasePrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - E.K.-Einstand' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_BasePrice() As Text
		Get
			' Text-field caption for E.K.-Einstand.
			Return Me._txt_Article_Variant_BasePrice
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_BasePrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_SalesPrice.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_SalesPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - V.K.-Einstand' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_SalesPrice() As Text
		Get
			' Text-field caption for SalesPrice, described as V.K.-Einstand like its label.
			Return Me._txt_Article_Variant_SalesPrice
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_SalesPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_GrossPrice.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_GrossPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - V.K.-Brutto' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_GrossPrice() As Text
		Get
			' Text-field caption for V.K.-Brutto.
			Return Me._txt_Article_Variant_GrossPrice
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_GrossPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_RecommendedRetailPrice.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_RecommendedRetailPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Unverbindliche Preisempfehlung (Netto)' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_RecommendedRetailPrice() As Text
		Get
			' Text-field caption for the net recommended retail price.
			Return Me._txt_Article_Variant_RecommendedRetailPrice
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_RecommendedRetailPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_RecommendedRetailGrossPrice.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_RecommendedRetailGrossPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Unverbindliche Preisempfehlung (Brutto)' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_RecommendedRetailGrossPrice() As Text
		Get
			' Text-field caption for the gross recommended retail price.
			Return Me._txt_Article_Variant_RecommendedRetailGrossPrice
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_RecommendedRetailGrossPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the txt_Article_Variant_ImageName.
	''' </summary>
	''' <returns>Returns or Set the value txt_Article_Variant_ImageName.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Bildname' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property txt_Article_Variant_ImageName() As Text
		Get
			' Text-field caption for the image name. It is the only txt_ property here without
			' a matching list column.
			Return Me._txt_Article_Variant_ImageName
		End Get
		Set(ByVal value As Text)
			Me._txt_Article_Variant_ImageName = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the mnu_Article_Variant_Type_Up.
	''' </summary>
	''' <returns>Returns or Set the value mnu_Article_Variant_Type_Up.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Artikel - Variante - Variantensatz nach oben verschieben' an.")> _
	Public Overrides Property mnu_Article_Variant_Type_Up() As String
		Get
			' The mnu_ properties carry no DesignerSerializationVisibility attribute, so the
			' default Visible setting applies to them, unlike the other properties in this
			' region.
			Return Me._mnu_Article_Variant_Type_Up
		End Get
		Set(ByVal value As String)
			' Tooltip text for moving a variant set up. It is a plain String, stored as given,
			' including Nothing or an empty string.
			Me._mnu_Article_Variant_Type_Up = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the mnu_Article_Variant_Type_Down.
	''' </summary>
	''' <returns>Returns or Set the value mnu_Article_Variant_Type_Down.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Artikel - Variante - Variantensatz nach unten verschieben' an.")> _
	Public Overrides Property mnu_Article_Variant_Type_Down() As String
		Get
			' Tooltip text for moving a variant set down. It pairs with
			' mnu_Article_Variant_Type_Up, and the two texts should not be swapped.
			Return Me._mnu_Article_Variant_Type_Down
		End Get
		Set(ByVal value As String)
			Me._mnu_Article_Variant_Type_Down = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the mnu_Article_Variant_Type_Delete.
	''' </summary>
	''' <returns>Returns or Set the value mnu_Article_Variant_Type_Delete.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Artikel - Variante - Variantensatz entfernen' an.")> _
	Public Overrides Property mnu_Article_Variant_Type_Delete() As String
		Get
			' Tooltip text for removing a variant set from the selection.
			Return Me._mnu_Article_Variant_Type_Delete
		End Get
		Set(ByVal value As String)
			Me._mnu_Article_Variant_Type_Delete = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_Matchcode.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_Matchcode.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - MatchCode' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_Matchcode() As String
		Get
			' The lsv_clm_ properties are plain Strings, not Text, so each column gets only a
			' header string.
			Return Me._lsv_clm_Article_Variant_Matchcode
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_Description.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_Description.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Bezeichnung' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_Description() As String
		Get
			' Column header described as 'Bezeichnung', which is shorter than the matching
			' label and text-field wording.
			Return Me._lsv_clm_Article_Variant_Description
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_Description = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_ArticleNumber.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_ArticleNumber.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Artikel-Nummer' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_ArticleNumber() As String
		Get
			' Column header for the article number.
			Return Me._lsv_clm_Article_Variant_ArticleNumber
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_ArticleNumber = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_ArticleNumberDistributor.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_ArticleNumberDistributor.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Artikel-Nummer des Lieferanten' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_ArticleNumberDistributor() As String
		Get
			' Column header for the supplier's article number.
			Return Me._lsv_clm_Article_Variant_ArticleNumberDistributor
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_ArticleNumberDistributor = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_ArticleCode.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_ArticleCode.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Artikel-Code' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_ArticleCode() As String
		Get
			' Column header for the article code.
			Return Me._lsv_clm_Article_Variant_ArticleCode
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_ArticleCode = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_BasePriceNet.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_BasePriceNet.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - E.K.-Netto' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_BasePriceNet() As String
		Get
			' Column header for E.K.-Netto.
			Return Me._lsv_clm_Article_Variant_BasePriceNet
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_BasePriceNet = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_BasePrice.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_BasePrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - E.K.-Einstand' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_BasePrice() As String
		Get
			' Column header for E.K.-Einstand.
			Return Me._lsv_clm_Article_Variant_BasePrice
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_BasePrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_SalesPrice.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_SalesPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - V.K.-Netto' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_SalesPrice() As String
		Get
			' Column header described as V.K.-Netto, while the SalesPrice label and text field
			' are described as V.K.-Einstand.
			Return Me._lsv_clm_Article_Variant_SalesPrice
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_SalesPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_GrossPrice.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_GrossPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - V.K.-Brutto' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_GrossPrice() As String
		Get
			' Column header for V.K.-Brutto.
			Return Me._lsv_clm_Article_Variant_GrossPrice
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_GrossPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_RecommendedRetailPrice.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_RecommendedRetailPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - U.V.P.-Netto' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_RecommendedRetailPrice() As String
		Get
			' Column header described with the short form U.V.P.-Netto, while the label and
			' text field use the full wording.
			Return Me._lsv_clm_Article_Variant_RecommendedRetailPrice
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_RecommendedRetailPrice = value
		End Set
	End Property

	''' <summary>
	''' Gets or Sets the lsv_clm_Article_Variant_RecommendedRetailGrossPrice.
	''' </summary>
	''' <returns>Returns or Set the value lsv_clm_Article_Variant_RecommendedRetailGrossPrice.</returns>
	<CategoryAttribute("Article_Variant"), _
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - U.V.P.-Brutto' ein."), _
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
	Public Overrides Property lsv_clm_Article_Variant_RecommendedRetailGrossPrice() As String
		Get
			' Column header for U.V.P.-Brutto. It is the last of the eleven variant list
			' columns in this file.
			Return Me._lsv_clm_Article_Variant_RecommendedRetailGrossPrice
		End Get
		Set(ByVal value As String)
			Me._lsv_clm_Article_Variant_RecommendedRetailGrossPrice = value
		End Set
	End Property

#End Region

#End Region

End Class
