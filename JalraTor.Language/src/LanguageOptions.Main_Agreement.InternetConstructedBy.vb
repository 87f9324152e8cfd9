Imports System.ComponentModel

Partial Public Class LanguageOptions

#Region "   Field Main Agreement"

#Region "           ListView Item ZALVETIA - Vertrag - Internet - Erstellt durch ZALVETIA"

	''' <summary>
	''' Content visibility makes the designer write out the members of the Text object rather than
	''' assign a new instance. Text-typed members here are serialized that way.
	''' </summary>
	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Beschriftung des ListView-Item für 'ZALVETIA - Vertrag - Internet - Erstellung - Paket IV / Server XXL' ein.")>
	Public Overridable Property lsv_itm_CS_Main_Agreement_Internet_ConstructedBy_CSPacket4 As Text
		Get
			' Every member of this class is Overridable. A subclass that overrides a property
			' bypasses its backing field, so reading the field directly inside this class can
			' differ from reading the property.
			Return _lsv_itm_CS_Main_Agreement_Internet_ConstructedBy_CSPacket4
		End Get
		Set(ByVal value As Text)
			' The setter stores the value it receives without any check, Nothing included. Among
			' the Text-typed members, only the bank name and bank code label setters at the end of
			' the class filter out Nothing.
			_lsv_itm_CS_Main_Agreement_Internet_ConstructedBy_CSPacket4 = value
		End Set
	End Property

#End Region

#Region "           List View Item Vertrag - ZALVETIA - Internet"

	''' <summary>
	''' The String captions from here on only pass the value to and from their backing field.
	''' Nothing and empty strings are stored as given.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Art Internet - Erstellung durch ZALVETIA' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetConstructedByCs_1Normal() As String
		Get
			' Returns the field that the setter below writes. A caption read back here is the last
			' one assigned through this property: assigning "Web" and then reading gives "Web".
			Return ListViewItem_MainAgreementCsInternetConstructedByCs_1Normal_Private
		End Get
		Set(value As String)
			' The setter raises no event and touches no other member. A control that already shows
			' the old caption keeps it until something reads this property again.
			ListViewItem_MainAgreementCsInternetConstructedByCs_1Normal_Private = value
		End Set
	End Property
	''' <summary>
	''' This uses the same Category string as the entries around it, so the property grid puts this
	''' caption in the one Main_Agreement group. The Description text is what the grid shows in its
	''' description pane while the property is selected.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Art Internet - Erstellung durch Werbeagentur' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetConstructedByAdvertisingAgency_1Normal() As String
		Get
			' Each construction-type caption reads only its own field. Changing the agency caption
			' therefore leaves every other list view caption in this region as it was.
			Return ListViewItem_MainAgreementCsInternetConstructedByAdvertisingAgency_1Normal_Private
		End Get
		Set(value As String)
			ListViewItem_MainAgreementCsInternetConstructedByAdvertisingAgency_1Normal_Private = value
		End Set
	End Property
	''' <summary>
	''' This entry and the admin entry below are two distinct properties backed by two distinct
	''' fields. Nothing here compares them, so both may hold the same caption without any error or
	''' merge.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Art Internet - Erstellung durch Typo3' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetConstructedByTypo3_1Normal() As String
		Get
			Return ListViewItem_MainAgreementCsInternetConstructedByTypo3_1Normal_Private
		End Get
		Set(value As String)
			' Assigning here changes only this entry's field. The admin variant below does not
			' follow it.
			ListViewItem_MainAgreementCsInternetConstructedByTypo3_1Normal_Private = value
		End Set
	End Property
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Art Internet - Erstellung durch Typo3Admin' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetConstructedByTypo3Admin_1Normal() As String
		Get
			Return ListViewItem_MainAgreementCsInternetConstructedByTypo3Admin_1Normal_Private
		End Get
		Set(value As String)
			ListViewItem_MainAgreementCsInternetConstructedByTypo3Admin_1Normal_Private = value
		End Set
	End Property
	''' <summary>
	''' The CMS entry and the later CMS-new entry are independent. A text given to one is not copied
	''' to the other, and neither falls back to the other when left empty.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Art Internet - Erstellung durch CMS' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetConstructedByCMS_1Normal() As String
		Get
			Return ListViewItem_MainAgreementCsInternetConstructedByCMS_1Normal_Private
		End Get
		Set(value As String)
			ListViewItem_MainAgreementCsInternetConstructedByCMS_1Normal_Private = value
		End Set
	End Property
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Art Internet - Erstellung durch WordPress' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetConstructedByWordPress_1Normal() As String
		Get
			Return ListViewItem_MainAgreementCsInternetConstructedByWordPress_1Normal_Private
		End Get
		Set(value As String)
			ListViewItem_MainAgreementCsInternetConstructedByWordPress_1Normal_Private = value
		End Set
	End Property
	''' <summary>
	''' Each member ending in _1Normal pairs with a field of the same name plus the suffix _Private.
	''' If the field is renamed but the two accessors are not, they refer to a name that no longer
	''' exists and the class does not compile.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Art Internet - Erstellung durch CMS-Neu' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetConstructedByCMSNew_1Normal() As String
		Get
			Return ListViewItem_MainAgreementCsInternetConstructedByCMSNew_1Normal_Private
		End Get
		Set(value As String)
			ListViewItem_MainAgreementCsInternetConstructedByCMSNew_1Normal_Private = value
		End Set
	End Property
	''' <summary>
	''' The Description speaks of a shop area rather than a builder, yet the member name keeps the
	''' ConstructedBy pattern. Code that looks this property up by name must use the name exactly as
	''' written.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Art Internet - Shop' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetConstructedByShop_1Normal() As String
		Get
			Return ListViewItem_MainAgreementCsInternetConstructedByShop_1Normal_Private
		End Get
		Set(value As String)
			' A caption set to an empty string is kept as empty. It is not replaced by the
			' Description text or by any other entry's caption.
			ListViewItem_MainAgreementCsInternetConstructedByShop_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' These two captions are the entries for the internet template choice (Default and HDM), kept
	''' apart from the construction-type entries above.
	''' </summary>
	<Category("Main_Agreement"),
	 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Internetvorlage - Default' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetTemplateDefault_1Normal() As String
		Get
			Return ListViewItem_MainAgreementCsInternetTemplateDefault_1Normal_Private
		End Get
		Set(value As String)
			ListViewItem_MainAgreementCsInternetTemplateDefault_1Normal_Private = value
		End Set
	End Property
	''' <summary>
	''' The HDM template caption and the Default caption above are read and written separately.
	''' Clearing one does not clear the other, and neither reads the other's field.
	''' </summary>
	<Category("Main_Agreement"),
	 Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Vertrag - Internetvorlage - HDM' an.")>
	Public Overridable Property ListViewItem_MainAgreementCsInternetTemplateHDM_1Normal() As String
		Get
			' An empty or Nothing value comes back unchanged. There is no fallback to the Default
			' template caption in this getter.
			Return ListViewItem_MainAgreementCsInternetTemplateHDM_1Normal_Private
		End Get
		Set(value As String)
			ListViewItem_MainAgreementCsInternetTemplateHDM_1Normal_Private = value
		End Set
	End Property

#End Region

#Region "           TabPage Vertrag - Art Internet"

	''' <summary>
	''' Captions for the tab pages of the internet contract type. Each is a plain String with the
	''' same pass-through getter and setter.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Beschriftung für das TabPage 'Vertrag - Art Internet - Denic' an.")>
	Public Overridable Property TabPage_MainAgreementCsInternetDenic_1Normal() As String
		Get
			' Tab page captions use the same field naming as the list view captions, the property
			' name plus _Private. A new tab caption added in this style needs its own field of
			' that form.
			Return TabPage_MainAgreementCsInternetDenic_1Normal_Private
		End Get
		Set(value As String)
			TabPage_MainAgreementCsInternetDenic_1Normal_Private = value
		End Set
	End Property
	''' <summary>
	''' The tab captions carry the Main_Agreement Category like the list view captions. In the
	''' property grid, tab texts and list texts are therefore mixed in one group and not split by
	''' control type.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Beschriftung für das TabPage 'Vertrag - Art Internet - E-Mail' an.")>
	Public Overridable Property TabPage_MainAgreementCsInternetEMail_1Normal() As String
		Get
			Return TabPage_MainAgreementCsInternetEMail_1Normal_Private
		End Get
		Set(value As String)
			' Storing a caption here affects only this tab page text. The list view captions and
			' the message texts keep their own values.
			TabPage_MainAgreementCsInternetEMail_1Normal_Private = value
		End Set
	End Property
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Beschriftung für das TabPage 'Vertrag - Art Internet - Impressum' an.")>
	Public Overridable Property TabPage_MainAgreementCsInternetImprint_1Normal() As String
		Get
			' The imprint and privacy tab captions are separate members. Giving both the same text
			' is allowed because nothing here checks captions for uniqueness.
			Return TabPage_MainAgreementCsInternetImprint_1Normal_Private
		End Get
		Set(value As String)
			TabPage_MainAgreementCsInternetImprint_1Normal_Private = value
		End Set
	End Property
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Beschriftung für das TabPage 'Vertrag - Art Internet - Datenschutz' an.")>
	Public Overridable Property TabPage_MainAgreementCsInternetPrivacy_1Normal() As String
		Get
			Return TabPage_MainAgreementCsInternetPrivacy_1Normal_Private
		End Get
		Set(value As String)
			TabPage_MainAgreementCsInternetPrivacy_1Normal_Private = value
		End Set
	End Property
	''' <summary>
	''' The sub-domain and sub-user tab captions below follow the same pass-through pattern. Reading
	''' one never returns the other's text, even when one of them is Nothing.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Beschriftung für das TabPage 'Vertrag - Art Internet - Sub-Domain' an.")>
	Public Overridable Property TabPage_MainAgreementCsInternetSubDomain_1Normal() As String
		Get
			Return TabPage_MainAgreementCsInternetSubDomain_1Normal_Private
		End Get
		Set(value As String)
			TabPage_MainAgreementCsInternetSubDomain_1Normal_Private = value
		End Set
	End Property
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Beschriftung für das TabPage 'Vertrag - Art Internet - Sub-User' an.")>
	Public Overridable Property TabPage_MainAgreementCsInternetSubUser_1Normal() As String
		Get
			Return TabPage_MainAgreementCsInternetSubUser_1Normal_Private
		End Get
		Set(value As String)
			TabPage_MainAgreementCsInternetSubUser_1Normal_Private = value
		End Set
	End Property

#End Region

	''' <summary>
	''' The Description of this delete message names no placeholder. The stored text therefore
	''' carries no token that the Description expects anyone to replace, unlike the three messages
	''' after it.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen von VertragsDaten(en) ein.")>
	Public Overridable Property Message_MainAgreementDelete() As String
		Get
			Return Message_MainAgreementDelete_Private
		End Get
		Set(value As String)
			' The assigned message is stored exactly as typed. Leading or trailing spaces and line
			' breaks stay part of the value that the getter returns.
			Message_MainAgreementDelete_Private = value
		End Set
	End Property
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde.
Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	Public Overridable Property Message_MainAgreementRecordKilled() As String
		Get
			' The text may contain the tokens #return#, #Zeit# and #Benutzer# named in the
			' Description. They are literal parts of the string, so an edited or translated text
			' keeps them exactly as listed.
			Return Message_MainAgreementRecordKilled_Private
		End Get
		Set(value As String)
			' The setter keeps tokens exactly as typed. If a translation writes #zeit# in lower
			' case, the getter returns that spelling, which is not the #Zeit# the Description
			' lists.
			Message_MainAgreementRecordKilled_Private = value
		End Set
	End Property
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Nachricht ein, dass eine Mail-Adresse mit CatchAll bereits angelegt wurde.
Platzhalter #return# - für Umbruch / #mail# - für bereits bestehende Catch-All EMail-Adresse")>
	Public Overridable Property Message_MainAgreementCsInternetEMailCatchAllExist() As String
		Get
			' Besides #return#, this text may hold #mail#. That token stays spelled as listed so
			' the existing Catch-All address can appear in the message.
			Return Message_MainAgreementCsInternetEMailCatchAllExist_Private
		End Get
		Set(value As String)
			' The #mail# token is stored as plain text with the rest of the message. Nothing in
			' this setter checks that the token is present, so a text without it is accepted too.
			Message_MainAgreementCsInternetEMailCatchAllExist_Private = value
		End Set
	End Property
	<Category("Main_Agreement"),
 Description("Hier geben Sie die Nachricht ein, dass diese Mail-Adresse bereits angelegt wurde.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property Message_MainAgreementCsInternetEMailEMailAddressExist() As String
		Get
			' The getter does no token replacement. A stored text "A#return#B" comes back as the
			' same 10 characters, the eight-character #return# token included.
			Return Message_MainAgreementCsInternetEMailEMailAddressExist_Private
		End Get
		Set(value As String)
			' This message lists only #return# as a placeholder. Adding another token to the text
			' is accepted here, but the Description gives no meaning for it.
			Message_MainAgreementCsInternetEMailEMailAddressExist_Private = value
		End Set
	End Property
	<Category("Main_Agreement"),
		Description("Hier geben Sie die Nachricht ein, dass diese Mail-Adresse nicht zu der ausgewählten Domain gehört.
Platzhalter #return# - für Umbruch / #domain# - für die ausgewählte Domain")>
	Public Overridable Property Message_MainAgreementCsInternetEMailEMailAddressWrong() As String
		Get
			' Besides #return#, this text may hold #domain#, which stands for the selected domain.
			' It has to survive translation unchanged.
			Return Message_MainAgreementCsInternetEMailEMailAddressWrong_Private
		End Get
		Set(value As String)
			' Only this message and the Catch-All message above name a second token besides
			' #return#. The setter treats #domain# like any other characters of the string.
			Message_MainAgreementCsInternetEMailEMailAddressWrong_Private = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Software - Keine gültige Lizenznummer (0000001A, 0003332B, o.a.)' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreementCsSoftwareInvalidLicenceNumber As String
		Get
			' Like the other msg_ members, this one carries Content visibility even though its
			' type is String. It still stores and returns the string unchanged.
			Return _msg_MainAgreementCsSoftwareInvalidLicenceNumber
		End Get
		Set(ByVal value As String)
			' Assigning Nothing stores Nothing, just as with the plain String captions. The later
			' getter then returns Nothing and not an empty string.
			_msg_MainAgreementCsSoftwareInvalidLicenceNumber = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Software - Lizensierung OK - Lizenzdatei wurde erstellt' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreementCsSoftwareLicensingOk As String
		Get
			' The licensing-OK text and the invalid-licence-number text above are two separate
			' fields. Which of them applies is decided by whoever reads them, not by anything in
			' this class.
			Return _msg_MainAgreementCsSoftwareLicensingOk
		End Get
		Set(ByVal value As String)
			_msg_MainAgreementCsSoftwareLicensingOk = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Freigabe zur Löschung der Internet-Domain bei Eintragung eines End-Datums' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreementDeleteDomain As String
		Get
			' The delete-domain message and the no-admin-user message below cover two outcomes of
			' entering an end date, according to their Descriptions. Neither property selects or
			' alters the other.
			Return _msg_MainAgreementDeleteDomain
		End Get
		Set(ByVal value As String)
			_msg_MainAgreementDeleteDomain = value
		End Set
	End Property
	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Keine Freigabe zur Löschung der Internet-Domain bei Eintragung eines End-Datums möglich, da kein Admin-User.' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreementNoAdminUser As String
		Get
			Return _msg_MainAgreementNoAdminUser
		End Get
		Set(ByVal value As String)
			_msg_MainAgreementNoAdminUser = value
		End Set
	End Property
	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Eingetragene Mail-Server ist kein Mail-Server von ZALVETIA.' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreementNoCsMailServer As String
		Get
			' The mail-server message keeps its own field. Changing it does not touch the e-mail
			' tab caption or the e-mail address messages earlier in the class.
			Return _msg_MainAgreementNoCsMailServer
		End Get
		Set(ByVal value As String)
			_msg_MainAgreementNoCsMailServer = value
		End Set
	End Property
	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Umzug-Abfrage' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreementMove As String
		Get
			' The move query text and the move-done text below form a pair by their Descriptions.
			' They still live in independent fields with no link between them.
			Return _msg_MainAgreementMove
		End Get
		Set(ByVal value As String)
			_msg_MainAgreementMove = value
		End Set
	End Property
	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Umzug vollzogen' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreementMoveDone As String
		Get
			Return _msg_MainAgreementMoveDone
		End Get
		Set(ByVal value As String)
			_msg_MainAgreementMoveDone = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Vertragslaufzeit manuell verlängern.' ein.
Platzhalter #return# - für manuelle Verlängerung")>
	Public Overridable Property msg_ExtendAgreementPeriodManually As String
		Get
			' The name ExtendAgreementPeriodManually appears twice in this class: here as message
			' text and at the end as a context menu ToolTip. Each has its own field, so editing
			' one leaves the other as it was.
			Return _msg_ExtendAgreementPeriodManually
		End Get
		Set(ByVal value As String)
			_msg_ExtendAgreementPeriodManually = value
		End Set
	End Property

	<Category("Main_Agreement"),
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
	 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Denic-Informationen verändert' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreementDenicChanged As String
		Get
			' This message for changed registry data is stored as given. Like its neighbours, it
			' returns the raw text with any #return# token still in place.
			Return _msg_MainAgreementDenicChanged
		End Get
		Set(ByVal value As String)
			_msg_MainAgreementDenicChanged = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Plausibilitätsprüfung - Fehlendes Enddatum zu den eingetragenen Vertragsmodalitäten' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_Plausibility_NoEndDate As String
		Get
			' The two plausibility messages here and below stay in the Main_Agreement group. The
			' payment checks that follow are grouped under another Category.
			Return _msg_MainAgreement_Plausibility_NoEndDate
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_Plausibility_NoEndDate = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Plausibilitätsprüfung - Fehlende Bankverbindung für Zahlung-Art Abbuchung
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_Plausibility_NoBankConnection As String
		Get
			Return _msg_MainAgreement_Plausibility_NoBankConnection
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_Plausibility_NoBankConnection = value
		End Set
	End Property

	<Category("PaymentPractice"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Plausibilitätsprüfung - Zahlung-Art aufgrund der Teilzahlungen nicht möglich für Monatsrechnung' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_Plausibility_PartPaymentNotForBillingMonthly As String
		Get
			' This member and the four after it, together with
			' msg_MainAgreement_Plausibility_NoPosition, use Category PaymentPractice, not
			' Main_Agreement. The property grid therefore lists them in a separate group. Category
			' strings are matched exactly, so a changed spelling opens another group.
			Return _msg_MainAgreement_Plausibility_PartPaymentNotForBillingMonthly
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_Plausibility_PartPaymentNotForBillingMonthly = value
		End Set
	End Property
	<Category("PaymentPractice"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Plausibilitätsprüfung - Zahlung-Art aufgrund der Teilzahlungen nicht möglich für Quartalsrechnung' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_Plausibility_PartPaymentNotForBillingQuarter As String
		Get
			' The monthly, quarterly, half-yearly, yearly and one-time texts are five separate
			' members. A caller picks the one it needs, because nothing here maps a billing
			' interval to a message.
			Return _msg_MainAgreement_Plausibility_PartPaymentNotForBillingQuarter
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_Plausibility_PartPaymentNotForBillingQuarter = value
		End Set
	End Property
	<Category("PaymentPractice"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Plausibilitätsprüfung - Zahlung-Art aufgrund der Teilzahlungen nicht möglich für halbjährliche Rechnung' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_Plausibility_PartPaymentNotForBillingHalfYearly As String
		Get
			Return _msg_MainAgreement_Plausibility_PartPaymentNotForBillingHalfYearly
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_Plausibility_PartPaymentNotForBillingHalfYearly = value
		End Set
	End Property
	<Category("PaymentPractice"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Plausibilitätsprüfung - Zahlung-Art aufgrund der Teilzahlungen nicht möglich für jährliche Rechnung' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_Plausibility_PartPaymentNotForBillingYearly As String
		Get
			Return _msg_MainAgreement_Plausibility_PartPaymentNotForBillingYearly
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_Plausibility_PartPaymentNotForBillingYearly = value
		End Set
	End Property
	<Category("PaymentPractice"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Plausibilitätsprüfung - Zahlung-Art aufgrund der Teilzahlungen nicht möglich für einmalige Rechnung mit 50% Teilzahlung' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_Plausibility_PartPaymentNotForBillingOneTimeInPart As String
		Get
			' The 50 percent named in the Description is only part of the text. No value in this
			' class holds or computes that share.
			Return _msg_MainAgreement_Plausibility_PartPaymentNotForBillingOneTimeInPart
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_Plausibility_PartPaymentNotForBillingOneTimeInPart = value
		End Set
	End Property

	<Category("PaymentPractice"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Plausibilitätsprüfung - Keine Position eingetragen' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_Plausibility_NoPosition As String
		Get
			' Like every msg_ member, this one uses a backing field named with a leading
			' underscore instead of the _Private suffix of the list view and tab captions.
			Return _msg_MainAgreement_Plausibility_NoPosition
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_Plausibility_NoPosition = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Veränderung der Objektdaten - Weitergabe an Belege' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_ObjectDataChanged As String
		Get
			Return _msg_MainAgreement_ObjectDataChanged
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_ObjectDataChanged = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Veränderung der Zahlung-Art - Weitergabe an Belege' ein.
Platzhalter #return# - für Umbruch")>
	Public Overridable Property msg_MainAgreement_PaymentPracticeDataChanged As String
		Get
			' Although PaymentPractice is in its name, this member carries the Main_Agreement
			' Category. It therefore does not appear in the PaymentPractice group of the grid.
			Return _msg_MainAgreement_PaymentPracticeDataChanged
		End Get
		Set(ByVal value As String)
			_msg_MainAgreement_PaymentPracticeDataChanged = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Setze Start-Datum' ein.
Platzhalter #return# - für Umbruch
#AnzVerträge# - für Anzahl der Verträge")>
	Public Overridable Property msg_MainAgreementSetStartDate As String
		Get
			' #AnzVerträge# includes an umlaut. That exact spelling is part of the token and must
			' be kept in every translation of this text and of the quit-date text below.
			Return _msg_MainAgreementSetStartDate
		End Get
		Set(ByVal value As String)
			_msg_MainAgreementSetStartDate = value
		End Set
	End Property

	<Category("Main_Agreement"),
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
 Description("Hier geben Sie die Nachricht für 'Stammsatz-Vertrag - Setze Kündigungs-Datum' ein.
Platzhalter #return# - für Umbruch
#AnzVerträge# - für Anzahl der Verträge")>
	Public Overridable Property msg_MainAgreementSetQuitDate As String
		Get
			Return _msg_MainAgreementSetQuitDate
		End Get
		Set(ByVal value As String)
			' The quit-date text is stored independently of the start-date text, even though both
			' carry the same count token. Changing one does not update the other.
			_msg_MainAgreementSetQuitDate = value
		End Set
	End Property

	''' <summary>
	''' This caption and the one below are ToolTip texts of context menu entries. They have no
	''' DesignerSerializationVisibility attribute, so the default visibility applies.
	''' </summary>
	<Category("Main_Agreement"),
 Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Stammsatz-Vertrag - Umzug-Abfrage' an.")>
	Public Overridable Property ContextMenu_MainAgreementMove() As String
		Get
			' The context menu captions use the leading-underscore field naming of the msg_
			' members, not the _Private suffix of the other plain String captions.
			Return _ContextMenu_MainAgreementMove
		End Get
		Set(value As String)
			_ContextMenu_MainAgreementMove = value
		End Set
	End Property

	<Category("Main_Agreement"),
 Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Stammsatz-Vertrag - Vertragslaufzeit manuell verlängern' an.")>
	Public Overridable Property ContextMenu_ExtendAgreementPeriodManually() As String
		Get
			Return _ContextMenu_ExtendAgreementPeriodManually
		End Get
		Set(value As String)
			' The ToolTip text is stored unchanged. An empty string is kept as empty and does not
			' fall back to the message text of the same name.
			_ContextMenu_ExtendAgreementPeriodManually = value
		End Set
	End Property


#End Region


#Region "        Proofroom - BankConnection"

	''' <summary>
	''' Main_BankConnection is a third Category in this class, after Main_Agreement and
	''' PaymentPractice. The bank labels therefore form their own group in the property grid.
	''' </summary>
	<Category("Main_BankConnection"),
	DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
	Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Bankverbindung - Land' ein.")>
	Public Overridable Property lbl_Main_BankConnection_State As Text
		Get
			Return _lbl_Main_BankConnection_State
		End Get
		Set(ByVal value As Text)
			' Unlike the bank name and bank code setters below, this setter accepts Nothing. Code
			' reading this label therefore cannot assume it holds an instance.
			_lbl_Main_BankConnection_State = value
		End Set
	End Property

	<Category("Main_BankConnection"),
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
	 Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Name der Bank' ein.")>
	Public Overridable Property lbl_Main_BankConnection_BankName As Text
		Get
			' With the filter in the setter, assigning instance t1 and then Nothing leaves t1
			' here. Doing the same on the State label returns Nothing.
			Return _lbl_Main_BankConnection_BankName
		End Get
		Set(ByVal value As Text)
			' Nothing is ignored here, so assigning Nothing keeps the previous Text. The State
			' label setter above has no such check and stores Nothing as given.
			If value IsNot Nothing Then _lbl_Main_BankConnection_BankName = value
		End Set
	End Property

	<Category("Main_BankConnection"),
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
	 Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Bankleitzahl' ein.")>
	Public Overridable Property lbl_Main_BankConnection_BankCodeNumber As Text
		Get
			' Assigning Nothing can never replace a value here. The only way to change this label
			' through the property is to assign another non-Nothing Text.
			Return _lbl_Main_BankConnection_BankCodeNumber
		End Get
		Set(ByVal value As Text)
			' Same rule as the bank name label: a Nothing value leaves the current Text in place
			' instead of clearing it.
			If value IsNot Nothing Then _lbl_Main_BankConnection_BankCodeNumber = value
		End Set
	End Property


#End Region

End Class
