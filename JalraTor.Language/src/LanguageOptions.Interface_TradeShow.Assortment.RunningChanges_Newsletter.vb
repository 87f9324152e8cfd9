' Stores the caption and message texts for three screen areas: the trade-show interface (import
' columns, delete labels and status display), the assortment area, and the running-changes
' newsletter dialog. It is one part of the partial class LanguageOptions, which implements
' iLanguage_KanBan. Each entry is an Overridable property over its own private backing field, with
' no logic beyond storing and returning the value. System.ComponentModel attributes prepare the
' entries for a property grid: Category sets the group and Description supplies the German hint.
' Only btn_Assortment and txt_Assortment_Matchcode filter their input; the properties share no
' state and need no order of assignment.
Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "Article_Inventory"

	''' <summary>
	''' A property grid groups entries by the Category attribute, not by the enclosing #Region
	''' block. Moving an entry to another group therefore means editing its Category attribute as
	''' well. These import column captions are filed under Article_Inventory.
	''' </summary>
	Private _lsv_clm_Interface_TradeShow_Import_Allowance As String
	''' <summary>
	''' The Description text is what a property grid shows when this entry is selected; here it
	''' names the list-view column for the trade-show import discount.
	''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
	''' value's contents.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Rabatt' ein.")>
	<System.ComponentModel.Category("Article_Inventory")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Interface_TradeShow_Import_Allowance() As String
		Get
			' The getter adds no default or fallback, so the caller gets whatever was last
			' assigned, including Nothing or an empty string.
			Return _lsv_clm_Interface_TradeShow_Import_Allowance
		End Get
		Set(Value As String)
			' The value is stored exactly as given: no trimming, no Nothing check, and no change
			' notification is raised from this setter.
			_lsv_clm_Interface_TradeShow_Import_Allowance = Value
		End Set
	End Property
	''' <summary>
	''' Backing field for the caption of the device ID column in the trade-show import list; it
	''' stays Nothing until the setter is first called.
	''' </summary>
	Private _lsv_clm_Interface_TradeShow_Import_DeviceId As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Geräte-ID' ein.")>
	<System.ComponentModel.Category("Article_Inventory")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Interface_TradeShow_Import_DeviceId() As String
		Get
			Return _lsv_clm_Interface_TradeShow_Import_DeviceId
		End Get
		Set(Value As String)
			' Any string, including Nothing, replaces the previous caption, so a loader that skips
			' this entry leaves the column caption at Nothing.
			_lsv_clm_Interface_TradeShow_Import_DeviceId = Value
		End Set
	End Property
	''' <summary>
	''' Caption for the device name column, kept separate from the device ID caption above so the
	''' two columns can be labelled independently.
	''' </summary>
	Private _lsv_clm_Interface_TradeShow_Import_Device As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Gerätename' ein.")>
	<System.ComponentModel.Category("Article_Inventory")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Interface_TradeShow_Import_Device() As String
		Get
			Return _lsv_clm_Interface_TradeShow_Import_Device
		End Get
		Set(Value As String)
			_lsv_clm_Interface_TradeShow_Import_Device = Value
		End Set
	End Property
	''' <summary>
	''' The next two entries caption per-position count columns (number of positions, number of
	''' articles); they hold only the header text, and the counts shown under them are not computed
	''' in this class.
	''' </summary>
	Private _lsv_clm_Interface_TradeShow_Import_Position_CountPosition As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Position - Anzahl Positionen' ein.")>
	<System.ComponentModel.Category("Article_Inventory")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Interface_TradeShow_Import_Position_CountPosition() As String
		Get
			Return _lsv_clm_Interface_TradeShow_Import_Position_CountPosition
		End Get
		Set(Value As String)
			_lsv_clm_Interface_TradeShow_Import_Position_CountPosition = Value
		End Set
	End Property
	''' <summary>
	''' Caption for the article count column; it has no link to the position count caption above,
	''' and changing one never changes the other.
	''' </summary>
	Private _lsv_clm_Interface_TradeShow_Import_Position_CountArticle As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Position - Anzahl Artikel' ein.")>
	<System.ComponentModel.Category("Article_Inventory")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Interface_TradeShow_Import_Position_CountArticle() As String
		Get
			Return _lsv_clm_Interface_TradeShow_Import_Position_CountArticle
		End Get
		Set(Value As String)
			_lsv_clm_Interface_TradeShow_Import_Position_CountArticle = Value
		End Set
	End Property
	''' <summary>
	''' Sum, AllowanceSum and NetSum hold three independent captions, for the document total, the
	''' discount total and the net total. None is derived from another, so each must be assigned on
	''' its own.
	''' </summary>
	Private _lsv_clm_Interface_TradeShow_Import_Position_Sum As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Position - Beleg-Summe' ein.")>
	<System.ComponentModel.Category("Article_Inventory")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Interface_TradeShow_Import_Position_Sum() As String
		Get
			Return _lsv_clm_Interface_TradeShow_Import_Position_Sum
		End Get
		Set(Value As String)
			_lsv_clm_Interface_TradeShow_Import_Position_Sum = Value
		End Set
	End Property
	''' <summary>
	''' Caption for the discount-sum column. Like every String entry in this region, it accepts an
	''' empty string, which would give the column an empty header.
	''' </summary>
	Private _lsv_clm_Interface_TradeShow_Import_Position_AllowanceSum As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Position - Rabatt-Summe' ein.")>
	<System.ComponentModel.Category("Article_Inventory")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Interface_TradeShow_Import_Position_AllowanceSum() As String
		Get
			Return _lsv_clm_Interface_TradeShow_Import_Position_AllowanceSum
		End Get
		Set(Value As String)
			_lsv_clm_Interface_TradeShow_Import_Position_AllowanceSum = Value
		End Set
	End Property
	''' <summary>
	''' Last of the import column captions; every property in this region follows the same
	''' field-plus-property pattern, so adding a column caption means copying that pattern,
	''' including all three attributes.
	''' </summary>
	Private _lsv_clm_Interface_TradeShow_Import_Position_NetSum As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Messe - Import - Position - Netto-Summe' ein.")>
	<System.ComponentModel.Category("Article_Inventory")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Interface_TradeShow_Import_Position_NetSum() As String
		Get
			Return _lsv_clm_Interface_TradeShow_Import_Position_NetSum
		End Get
		Set(Value As String)
			_lsv_clm_Interface_TradeShow_Import_Position_NetSum = Value
		End Set
	End Property

#End Region

#Region "Interface"

	''' <summary>
	''' The des_ entries in this region carry only Description and Category, so the designer
	''' serializer applies its default visibility to them instead of the Content setting used by the
	''' list-view column captions above.
	''' </summary>
	Private _des_Interface_TradeShow_Delete_Customer As String
	''' <summary>
	''' Label text for the option that deletes customer data in the trade-show interface; the
	''' following delete entries cover distributor, agent, user, article, special-condition,
	''' document, document-position, delivery and payment data the same way.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von KundenDaten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_Customer() As String
		Get
			Return _des_Interface_TradeShow_Delete_Customer
		End Get
		Set(Value As String)
			' Plain assignment: Nothing is stored as well, so a caller that reads this label and
			' displays it must cope with a missing value.
			_des_Interface_TradeShow_Delete_Customer = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_Delete_Distributor As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von LieferantenDaten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_Distributor() As String
		Get
			Return _des_Interface_TradeShow_Delete_Distributor
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_Delete_Distributor = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_Delete_Agent As String
	''' <summary>
	''' Agent data delete label; each delete label has its own field, so translations can differ per
	''' data kind even where the wording looks alike.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von VertreterDaten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_Agent() As String
		Get
			Return _des_Interface_TradeShow_Delete_Agent
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_Delete_Agent = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_Delete_User As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von MitarbeiterDaten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_User() As String
		Get
			Return _des_Interface_TradeShow_Delete_User
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_Delete_User = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_Delete_Article As String
	''' <summary>
	''' Article data delete label, stored and returned unchanged like the others in this group.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von ArtikelDaten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_Article() As String
		Get
			Return _des_Interface_TradeShow_Delete_Article
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_Delete_Article = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_Delete_SpecialCondition As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von Sonder-Konditionen' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_SpecialCondition() As String
		Get
			Return _des_Interface_TradeShow_Delete_SpecialCondition
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_Delete_SpecialCondition = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_Delete_Document As String
	''' <summary>
	''' The document and document-position delete labels are separate entries, so a screen can label
	''' deleting whole documents apart from deleting single positions.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von Belege' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_Document() As String
		Get
			Return _des_Interface_TradeShow_Delete_Document
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_Delete_Document = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_Delete_DocumentPosition As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von Beleg-Positionen' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_DocumentPosition() As String
		Get
			Return _des_Interface_TradeShow_Delete_DocumentPosition
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_Delete_DocumentPosition = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_Delete_DeliveryCondition As String
	''' <summary>
	''' Delivery-condition and payment-practice delete labels close the delete set; their getters
	''' add no fallback text.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von Liefer-Art' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_DeliveryCondition() As String
		Get
			Return _des_Interface_TradeShow_Delete_DeliveryCondition
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_Delete_DeliveryCondition = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_Delete_PaymentPractice As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Löschung von Zahlung-Art' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_Delete_PaymentPractice() As String
		Get
			Return _des_Interface_TradeShow_Delete_PaymentPractice
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_Delete_PaymentPractice = Value
		End Set
	End Property

#Region "StatusDisplay"

	''' <summary>
	''' The nested StatusDisplay region still uses the Interface category, so in a property grid
	''' these status entries appear mixed with the delete labels rather than in a group of their
	''' own.
	''' </summary>
	Private _des_Interface_TradeShow_StatusDisplayAbsolute_Info As String
	''' <summary>
	''' Text for the overall (Absolute) info line of the status display; the Single entries that
	''' follow each hold the line shown while one kind of data is being transferred.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Status-Display - Gesamt - Info' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_StatusDisplayAbsolute_Info() As String
		Get
			Return _des_Interface_TradeShow_StatusDisplayAbsolute_Info
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_StatusDisplayAbsolute_Info = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_StatusDisplaySingle_Info_Customer As String
	''' <summary>
	''' Status text shown while customer data is transferred; one property exists per transferred
	''' kind (customer, distributor, agent, user, article, payment, delivery, special condition).
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Status-Display - Einzel - Übertrage Kunden-Daten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_StatusDisplaySingle_Info_Customer() As String
		Get
			Return _des_Interface_TradeShow_StatusDisplaySingle_Info_Customer
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_StatusDisplaySingle_Info_Customer = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_StatusDisplaySingle_Info_Distributor As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Status-Display - Einzel - Übertrage Lieferanten-Daten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_StatusDisplaySingle_Info_Distributor() As String
		Get
			Return _des_Interface_TradeShow_StatusDisplaySingle_Info_Distributor
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_StatusDisplaySingle_Info_Distributor = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_StatusDisplaySingle_Info_Agent As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Status-Display - Einzel - Übertrage Vertreter-Daten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_StatusDisplaySingle_Info_Agent() As String
		Get
			Return _des_Interface_TradeShow_StatusDisplaySingle_Info_Agent
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_StatusDisplaySingle_Info_Agent = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_StatusDisplaySingle_Info_User As String
	''' <summary>
	''' User transfer status text; the getter returns Nothing until something assigns it, so the
	''' display code must handle an unset value.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Status-Display - Einzel - Übertrage Softwarenutzer-Daten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_StatusDisplaySingle_Info_User() As String
		Get
			Return _des_Interface_TradeShow_StatusDisplaySingle_Info_User
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_StatusDisplaySingle_Info_User = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_StatusDisplaySingle_Info_Article As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Status-Display - Einzel - Übertrage Artikel-Daten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_StatusDisplaySingle_Info_Article() As String
		Get
			Return _des_Interface_TradeShow_StatusDisplaySingle_Info_Article
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_StatusDisplaySingle_Info_Article = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_StatusDisplaySingle_Info_PaymentPractice As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Status-Display - Einzel - Übertrage Zahlungsart-Daten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_StatusDisplaySingle_Info_PaymentPractice() As String
		Get
			Return _des_Interface_TradeShow_StatusDisplaySingle_Info_PaymentPractice
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_StatusDisplaySingle_Info_PaymentPractice = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_StatusDisplaySingle_Info_DeliveryCondition As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Status-Display - Einzel - Übertrage Lieferart-Daten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_StatusDisplaySingle_Info_DeliveryCondition() As String
		Get
			Return _des_Interface_TradeShow_StatusDisplaySingle_Info_DeliveryCondition
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_StatusDisplaySingle_Info_DeliveryCondition = Value
		End Set
	End Property
	Private _des_Interface_TradeShow_StatusDisplaySingle_Info_SpecialCondition As String
	''' <summary>
	''' Last status text in the set, for special-condition data; like the rest it is a plain String
	''' with no formatting or placeholders handled here.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Messe - Status-Display - Einzel - Übertrage Sonderkondition-Daten' an.")>
	<System.ComponentModel.Category("Interface")>
	Public Overridable Property des_Interface_TradeShow_StatusDisplaySingle_Info_SpecialCondition() As String
		Get
			Return _des_Interface_TradeShow_StatusDisplaySingle_Info_SpecialCondition
		End Get
		Set(Value As String)
			_des_Interface_TradeShow_StatusDisplaySingle_Info_SpecialCondition = Value
		End Set
	End Property

#End Region

#End Region

#Region "Assortment"

	''' <summary>
	''' Only this entry uses the TextType type; the other captions in this region use Text or
	''' String.
	''' </summary>
	Private _btn_Assortment As TextType
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Sortiment' ein.")>
	<System.ComponentModel.Category("Assortment")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Assortment() As TextType
		Get
			Return _btn_Assortment
		End Get
		Set(Value As TextType)
			' When the passed value is Nothing the assignment is skipped and the earlier value
			' stays. For example, setting a caption and then assigning Nothing still returns that
			' caption. Until a non-Nothing value arrives, the getter returns the field's default.
			If IsNothing(Value) = False Then _btn_Assortment = Value
		End Set
	End Property
	''' <summary>
	''' Text-typed captions carry DesignerSerializationVisibility.Content, so the designer
	''' serializer writes out the members of the Text object rather than treating it as one value.
	''' </summary>
	Private _lbl_Assortment_Headline As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sortiment - Überschrift' ein.")>
	<System.ComponentModel.Category("Assortment")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Assortment_Headline() As Text
		Get
			Return _lbl_Assortment_Headline
		End Get
		Set(Value As Text)
			' Unlike btn_Assortment, this setter has no guard, so assigning Nothing clears the
			' headline caption.
			_lbl_Assortment_Headline = Value
		End Set
	End Property
	Private _lbl_Assortment_Headline_Register As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sortiment - Überschrift der Auflistung' ein.")>
	<System.ComponentModel.Category("Assortment")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Assortment_Headline_Register() As Text
		Get
			Return _lbl_Assortment_Headline_Register
		End Get
		Set(Value As Text)
			_lbl_Assortment_Headline_Register = Value
		End Set
	End Property
	''' <summary>
	''' Caption for the search headline, kept in its own field apart from the register and selection
	''' headlines.
	''' </summary>
	Private _lbl_Assortment_Headline_Search As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sortiment - Überschrift der Auflistung' ein.")>
	<System.ComponentModel.Category("Assortment")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Assortment_Headline_Search() As Text
		Get
			Return _lbl_Assortment_Headline_Search
		End Get
		Set(Value As Text)
			_lbl_Assortment_Headline_Search = Value
		End Set
	End Property
	Private _lbl_Assortment_Headline_Selection As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sortiment - Überschrift der Auswahl' ein.")>
	<System.ComponentModel.Category("Assortment")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Assortment_Headline_Selection() As Text
		Get
			Return _lbl_Assortment_Headline_Selection
		End Get
		Set(Value As Text)
			_lbl_Assortment_Headline_Selection = Value
		End Set
	End Property
	''' <summary>
	''' The label and the text field for the matchcode are separate Text properties with different
	''' setter rules: this one accepts Nothing, the txt_ one below ignores it.
	''' </summary>
	Private _lbl_Assortment_Matchcode As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sortiment - Name' ein.")>
	<System.ComponentModel.Category("Assortment")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Assortment_Matchcode() As Text
		Get
			Return _lbl_Assortment_Matchcode
		End Get
		Set(Value As Text)
			_lbl_Assortment_Matchcode = Value
		End Set
	End Property
	Private _txt_Assortment_Matchcode As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sortiment - Name' ein.")>
	<System.ComponentModel.Category("Assortment")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Assortment_Matchcode() As Text
		Get
			Return _txt_Assortment_Matchcode
		End Get
		Set(Value As Text)
			' Same Nothing guard as btn_Assortment: a Nothing value leaves the current
			' txt_Assortment_Matchcode caption in place, so it cannot be cleared through this
			' setter.
			If IsNothing(Value) = False Then _txt_Assortment_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' Backing fields from here use a _Private suffix instead of a leading underscore; the property
	''' name is the field name without that suffix.
	''' </summary>
	Private ListView_Assortment_1Normal_Private As String
	''' <summary>
	''' In an alphabetically sorted property grid, the digit after the area name places each 1Normal
	''' entry ahead of its 3ToolTipNormal partner, so the main text and its tooltip appear next to
	''' each other.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Sortiment' an.")>
	<System.ComponentModel.Category("Assortment")>
	Public Overridable Property ListView_Assortment_1Normal() As String
		Get
			Return ListView_Assortment_1Normal_Private
		End Get
		Set(Value As String)
			ListView_Assortment_1Normal_Private = Value
		End Set
	End Property
	Private ListView_Assortment_3ToolTipNormal_Private As String
	''' <summary>
	''' Tooltip text for the assortment list-view items, stored independently of the 1Normal help
	''' text above; either may be set without the other.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Sortiment' an.")>
	<System.ComponentModel.Category("Assortment")>
	Public Overridable Property ListView_Assortment_3ToolTipNormal() As String
		Get
			Return ListView_Assortment_3ToolTipNormal_Private
		End Get
		Set(Value As String)
			ListView_Assortment_3ToolTipNormal_Private = Value
		End Set
	End Property

	''' <summary>
	''' The matchcode column caption is a plain String, while the matchcode label and text field
	''' above are Text objects; code that copies one to the other must convert between the types.
	''' </summary>
	Private _lsv_clm_Assortment_Matchcode As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sortiment - Matchcode' ein.")>
	<System.ComponentModel.Category("Assortment")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Assortment_Matchcode() As String
		Get
			Return _lsv_clm_Assortment_Matchcode
		End Get
		Set(Value As String)
			_lsv_clm_Assortment_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' Headline label text and its tooltip for the assortment selection view, using the same
	''' 1Normal and 3ToolTipNormal pairing as the list-view entries.
	''' </summary>
	Private LabelHeadline_AssortmentSelection_1Normal_Private As String
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Sortiment Auswahl' an.")>
	<System.ComponentModel.Category("Assortment")>
	Public Overridable Property LabelHeadline_AssortmentSelection_1Normal() As String
		Get
			Return LabelHeadline_AssortmentSelection_1Normal_Private
		End Get
		Set(Value As String)
			LabelHeadline_AssortmentSelection_1Normal_Private = Value
		End Set
	End Property
	Private LabelHeadline_AssortmentSelection_3ToolTipNormal_Private As String
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Sortiment Auswahl' an.")>
	<System.ComponentModel.Category("Assortment")>
	Public Overridable Property LabelHeadline_AssortmentSelection_3ToolTipNormal() As String
		Get
			Return LabelHeadline_AssortmentSelection_3ToolTipNormal_Private
		End Get
		Set(Value As String)
			LabelHeadline_AssortmentSelection_3ToolTipNormal_Private = Value
		End Set
	End Property

	''' <summary>
	''' Message shown when assortments are deleted; like the other messages it is returned verbatim,
	''' with no formatting applied here.
	''' </summary>
	Private Message_AssortmentDelete_Private As String
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für das Löschen von Sortimenten ein.")>
	<System.ComponentModel.Category("Assortment")>
	Public Overridable Property Message_AssortmentDelete() As String
		Get
			Return Message_AssortmentDelete_Private
		End Get
		Set(Value As String)
			Message_AssortmentDelete_Private = Value
		End Set
	End Property
	Private Message_AssortmentRecordKilled_Private As String
	''' <summary>
	''' The placeholders #return#, #Zeit# and #Benutzer# named in the Description stay in the stored
	''' text exactly as typed; this property substitutes nothing. A stored message such as "deleted
	''' at #Zeit##return#by #Benutzer#" comes back unchanged from the getter.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	<System.ComponentModel.Category("Assortment")>
	Public Overridable Property Message_AssortmentRecordKilled() As String
		Get
			Return Message_AssortmentRecordKilled_Private
		End Get
		Set(Value As String)
			Message_AssortmentRecordKilled_Private = Value
		End Set
	End Property
	Private Message_AssortmentDoubleRecord_Private As String
	''' <summary>
	''' Message for an assortment that already exists; the property only stores the text and
	''' performs no duplicate check.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass die Sortiment bereits im System vorhanden ist.")>
	<System.ComponentModel.Category("Assortment")>
	Public Overridable Property Message_AssortmentDoubleRecord() As String
		Get
			Return Message_AssortmentDoubleRecord_Private
		End Get
		Set(Value As String)
			Message_AssortmentDoubleRecord_Private = Value
		End Set
	End Property
	Private Message_AssortmentNoStock_Private As String
	''' <summary>
	''' Message used when an article's goods type makes it a non-stock article; the text alone lives
	''' here.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass der Artikel aufgrund der hinterlegten Waren-Art keinen Lagerartikel darstellt.")>
	<System.ComponentModel.Category("Assortment")>
	Public Overridable Property Message_AssortmentNoStock() As String
		Get
			Return Message_AssortmentNoStock_Private
		End Get
		Set(Value As String)
			Message_AssortmentNoStock_Private = Value
		End Set
	End Property
	Private Message_AssortmentMovementChanged_Private As String
	''' <summary>
	''' Message warning that a change in stock movement also affects the related articles and their
	''' stock levels; the getter returns it verbatim.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass sich aufgrund der Änderung in der Lagerbewebung gleichzeitig Änderungen innerhalb der betroffenen Artikel und deren Bestände auswirkt.")>
	<System.ComponentModel.Category("Assortment")>
	Public Overridable Property Message_AssortmentMovementChanged() As String
		Get
			Return Message_AssortmentMovementChanged_Private
		End Get
		Set(Value As String)
			Message_AssortmentMovementChanged_Private = Value
		End Set
	End Property

#End Region

#Region "RunningChanges_Newsletter"

	''' <summary>
	''' The newsletter region mirrors the assortment labels: Text type, Content serialization, and
	''' setters that accept Nothing without a guard.
	''' </summary>
	Private _lbl_RunningChanges_Newsletter_Headline As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung KommunikationsDaten - E-Mail - Newsletterversand ja/nein nach Voreinstellung - Überschrift' ein.")>
	<System.ComponentModel.Category("RunningChanges_Newsletter")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_RunningChanges_Newsletter_Headline() As Text
		Get
			Return _lbl_RunningChanges_Newsletter_Headline
		End Get
		Set(Value As Text)
			_lbl_RunningChanges_Newsletter_Headline = Value
		End Set
	End Property
	''' <summary>
	''' InfoNone and Info are two separate captions: one holds the info text for when nothing is
	''' selected, the other the general info text.
	''' </summary>
	Private _lbl_RunningChanges_Newsletter_InfoNone As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung KommunikationsDaten - E-Mail - Newsletterversand ja/nein nach Voreinstellung - Info ohne Auswahl' ein.")>
	<System.ComponentModel.Category("RunningChanges_Newsletter")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_RunningChanges_Newsletter_InfoNone() As Text
		Get
			Return _lbl_RunningChanges_Newsletter_InfoNone
		End Get
		Set(Value As Text)
			_lbl_RunningChanges_Newsletter_InfoNone = Value
		End Set
	End Property
	Private _lbl_RunningChanges_Newsletter_Info As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung KommunikationsDaten - E-Mail - Newsletterversand ja/nein nach Voreinstellung - Info' ein.")>
	<System.ComponentModel.Category("RunningChanges_Newsletter")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_RunningChanges_Newsletter_Info() As Text
		Get
			Return _lbl_RunningChanges_Newsletter_Info
		End Get
		Set(Value As Text)
			_lbl_RunningChanges_Newsletter_Info = Value
		End Set
	End Property
	''' <summary>
	''' Caption for choosing the address kind in the newsletter dialog; the available choices are
	''' not defined in this class.
	''' </summary>
	Private _lbl_RunningChanges_Newsletter_AddressIdentifier As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung KommunikationsDaten - E-Mail - Newsletterversand ja/nein nach Voreinstellung - Auswahl Adress-Art' ein.")>
	<System.ComponentModel.Category("RunningChanges_Newsletter")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_RunningChanges_Newsletter_AddressIdentifier() As Text
		Get
			Return _lbl_RunningChanges_Newsletter_AddressIdentifier
		End Get
		Set(Value As Text)
			_lbl_RunningChanges_Newsletter_AddressIdentifier = Value
		End Set
	End Property
	''' <summary>
	''' StandardAddress and StandardMailAddress are distinct captions: the first restricts to
	''' standard addresses, the second to standard mail addresses.
	''' </summary>
	Private _lbl_RunningChanges_Newsletter_StandardAddress As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung KommunikationsDaten - E-Mail - Newsletterversand ja/nein nach Voreinstellung - Nur bei Standard-Adressen' ein.")>
	<System.ComponentModel.Category("RunningChanges_Newsletter")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_RunningChanges_Newsletter_StandardAddress() As Text
		Get
			Return _lbl_RunningChanges_Newsletter_StandardAddress
		End Get
		Set(Value As Text)
			_lbl_RunningChanges_Newsletter_StandardAddress = Value
		End Set
	End Property
	Private _lbl_RunningChanges_Newsletter_StandardMailAddress As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung KommunikationsDaten - E-Mail - Newsletterversand ja/nein nach Voreinstellung - Nur bei Standard-Mailadressen' ein.")>
	<System.ComponentModel.Category("RunningChanges_Newsletter")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_RunningChanges_Newsletter_StandardMailAddress() As Text
		Get
			Return _lbl_RunningChanges_Newsletter_StandardMailAddress
		End Get
		Set(Value As Text)
			_lbl_RunningChanges_Newsletter_StandardMailAddress = Value
		End Set
	End Property
	''' <summary>
	''' Caption for the newsletter default-setting category; its Description repeats the dialog
	''' path, but the stored value is just the caption Text.
	''' </summary>
	Private _lbl_RunningChanges_Newsletter_Category As Text
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung KommunikationsDaten - E-Mail - Newsletterversand ja/nein nach Voreinstellung - KommunikationsDaten - E-Mail - Newsletterversand ja/nein Voreinstellung' ein.")>
	<System.ComponentModel.Category("RunningChanges_Newsletter")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_RunningChanges_Newsletter_Category() As Text
		Get
			Return _lbl_RunningChanges_Newsletter_Category
		End Get
		Set(Value As Text)
			_lbl_RunningChanges_Newsletter_Category = Value
		End Set
	End Property

#End Region

End Class
