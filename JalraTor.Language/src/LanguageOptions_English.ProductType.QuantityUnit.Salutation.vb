' Supplies the English texts for the product-type, quantity-unit and salutation screens, plus two
' provision validation messages, by overriding properties of LanguageOptions. Every property here
' is a plain pass-through: the getter returns a private backing field and the setter overwrites
' it, with no validation, trimming, default value or placeholder substitution. The Category,
' Description and DesignerSerializationVisibility attributes matter only to tooling that reads
' component-model metadata. For example, a property grid groups entries by Category and shows the
' Description, and a designer serializer uses the visibility setting. Because the class is
' Partial, these members compile into one LanguageOptions_English type together with its other
' parts.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

#Region "Member - Main - Art - Article - Provision"

	''' <summary>
	''' Category files this message under MainType_ArticleProvision in a property grid. The German
	''' Description tells the editor that #return#, #Zeit# and #Benutzer# may appear in the text,
	''' but this property stores and returns the string verbatim, so those tokens reach the caller
	''' unchanged.
	''' </summary>
	<Category("MainType_ArticleProvision"),
	Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Provision - Ungültige Preiskategorie' ein." & vbNewLine &
							"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_MainType_ArticleProvision_InvalidPriceCategorySelection As String
		Get
			' Returns exactly what was last assigned, including Nothing or an empty string; the
			' override never consults MyBase, so nothing the base class holds is used as a
			' fallback.
			Return _msg_MainType_ArticleProvision_InvalidPriceCategorySelection
		End Get
		Set(ByVal value As String)
			' Replaces the previous message outright and raises no change notification.
			_msg_MainType_ArticleProvision_InvalidPriceCategorySelection = value
		End Set
	End Property

	''' <summary>
	''' Sibling of the price-category message, for an invalid document-note selection. It carries
	''' the same placeholder description and the same serialization setting, so both messages are
	''' edited and persisted the same way.
	''' </summary>
	<Category("MainType_ArticleProvision"),
	Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Provision - Ungültiges Beleg-Merkmals' ein." & vbNewLine &
							"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
		DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_MainType_ArticleProvision_InvalidDocumentNoteSelection As String
		Get
			Return _msg_MainType_ArticleProvision_InvalidDocumentNoteSelection
		End Get
		Set(ByVal value As String)
			_msg_MainType_ArticleProvision_InvalidDocumentNoteSelection = value
		End Set
	End Property

#End Region

#Region "Member - Main - Article - Waren-Art"

	''' <summary>
	''' Button captions use TextType while labels and fields below use Text. Swapping the type of an
	''' override would break its match with the base declaration.
	''' DesignerSerializationVisibility.Content asks a designer serializer to write out the members
	''' of the value rather than treat it as one assignable object.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Waren-Art' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_ProductType() As TextType
		Get
			' Hands out the stored value itself; the getter builds no new value on each read.
			Return _btn_ProductType
		End Get
		Set(ByVal Value As TextType)
			' Assigning Nothing is accepted, because the setter has no guard.
			_btn_ProductType = Value
		End Set
	End Property

	''' <summary>
	''' Headline for the product-type screen as a whole, separate from the three context-specific
	''' headlines that follow.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ProductType_Headline() As Text
		Get
			Return _lbl_ProductType_Headline
		End Get
		Set(ByVal Value As Text)
			_lbl_ProductType_Headline = Value
		End Set
	End Property

	''' <summary>
	''' Register, Search and Selection are kept as separate properties so the listing, search and
	''' selection views can each be worded on their own, although all three share the same storage
	''' pattern.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift der Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ProductType_Headline_Register() As Text
		Get
			Return _lbl_ProductType_Headline_Register
		End Get
		Set(ByVal Value As Text)
			_lbl_ProductType_Headline_Register = Value
		End Set
	End Property

	''' <summary>
	''' Search headline. It is edited under the same ProductType category as the others, so in a
	''' grid only the property name tells it apart from its siblings.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift der Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ProductType_Headline_Search() As Text
		Get
			Return _lbl_ProductType_Headline_Search
		End Get
		Set(ByVal Value As Text)
			_lbl_ProductType_Headline_Search = Value
		End Set
	End Property

	''' <summary>
	''' Headline used when product types are offered for selection.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift der Auswahl' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ProductType_Headline_Selection() As Text
		Get
			Return _lbl_ProductType_Headline_Selection
		End Get
		Set(ByVal Value As Text)
			_lbl_ProductType_Headline_Selection = Value
		End Set
	End Property

	''' <summary>
	''' Caption of the label for the name, called Matchcode here. The input box for the same value
	''' has its own property, txt_ProductType_Matchcode, so label and field text can differ.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Name' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ProductType_Matchcode() As Text
		Get
			Return _lbl_ProductType_Matchcode
		End Get
		Set(ByVal Value As Text)
			_lbl_ProductType_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' Parent label of the sales-character group. The two properties after it hold the captions of
	''' its sub-options, provision goods and goods for invoicing.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Verkaufs-Art' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ProductType_SalesCharacter() As Text
		Get
			Return _lbl_ProductType_SalesCharacter
		End Get
		Set(ByVal Value As Text)
			_lbl_ProductType_SalesCharacter = Value
		End Set
	End Property

	''' <summary>
	''' Sub-option caption for provision goods. The list column with the same meaning is the
	''' separate string property lsv_clm_ProductType_ProvisionsAre.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Verkaufs-Art - Provision' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ProductType_SalesCharacter_ProvisionsAre() As Text
		Get
			Return _lbl_ProductType_SalesCharacter_ProvisionsAre
		End Get
		Set(ByVal Value As Text)
			_lbl_ProductType_SalesCharacter_ProvisionsAre = Value
		End Set
	End Property

	''' <summary>
	''' Sub-option caption for goods invoiced for sale. The matching list column is
	''' lsv_clm_ProductType_ArticleForSale.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Verkaufs-Art - Fakturation' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ProductType_SalesCharacter_ArticleForSale() As Text
		Get
			Return _lbl_ProductType_SalesCharacter_ArticleForSale
		End Get
		Set(ByVal Value As Text)
			_lbl_ProductType_SalesCharacter_ArticleForSale = Value
		End Set
	End Property

	''' <summary>
	''' Label for the stock-movement setting of a product type. The column and the two messages
	''' about stock further down refer to the same setting.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Lagerbewegung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ProductType_StockMovement() As Text
		Get
			Return _lbl_ProductType_StockMovement
		End Get
		Set(ByVal Value As Text)
			_lbl_ProductType_StockMovement = Value
		End Set
	End Property

	''' <summary>
	''' Text for the input field of the product-type name, typed Text like the labels.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des Textfeldes für 'Waren-Art - Name' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_ProductType_Matchcode() As Text
		Get
			Return _txt_ProductType_Matchcode
		End Get
		Set(ByVal Value As Text)
			_txt_ProductType_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' The list view as a whole gets a Text value, while each of its column headers below is a
	''' plain String.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des List-View für 'Waren-Art - Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_ProductType() As Text
		Get
			Return _lsv_ProductType
		End Get
		Set(ByVal Value As Text)
			_lsv_ProductType = Value
		End Set
	End Property

	''' <summary>
	''' Column headers are plain strings. Any extra information a Text value carries is therefore
	''' unavailable for columns, only the header text.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Matchcode' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_ProductType_Matchcode() As String
		Get
			Return _lsv_clm_ProductType_Matchcode
		End Get
		Set(ByVal Value As String)
			_lsv_clm_ProductType_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' Header of the column that marks provision goods, the list counterpart of
	''' lbl_ProductType_SalesCharacter_ProvisionsAre.
	''' </summary>
	<Category("ProductType"),
	Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Provisions-Ware' ein."),
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_ProductType_ProvisionsAre() As String
		Get
			Return _lsv_clm_ProductType_ProvisionsAre
		End Get
		Set(ByVal Value As String)
			_lsv_clm_ProductType_ProvisionsAre = Value
		End Set
	End Property

	''' <summary>
	''' Header of the column that marks goods for sale.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Verkaufs-Ware' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_ProductType_ArticleForSale() As String
		Get
			Return _lsv_clm_ProductType_ArticleForSale
		End Get
		Set(ByVal Value As String)
			_lsv_clm_ProductType_ArticleForSale = Value
		End Set
	End Property

	''' <summary>
	''' Header of the column that shows the stock-movement flag.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Lagerbewegung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_ProductType_StockMovement() As String
		Get
			Return _lsv_clm_ProductType_StockMovement
		End Get
		Set(ByVal Value As String)
			_lsv_clm_ProductType_StockMovement = Value
		End Set
	End Property

	''' <summary>
	''' Delete confirmation message. Its description offers only #return# for line breaks, so no
	''' deletion time or user is documented for this text.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Nachricht für 'Waren-Art - Löschen' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch"),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_ProductType_Delete() As String
		Get
			Return _msg_ProductType_Delete
		End Get
		Set(ByVal Value As String)
			_msg_ProductType_Delete = Value
		End Set
	End Property

	''' <summary>
	''' Message for a record that has already been deleted. It is the only product-type message
	''' whose description offers #Zeit# for the deletion date and time and #Benutzer# for the
	''' deleting user.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Nachricht für 'Waren-Art - Bereits Gelöscht' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_ProductType_Killed() As String
		Get
			Return _msg_ProductType_Killed
		End Get
		Set(ByVal Value As String)
			_msg_ProductType_Killed = Value
		End Set
	End Property

	''' <summary>
	''' Message for a duplicate product type; only #return# is documented for it.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Nachricht für 'Waren-Art - Bereits Vorhanden' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch"),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_ProductType_DoubleRecord() As String
		Get
			Return _msg_ProductType_DoubleRecord
		End Get
		Set(ByVal Value As String)
			_msg_ProductType_DoubleRecord = Value
		End Set
	End Property

	''' <summary>
	''' Message for a product type without stock movement, again with only #return# documented.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Nachricht für 'Waren-Art - Keine Lagerbewegung' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch"),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_ProductType_NoStock() As String
		Get
			Return _msg_ProductType_NoStock
		End Get
		Set(ByVal Value As String)
			_msg_ProductType_NoStock = Value
		End Set
	End Property

	''' <summary>
	''' Question asked when the stock-movement setting is changed; stored verbatim like every other
	''' message here.
	''' </summary>
	<Category("ProductType"),
		Description("Hier geben Sie die Nachricht für 'Waren-Art - Abfrage Änderung Lagerbewegung' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch"),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_ProductType_MovementChanged() As String
		Get
			Return _msg_ProductType_MovementChanged
		End Get
		Set(ByVal Value As String)
			_msg_ProductType_MovementChanged = Value
		End Set
	End Property

#End Region

#Region "Member - Main - Article - Mengeneinheit"

	''' <summary>
	''' The quantity-unit group follows the same layout as the product-type group: button,
	''' headlines, labels, text fields, list columns and messages. It adds a short description and
	''' an EDI identifier in place of the sales and stock settings.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Mengeneinheit' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_QuantityUnit() As TextType
		Get
			Return _btn_QuantityUnit
		End Get
		Set(ByVal Value As TextType)
			_btn_QuantityUnit = Value
		End Set
	End Property
	''' <summary>
	''' Overall headline of the quantity-unit screen.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_QuantityUnit_Headline() As Text
		Get
			Return _lbl_QuantityUnit_Headline
		End Get
		Set(ByVal Value As Text)
			_lbl_QuantityUnit_Headline = Value
		End Set
	End Property
	''' <summary>
	''' The listing headline and the next two share one description string, so in a property grid
	''' only the property names distinguish them.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift der Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_QuantityUnit_Headline_Register() As Text
		Get
			Return _lbl_QuantityUnit_Headline_Register
		End Get
		Set(ByVal Value As Text)
			_lbl_QuantityUnit_Headline_Register = Value
		End Set
	End Property
	''' <summary>
	''' Search headline for quantity units.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift der Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_QuantityUnit_Headline_Search() As Text
		Get
			Return _lbl_QuantityUnit_Headline_Search
		End Get
		Set(ByVal Value As Text)
			_lbl_QuantityUnit_Headline_Search = Value
		End Set
	End Property
	''' <summary>
	''' Selection headline for quantity units.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift der Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_QuantityUnit_Headline_Selection() As Text
		Get
			Return _lbl_QuantityUnit_Headline_Selection
		End Get
		Set(ByVal Value As Text)
			_lbl_QuantityUnit_Headline_Selection = Value
		End Set
	End Property

	''' <summary>
	''' Separate headline for searching the EDI identifiers that belong to quantity units, distinct
	''' from the plain quantity-unit search headline.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift der Auflistung der EDI-Kennungen für Mengeneinheiten' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_QuantityUnit_Headline_EDIIdentifier_Search() As Text
		Get
			Return _lbl_QuantityUnit_Headline_EDIIdentifier_Search
		End Get
		Set(ByVal Value As Text)
			_lbl_QuantityUnit_Headline_EDIIdentifier_Search = Value
		End Set
	End Property

	''' <summary>
	''' Label for the quantity-unit name field, paired with txt_QuantityUnit_Matchcode below.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Matchcode' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_QuantityUnit_Matchcode() As Text
		Get
			Return _lbl_QuantityUnit_Matchcode
		End Get
		Set(ByVal Value As Text)
			_lbl_QuantityUnit_Matchcode = Value
		End Set
	End Property
	''' <summary>
	''' Label for the short form of a unit, the Kürzel, which also has its own text field and list
	''' column.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Kürzel' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_QuantityUnit_DescriptionShort() As Text
		Get
			Return _lbl_QuantityUnit_DescriptionShort
		End Get
		Set(ByVal Value As Text)
			_lbl_QuantityUnit_DescriptionShort = Value
		End Set
	End Property
	''' <summary>
	''' Label for the EDI short code of a unit; the text field and list column for the same value
	''' follow further down.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - EDI-Kürzel' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_QuantityUnit_EDIIdentifier() As Text
		Get
			Return _lbl_QuantityUnit_EDIIdentifier
		End Get
		Set(ByVal Value As Text)
			_lbl_QuantityUnit_EDIIdentifier = Value
		End Set
	End Property

	''' <summary>
	''' Text for the name input field. Its description repeats the wording of the label above, so
	''' the property name is what marks it as the field.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Matchcode' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_QuantityUnit_Matchcode() As Text
		Get
			Return _txt_QuantityUnit_Matchcode
		End Get
		Set(ByVal Value As Text)
			_txt_QuantityUnit_Matchcode = Value
		End Set
	End Property
	''' <summary>
	''' Text for the short-form input field.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des TextfeldesTextfeldes für 'Mengeneinheit - Kürzel' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_QuantityUnit_DescriptionShort() As Text
		Get
			Return _txt_QuantityUnit_DescriptionShort
		End Get
		Set(ByVal Value As Text)
			_txt_QuantityUnit_DescriptionShort = Value
		End Set
	End Property
	''' <summary>
	''' Text for the EDI identifier input field.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mengeneinheit - EDI-Kürzel' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_QuantityUnit_EDIIdentifier() As Text
		Get
			Return _txt_QuantityUnit_EDIIdentifier
		End Get
		Set(ByVal Value As Text)
			_txt_QuantityUnit_EDIIdentifier = Value
		End Set
	End Property
	''' <summary>
	''' The quantity-unit list view, typed Text, while its three column headers below are strings.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des List-View für 'Mengeneinheit - Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_QuantityUnit() As Text
		Get
			Return _lsv_QuantityUnit
		End Get
		Set(ByVal Value As Text)
			_lsv_QuantityUnit = Value
		End Set
	End Property

	''' <summary>
	''' Header of the name column.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mengeneinheit - Matchcode' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_QuantityUnit_Matchcode() As String
		Get
			Return _lsv_clm_QuantityUnit_Matchcode
		End Get
		Set(ByVal Value As String)
			_lsv_clm_QuantityUnit_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' Header of the short-form column.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mengeneinheit - Kürzel' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_QuantityUnit_DescriptionShort() As String
		Get
			Return _lsv_clm_QuantityUnit_DescriptionShort
		End Get
		Set(ByVal Value As String)
			_lsv_clm_QuantityUnit_DescriptionShort = Value
		End Set
	End Property

	''' <summary>
	''' Header of the EDI identifier column, completing the name, short form and EDI trio that runs
	''' through label, field and column.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mengeneinheit - EDI-Kürzel der Mengeneinheit' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_QuantityUnit_EDIIdentifier() As String
		Get
			Return _lsv_clm_QuantityUnit_EDIIdentifier
		End Get
		Set(ByVal Value As String)
			_lsv_clm_QuantityUnit_EDIIdentifier = Value
		End Set
	End Property
	''' <summary>
	''' Delete confirmation for a quantity unit; only #return# is documented.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Nachricht für 'Mengeneinheit - Löschen' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch"),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_QuantityUnit_Delete() As String
		Get
			Return _msg_QuantityUnit_Delete
		End Get
		Set(ByVal Value As String)
			_msg_QuantityUnit_Delete = Value
		End Set
	End Property
	''' <summary>
	''' Already-deleted message for a quantity unit, with #Zeit# and #Benutzer# documented just as
	''' for the product-type counterpart.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Nachricht für 'Mengeneinheit - Bereits Gelöscht' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_QuantityUnit_Killed() As String
		Get
			Return _msg_QuantityUnit_Killed
		End Get
		Set(ByVal Value As String)
			_msg_QuantityUnit_Killed = Value
		End Set
	End Property
	''' <summary>
	''' Duplicate-record message for a quantity unit. This group has three messages, delete, already
	''' deleted and duplicate, and no stock-related ones.
	''' </summary>
	<Category("QuantityUnit"),
		Description("Hier geben Sie die Nachricht für 'Mengeneinheit - Bereits Vorhanden' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch"),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_QuantityUnit_DoubleRecord() As String
		Get
			Return _msg_QuantityUnit_DoubleRecord
		End Get
		Set(ByVal Value As String)
			_msg_QuantityUnit_DoubleRecord = Value
		End Set
	End Property
#End Region

#Region "Member - Main - Titles - Salutation"

	''' <summary>
	''' The salutation group uses the same pattern under the Salutation category; here it covers the
	''' button, the four headlines and the matchcode label.
	''' </summary>
	<Category("Salutation"),
		Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Anrede' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Salutation() As TextType
		Get
			' Returns the stored button caption unchanged.
			Return _btn_Salutation
		End Get
		Set(ByVal Value As TextType)
			_btn_Salutation = Value
		End Set
	End Property
	''' <summary>
	''' Overall headline of the salutation screen.
	''' </summary>
	<Category("Salutation"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Überschrift' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Salutation_Headline() As Text
		Get
			Return _lbl_Salutation_Headline
		End Get
		Set(ByVal Value As Text)
			_lbl_Salutation_Headline = Value
		End Set
	End Property
	''' <summary>
	''' The listing, search and selection headlines for salutations share one description string, as
	''' in the quantity-unit group.
	''' </summary>
	<Category("Salutation"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Überschrift der Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Salutation_Headline_Register() As Text
		Get
			Return _lbl_Salutation_Headline_Register
		End Get
		Set(ByVal Value As Text)
			_lbl_Salutation_Headline_Register = Value
		End Set
	End Property
	''' <summary>
	''' Search headline for salutations.
	''' </summary>
	<Category("Salutation"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Überschrift der Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Salutation_Headline_Search() As Text
		Get
			Return _lbl_Salutation_Headline_Search
		End Get
		Set(ByVal Value As Text)
			_lbl_Salutation_Headline_Search = Value
		End Set
	End Property
	''' <summary>
	''' Selection headline for salutations.
	''' </summary>
	<Category("Salutation"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Überschrift der Auflistung' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Salutation_Headline_Selection() As Text
		Get
			Return _lbl_Salutation_Headline_Selection
		End Get
		Set(ByVal Value As Text)
			_lbl_Salutation_Headline_Selection = Value
		End Set
	End Property
	''' <summary>
	''' Label for the salutation name, the last member of this partial part of the class.
	''' </summary>
	<Category("Salutation"),
		Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Matchcode' ein."),
		DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Salutation_Matchcode() As Text
		Get
			Return _lbl_Salutation_Matchcode
		End Get
		Set(ByVal Value As Text)
			_lbl_Salutation_Matchcode = Value
		End Set
	End Property
#End Region

End Class
