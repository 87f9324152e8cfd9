' Declares, within the LanguageOptions class, the caption objects of type Text for the text boxes
' of the agreement master-record screen. The captions cover general contract data, agents,
' positions, internet and domain-registration details and imprint contact fields. Each property is
' tagged for a designer property grid with the category Main_Agreement and a German description.
' Content serialization makes the designer write out the members of each Text object rather than
' assigning a new instance. Most properties wrap a field whose setter ignores Nothing, while a few
' are auto-implemented and accept it. Every property is Overridable, so a derived language class
' can supply its own caption.
Imports CSOnlineDocuSearch.Main
Imports CSDatabase.DatabaseAccess
Imports CSDB
Imports JalraTor.DataOptions
Imports JalraTor.LanguagePropertyTranslation
Imports JalraTor.Main

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "Main_Agreement"


#Region "KanBan (438-476)"

#Region "Main_Agreement"


#Region "TextBlock"
	''' <summary>
	''' Caption for the general information box of the agreement. The getter hands back the stored
	''' Text reference itself, not a copy, so a caller that changes members of the returned object
	''' changes the caption this instance keeps.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Information' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Info As Text
		Get
			Return _txt_Main_Agreement_Info
		End Get
		Set(value As Text)
			' A Nothing value is dropped silently. The previous caption stays, and no exception is
			' raised, so an assignment with no entry leaves the current label in place. Every
			' field-backed setter in this block keeps this rule.
			If value IsNot Nothing Then _txt_Main_Agreement_Info = value
		End Set
	End Property

	''' <summary>
	''' Caption for the contract start date. Because the category string is identical across the
	''' block, a property grid lists this entry together with all other Main_Agreement captions
	''' under one heading.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Start-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_StartDate As Text
		Get
			Return _txt_Main_Agreement_StartDate
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_StartDate = value
		End Set
	End Property

	''' <summary>
	''' The description names a notice period counted in months. Only the label text lives here; the
	''' number of months is held elsewhere and shown in the box this caption labels.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Kündigungsfrist (Monate)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_QuitPeriod As Text
		Get
			Return _txt_Main_Agreement_QuitPeriod
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_QuitPeriod = value
		End Set
	End Property

	''' <summary>
	''' Caption for the date on which notice was given. It sits between the notice-period and
	''' end-date captions, matching the order of the date fields in the descriptions.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Kündigungs-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_QuitDate As Text
		Get
			Return _txt_Main_Agreement_QuitDate
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_QuitDate = value
		End Set
	End Property

	''' <summary>
	''' Caption for the contract end date. Being Overridable, a subclass can replace both accessors,
	''' and such an override need not keep the null guard used here.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - End-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_EndDate As Text
		Get
			Return _txt_Main_Agreement_EndDate
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_EndDate = value
		End Set
	End Property

	''' <summary>
	''' Caption for the payment kind of the agreement. Like its neighbours, it is serialized by
	''' content, so designer output sets the members of the existing Text object.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Zahlung-Art' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_PaymentPractice As Text
		Get
			Return _txt_Main_Agreement_PaymentPractice
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_PaymentPractice = value
		End Set
	End Property

	''' <summary>
	''' First of three captions for collective billing: booking the agreement into a collective
	''' invoice, the receiving customer, and that customer's agreement.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Zu einer Sammelrechnung hinzubuchen' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_CollectiveBilling As Text
		Get
			Return _txt_Main_Agreement_CollectiveBilling
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_CollectiveBilling = value
		End Set
	End Property

	''' <summary>
	''' Caption for the customer who receives the collective invoice. It belongs to the group opened
	''' by the collective-billing caption above.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Sammelrechnungs-Empfänger (Kunde)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_CollectiveBillingCustomer As Text
		Get
			Return _txt_Main_Agreement_CollectiveBillingCustomer
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_CollectiveBillingCustomer = value
		End Set
	End Property

	''' <summary>
	''' Caption for the receiving customer's agreement name used for collective billing. It
	''' completes the three-entry billing group.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Sammelrechnungsvertrag des Empfängers (Kunden)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_CollectiveBillingMainAgreementName As Text
		Get
			Return _txt_Main_Agreement_CollectiveBillingMainAgreementName
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_CollectiveBillingMainAgreementName = value
		End Set
	End Property

	''' <summary>
	''' Caption for the first agent. Unlike the three agent-related captions that follow, it is
	''' field-backed and guarded against Nothing.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Vertreter' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Agent As Text
		Get
			Return _txt_Main_Agreement_Agent
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_Agent = value
		End Set
	End Property

	''' <summary>
	''' Auto-implemented, so it has no null check: assigning Nothing stores Nothing, and it reads
	''' Nothing until something is assigned. Code that uses this caption must allow for Nothing,
	''' unlike with the guarded properties around it.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Vertreter 2' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Agent2 As Text

	''' <summary>
	''' Caption for the first agent's commission. As an auto-property it behaves like the second
	''' agent caption: it starts as Nothing and accepts Nothing on assignment.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Vertreter - Provision' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_AgentProvision As Text

	''' <summary>
	''' Caption for the second agent's commission. It is the last of the three consecutive
	''' auto-implemented agent captions; the next property returns to the guarded pattern.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Vertreter 2 - Provision' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_AgentProvision2 As Text

	''' <summary>
	''' Caption for the object the agreement refers to. It is field-backed, so a Nothing assignment
	''' keeps whatever caption was set before.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Objekt' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Object As Text
		Get
			Return _txt_Main_Agreement_Object
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_Object = value
		End Set
	End Property

	''' <summary>
	''' Opens the lock group: date of the contract lock, the employee who set it, and other lock
	''' information. All three reject Nothing in their setters.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Vertrags-Sperre seit' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_LockDate As Text
		Get
			Return _txt_Main_Agreement_LockDate
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_LockDate = value
		End Set
	End Property

	''' <summary>
	''' Caption for the employee who locked the contract. This object keeps only the label; the
	''' employee value itself is not stored here.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Vertrags-Sperre von Mitarbeiter' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_LockUser As Text
		Get
			Return _txt_Main_Agreement_LockUser
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_LockUser = value
		End Set
	End Property

	''' <summary>
	''' Caption for free-form additional lock information. It is the last entry of the lock group.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Vertrags-Sperrinformation (Sonstige)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_LockInfoOther As Text
		Get
			Return _txt_Main_Agreement_LockInfoOther
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_LockInfoOther = value
		End Set
	End Property


	''' <summary>
	''' Opens the position captions: article entry, quantity, price, discount percent and sum, then
	''' surcharge percent and sum. The discount captions are guarded; the surcharge captions are
	''' not.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Position - Artikeleingabe' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Position_Article As Text
		Get
			Return _txt_Main_Agreement_Position_Article
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_Position_Article = value
		End Set
	End Property

	''' <summary>
	''' Caption for the position quantity box. It follows the same guarded setter rule as the
	''' article caption before it.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Position - Menge' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Position_Lot As Text
		Get
			Return _txt_Main_Agreement_Position_Lot
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_Position_Lot = value
		End Set
	End Property

	''' <summary>
	''' Caption for the unit price of a position. The getter returns the field directly, with no
	''' fallback when the field was never set.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Position - Preis' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Position_Price As Text
		Get
			Return _txt_Main_Agreement_Position_Price
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_Position_Price = value
		End Set
	End Property

	''' <summary>
	''' Caption for the discount given as a percentage. Its description marks the unit with "(%)",
	''' separating it from the discount-sum caption that follows.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Position - Rabatt(%)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Position_AllowancePercent As Text
		Get
			Return _txt_Main_Agreement_Position_AllowancePercent
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_Position_AllowancePercent = value
		End Set
	End Property

	''' <summary>
	''' Caption for the discount amount of a position. It pairs with the percentage caption above:
	''' one labels the rate, this one labels the resulting sum.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Position - Rabatt-Summe' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Position_AllowanceSum As Text
		Get
			Return _txt_Main_Agreement_Position_AllowanceSum
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_Position_AllowanceSum = value
		End Set
	End Property

	''' <summary>
	''' Surcharge-percent caption as an auto-property. Its setter accepts Nothing, unlike the
	''' guarded discount-percent counterpart above.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Position - Zuschlag (%)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Position_AdditionalPercent As Text

	''' <summary>
	''' Surcharge-sum caption, also auto-implemented. Reading it before any assignment yields
	''' Nothing, so a binding that dereferences it must check first.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Position - Zuschlag-Summe' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_Position_AdditionalSum As Text


	''' <summary>
	''' Opens the internet-information captions: domain name, IP address, mail server, and password
	''' fields. The domain-registration and imprint contact captions follow later.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Domainname' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DomainName As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DomainName
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DomainName = value
		End Set
	End Property

	''' <summary>
	''' Caption for the IP address box. It is guarded, so a serialized Nothing cannot replace a
	''' caption that is already present.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - IP-Adresse' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_IP As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_IP
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_IP = value
		End Set
	End Property

	''' <summary>
	''' Caption for the mail-server box. It shares category and serialization settings with every
	''' other entry, so it appears in the same grid group.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Mail-Server' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_MailServer As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_MailServer
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_MailServer = value
		End Set
	End Property

	''' <summary>
	''' Caption for the password box. Like every property here, it holds a Text object described as
	''' a label, not the password value.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Passwort' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_Password As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_Password
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_Password = value
		End Set
	End Property

	''' <summary>
	''' Caption for the FTP password box. It is kept separate from the general password caption, so
	''' each can carry its own wording.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - FTP-Passwort' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_FtpPassword As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_FtpPassword
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_FtpPassword = value
		End Set
	End Property

	''' <summary>
	''' Opens the captions for the contact data of the Denic entry: company, names, country,
	''' postcode, city, street, house number and addition, phone, fax and e-mail. Each setter in
	''' this run is guarded.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Firma (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicCompany As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicCompany
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicCompany = value
		End Set
	End Property

	''' <summary>
	''' Caption for the contact's last name in the Denic entry. Its first-name caption follows, in
	''' the same order as the imprint captions at the end.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Nachname (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicLastName As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicLastName
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicLastName = value
		End Set
	End Property

	''' <summary>
	''' Caption for the contact's first name for the Denic entry. Overridable, so a language
	''' subclass may swap the name order by returning different texts.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Vorname (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicFirstName As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicFirstName
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicFirstName = value
		End Set
	End Property

	''' <summary>
	''' Caption for the country of the Denic contact. The property name says State, while the
	''' description says "Land", meaning country.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Land (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicState As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicState
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicState = value
		End Set
	End Property

	''' <summary>
	''' Caption for the postcode of the Denic contact. It sits before the city caption, matching
	''' postcode-then-city address order.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - PLZ (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicPostCode As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicPostCode
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicPostCode = value
		End Set
	End Property

	''' <summary>
	''' Caption for the city of the Denic contact. The getter returns the stored field without any
	''' default text.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Ort (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicCity As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicCity
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicCity = value
		End Set
	End Property

	''' <summary>
	''' Caption for the street, followed by separate captions for the house number and its addition.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Strasse (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicStreet As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicStreet
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicStreet = value
		End Set
	End Property

	''' <summary>
	''' Caption for the house number of the Denic contact. Keeping number and addition apart lets
	''' each box carry its own label.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Hausnummer (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicHouseNumber As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicHouseNumber
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicHouseNumber = value
		End Set
	End Property

	''' <summary>
	''' Caption for a house-number addition. It is the last address caption before the phone, fax
	''' and e-mail captions.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Hausnummer-Zusatz (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicHouseNumberAddOn As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicHouseNumberAddOn
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicHouseNumberAddOn = value
		End Set
	End Property

	''' <summary>
	''' Caption for the phone number of the Denic contact. It is guarded like all captions of this
	''' contact group.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Telefonnummer (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicPhone As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicPhone
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicPhone = value
		End Set
	End Property

	''' <summary>
	''' Caption for the fax number of the Denic contact.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Telefaxnummer (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicFax As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicFax
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicFax = value
		End Set
	End Property

	''' <summary>
	''' Caption for the e-mail address of the Denic contact. It closes the Denic contact group.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - E-Mailadresse (für Denic-Eintrag)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DenicEMail As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_DenicEMail
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_DenicEMail = value
		End Set
	End Property

	''' <summary>
	''' Caption for the domain this domain is linked with. It is the last guarded internet caption
	''' before three auto-implemented ones.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Verlinkt mit Domain' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_LinkDomainName As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_LinkDomainName
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_LinkDomainName = value
		End Set
	End Property

	''' <summary>
	''' Auto-implemented FTP user-name caption, with a description that begins with 'Vertrag'
	''' instead of 'Stammsatz-Vertrag'. Nothing can be stored, and it is Nothing until assigned.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertrag - InternetInfo - FTP-Benutzername' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_FtpUserName As Text
	''' <summary>
	''' Auto-implemented caption for an auth code for a KK request. Like the FTP user-name caption,
	''' it has no null guard.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertrag - InternetInfo - AuthCode für KK-Antrag' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_DomainKK_AuthCode As Text
	''' <summary>
	''' Auto-implemented caption for vhost.conf additions. It is the last unguarded property in this
	''' block.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertrag - InternetInfo - vhost.conf Ergänzungen' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_vhostconf As Text

	''' <summary>
	''' Opens the imprint contact captions: company, last name, first name and country. They mirror
	''' the first four Denic contact captions.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Firma (für Impressum)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintCompany As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_ImprintCompany
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintCompany = value
		End Set
	End Property

	''' <summary>
	''' Caption for the imprint last name. It follows the same guarded pattern as the Denic
	''' last-name caption.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Nachname (für Impressum)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintLastName As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_ImprintLastName
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintLastName = value
		End Set
	End Property

	''' <summary>
	''' Caption for the imprint first name.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Vorname (für Impressum)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintFirstName As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_ImprintFirstName
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintFirstName = value
		End Set
	End Property

	''' <summary>
	''' Caption for the imprint country, the final property of this block.
	''' </summary>
	<System.ComponentModel.Category("Main_Agreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - InternetInfo - Land (für Impressum)' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Agreement_InternetInfo_ImprintState As Text
		Get
			Return _txt_Main_Agreement_InternetInfo_ImprintState
		End Get
		Set(value As Text)
			' As in every guarded setter, Nothing leaves the existing imprint-country caption
			' unchanged.
			If value IsNot Nothing Then _txt_Main_Agreement_InternetInfo_ImprintState = value
		End Set
	End Property

#End Region 'TextBlock


#End Region 'Main_Agreement

#End Region 'KanBan

#End Region 'Main_Agreement

End Class
