Imports System.ComponentModel
Imports JalraTor.MainCollection

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

	''' <summary>
	''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno-Bemerkung' an.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno-Bemerkung' an.")>
	Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsCancelationComment_1Normal As String
		Get
			' The text comes straight from the backing field. Nothing is returned if no value
			' was ever assigned.
			Return ListViewHeadline_MainDocument_OutgoingPaymentsCancelationComment_1Normal_Private
		End Get
		Set(value As String)
			' Unlike the Text properties of this class, the String properties have no null
			' check. Nothing is stored and returned as it is, so callers must allow for a
			' missing text.
			ListViewHeadline_MainDocument_OutgoingPaymentsCancelationComment_1Normal_Private = value
		End Set
	End Property


	''' <summary>
	''' Hier geben Sie die Nachricht einer Message-Box für das Löschen von Zahlungsausgängen ein.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen von Zahlungsausgängen ein.")>
	Public Overridable Property Message_MainDocumentOutgoingPaymentsDelete As String
		Get
			' The property is Overridable, so a derived options class can supply the text from
			' somewhere other than this backing field.
			Return Message_MainDocumentOutgoingPaymentsDelete_Private
		End Get
		Set(value As String)
			' Nothing is stored without a check, the same as for every String property here.
			Message_MainDocumentOutgoingPaymentsDelete_Private = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Nachricht einer Message-Box für das Löschen von Zahlungsausgängen ein.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen von Zahlungsausgängen ein.")>
	Public Overridable Property Message_MainDocumentOutgoingPaymentsOKWarning As String
		Get
			Return Message_MainDocumentOutgoingPaymentsOKWarning_Private
		End Get
		Set(value As String)
			' Nothing is stored without a check, the same as for every String property here.
			Message_MainDocumentOutgoingPaymentsOKWarning_Private = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Nachricht einer Message für die Zurücksetzung der Zahlungsausgänge aufgrund von Fehlern.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Nachricht einer Message für die Zurücksetzung der Zahlungsausgänge aufgrund von Fehlern.")>
	Public Overridable Property Message_MainDocumentControlOutgoingPaymentsError As String
		Get
			Return Message_MainDocumentControlOutgoingPaymentsError_Private
		End Get
		Set(value As String)
			' Nothing is stored without a check. The message is meant for resetting outgoing
			' payments after errors, so an empty text leaves that case without an explanation.
			Message_MainDocumentControlOutgoingPaymentsError_Private = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Nachricht einer Message für den Abbruch der automatische Buchung der Zahlungsausgänge ein.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Nachricht einer Message für den Abbruch der automatische Buchung der Zahlungsausgänge ein.")>
	Public Overridable Property Message_MainDocumentControlOutgoingPaymentsCancel As String
		Get
			Return Message_MainDocumentControlOutgoingPaymentsCancel_Private
		End Get
		Set(value As String)
			' Nothing is stored without a check, the same as for every String property here.
			Message_MainDocumentControlOutgoingPaymentsCancel_Private = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Nachricht einer Message für das Speichern der Zahlungsausgänge ein.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Nachricht einer Message für das Speichern der Zahlungsausgänge ein.")>
	Public Overridable Property Message_MainDocumentControlOutgoingPaymentsOK As String
		Get
			Return Message_MainDocumentControlOutgoingPaymentsOK_Private
		End Get
		Set(value As String)
			' Nothing is stored without a check, the same as for every String property here.
			Message_MainDocumentControlOutgoingPaymentsOK_Private = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Nachricht einer Message für das Negative buchen von Zahlungsausgängen in dem Zeitraum ein.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Nachricht einer Message für das Negative buchen von Zahlungsausgängen in dem Zeitraum ein.")>
	Public Overridable Property Message_MainDocumentControlOutgoingPaymentsNoBill As String
		Get
			Return Message_MainDocumentControlOutgoingPaymentsNoBill_Private
		End Get
		Set(value As String)
			' Nothing is stored without a check, the same as for every String property here.
			Message_MainDocumentControlOutgoingPaymentsNoBill_Private = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Nachricht einer Message für das Bearbeiten der automatischen Verbuchung von Zahlungsausgängen ein.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Nachricht einer Message für das Bearbeiten der automatischen Verbuchung von Zahlungsausgängen ein.")>
	Public Overridable Property Message_MainDocumentControlOutgoingPaymentsShowStep As String
		Get
			Return Message_MainDocumentControlOutgoingPaymentsShowStep_Private
		End Get
		Set(value As String)
			' Nothing is stored without a check, the same as for every String property here.
			Message_MainDocumentControlOutgoingPaymentsShowStep_Private = value
		End Set
	End Property


	''' <summary>
	''' Hier geben Sie die Nachricht einer Message für das Bearbeiten der automatischen Verbuchung von Zahlungsausgängen ein.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Nachricht einer Message für das Bearbeiten der automatischen Verbuchung von Zahlungsausgängen ein.")>
	Public Overridable Property Message_MainDocumentControlOutgoingPaymentsInfo As String
		Get
			Return Message_MainDocumentControlOutgoingPaymentsInfo_Private
		End Get
		Set(value As String)
			' Nothing is stored without a check, the same as for every String property here.
			Message_MainDocumentControlOutgoingPaymentsInfo_Private = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Nachricht einer Message für das Bearbeiten der automatischen Verbuchung von vorgemerkten Zahlungsausgängen ein.
	''' #return# = Zeilenumbruch | #ds# = Anzahl der vogemerkten Zahlungen
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Nachricht einer Message für das Bearbeiten der automatischen Verbuchung von vorgemerkten Zahlungsausgängen ein." & vbNewLine &
				"#return# = Zeilenumbruch | #ds# = Anzahl der vogemerkten Zahlungen")>
	Public Overridable Property Message_MainDocumentControlOutgoingPaymentsReserveInfo As String
		Get
			' The text is returned with its #return# and #ds# tokens still in it, so the
			' tokens must be replaced before the message is shown.
			Return Message_MainDocumentControlOutgoingPaymentsReserveInfo_Private
		End Get
		Set(value As String)
			' The Description tells editors that #return# marks a line break and #ds# the
			' number of reserved payments. A translated text should keep both tokens spelled
			' exactly like that, or the message loses its break or its count.
			Message_MainDocumentControlOutgoingPaymentsReserveInfo_Private = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Message an, dass die Datei: DTAUS0 bereits existiert und können abfragen ob diese Datei überschrieben werden soll. (#return# für Umbruch)
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Message an, dass die Datei: DTAUS0 bereits existiert und können abfragen ob diese Datei überschrieben werden soll. (#return# für Umbruch)")>
	Public Overridable Property Message_MainDocumentControlOutgoingPaymentsExistDTAUS0 As String
		Get
			Return Message_MainDocumentControlOutgoingPaymentsExistDTAUS0_Private
		End Get
		Set(value As String)
			' According to the Description, #return# marks a line break in this message.
			' Translations should keep the token unchanged.
			Message_MainDocumentControlOutgoingPaymentsExistDTAUS0_Private = value
		End Set
	End Property


	''' <summary>
	''' Hier geben Sie die Message an, dass der angegebene Pfad nicht mehr existiert oder das Gerät worauf gespeichert werden soll nicht bereit ist. (#return# für Umbruch)
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Message an, dass der angegebene Pfad nicht mehr existiert oder das Gerät worauf gespeichert werden soll nicht bereit ist. (#return# für Umbruch)")>
	Public Overridable Property Message_MainDocumentControlOutgoingPaymentsPathNotExist As String
		Get
			Return Message_MainDocumentControlOutgoingPaymentsPathNotExist_Private
		End Get
		Set(value As String)
			' According to the Description, #return# marks a line break in this message.
			' Translations should keep the token unchanged.
			Message_MainDocumentControlOutgoingPaymentsPathNotExist_Private = value
		End Set
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommentar für Zahlungsausgang bei maschineller Buchung (DTAUS)' an.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommentar für Zahlungsausgang bei maschineller Buchung (DTAUS)' an.")>
	Public Overridable Property Description_MainDocumentOutgoingPaymentsCommentMachineProcessing_1Normal As String

	''' <summary>
	''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommentar für Zahlungsausgang bei maschineller Buchung - Anzahl der Buchungen' an.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommentar für Zahlungsausgang bei maschineller Buchung - Anzahl der Buchungen' an.")>
	Public Overridable Property Description_MainDocumentOutgoingPaymentsCommentAutomaticPostingCount_1Normal As String

	''' <summary>
	''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommentar für Zahlungsausgang bei maschineller Buchung - Summe der Buchungen' an.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommentar für Zahlungsausgang bei maschineller Buchung - Summe der Buchungen' an.")>
	Public Overridable Property Description_MainDocumentOutgoingPaymentsCommentAutomaticPostingSum_1Normal As String

	''' <summary>
	''' Hier geben Sie die Beschriftung für das Import-Formular im Bereich 'Automatische Buchung von Zahlungsausgängen' an.
	''' </summary>
	<Category("Main_Document"),
	Description("Hier geben Sie die Beschriftung für das Import-Formular im Bereich 'Automatische Buchung von Zahlungsausgängen' an.")>
	Public Overridable Property Form_ControlOutgoingPayments_1Normal As String
		Get
			Return Form_ControlOutgoingPayments_1Normal_Private
		End Get
		Set(value As String)
			' Nothing is stored without a check. This text is the caption of the import form
			' for automatic booking of outgoing payments.
			Form_ControlOutgoingPayments_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung für die Schaltfläche 'Zusatz-Info' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Zusatz-Info' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Main_Licence_AdditionalInfo As TextType


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Gesellschafts-Art' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Gesellschafts-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_CorporationForm As Text
		Get
			' This returns the stored reference itself, not a copy. Text must be a reference
			' type because the setter compares it with IsNot Nothing. Changes made through the
			' returned object therefore change this label.
			' DesignerSerializationVisibility.Content relies on that, because the members of
			' this object are written and read back in place.
			Return _lbl_Main_Licence_AdditionalInfo_CorporationForm
		End Get
		Set(value As Text)
			' A Nothing assignment is dropped and the Text object already held stays in place.
			' So once a Text has been stored, this property never goes back to Nothing, and a
			' loader or editor that passes Nothing cannot wipe the label.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_CorporationForm = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Inhaber / Geschäftsführer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Inhaber / Geschäftsführer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_Owner1 As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_Owner1
		End Get
		Set(value As Text)
			' As with the other Text setters, Nothing is ignored and the previous first-owner
			' label object stays.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_Owner1 = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Inhaber / Geschäftsführer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Inhaber / Geschäftsführer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_Owner2 As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_Owner2
		End Get
		Set(value As Text)
			' As with the other Text setters, Nothing is ignored and the previous second-owner
			' label object stays.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_Owner2 = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Register-Gericht' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Register-Gericht' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_RegisterJustice As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_RegisterJustice
		End Get
		Set(value As Text)
			' Nothing is ignored, so the register-court label keeps its current Text object.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_RegisterJustice = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Register-Nummer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Register-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_RegisterNumber As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_RegisterNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the register-number label keeps its current Text object.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_RegisterNumber = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Umsatzsteuer Id.-Nr.' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Umsatzsteuer Id.-Nr.' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_SalesTaxIdentificationNumber As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_SalesTaxIdentificationNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the sales tax id label keeps its current Text object.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_SalesTaxIdentificationNumber = value
		End Set
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Steuer-Nummer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Steuer-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_TaxNumber As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_TaxNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the tax number label keeps its current Text object.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_TaxNumber = value
		End Set
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Gläubiger-Identifikationsnummer für SEPA' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Gläubiger-Identifikationsnummer für SEPA' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_CreditorIdentNumber As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_CreditorIdentNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the SEPA creditor id label keeps its current Text object.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_CreditorIdentNumber = value
		End Set
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung - Mandanten-Nummer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung - Mandanten-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_ClientNumber As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_ClientNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the client number label keeps its current Text object.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_ClientNumber = value
		End Set
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung Berater-Nummer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung Berater-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_AdviserNumber As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_AdviserNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the adviser number label keeps its current Text object.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_AdviserNumber = value
		End Set
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung -Länge der Konten' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung -Länge der Konten' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_AccountLength As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_AccountLength
		End Get
		Set(value As Text)
			' Nothing is ignored, so the account length label keeps its current Text object.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_AccountLength = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - FiBu - Versteuerung-Art' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - FiBu - Versteuerung-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_TaxationType As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Anzahl der Mitarbeiter' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Zusatzinformation - Anzahl der Mitarbeiter' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_CountUser As Text
		Get
			Return _lbl_Main_Licence_AdditionalInfo_CountUser
		End Get
		Set(value As Text)
			' Nothing is ignored, so the employee count label keeps its current Text object.
			If value IsNot Nothing Then _lbl_Main_Licence_AdditionalInfo_CountUser = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - Überschrift' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_CreditCard_Headline As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - Freigabe für EOS' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - Freigabe für EOS' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_CreditCard_EOS As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - EOS Händler-ID' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - EOS Händler-ID' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_CreditCard_EOS_Id As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - EOS Händler-Code' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Labels für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - EOS Händler-Code' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Licence_AdditionalInfo_CreditCard_EOS_Code As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Gesellschaft-Art' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Gesellschaft-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_CorporationForm As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_CorporationForm
		End Get
		Set(value As Text)
			' The text field captions follow the same rule as the labels: a Nothing assignment
			' leaves the stored Text object unchanged.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_CorporationForm = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - 1. Inhaber/Geschäftsführer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - 1. Inhaber/Geschäftsführer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_Owner1 As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_Owner1
		End Get
		Set(value As Text)
			' Nothing is ignored, so the first owner text field keeps its current Text object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_Owner1 = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - 2. Inhaber/Geschäftsführer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - 2. Inhaber/Geschäftsführer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_Owner2 As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_Owner2
		End Get
		Set(value As Text)
			' Nothing is ignored, so the second owner text field keeps its current Text
			' object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_Owner2 = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Register-Gericht' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Register-Gericht' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_RegisterJustice As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_RegisterJustice
		End Get
		Set(value As Text)
			' Nothing is ignored, so the register-court text field keeps its current Text
			' object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_RegisterJustice = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Register-Nummer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Register-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_RegisterNumber As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_RegisterNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the register-number text field keeps its current Text
			' object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_RegisterNumber = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Umsatz-Steuer-Id.-Nummer (U.St.Id.Nr.)' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Umsatz-Steuer-Id.-Nummer (U.St.Id.Nr.)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_SalesTaxIdentificationNumber As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_SalesTaxIdentificationNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the sales tax id text field keeps its current Text
			' object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_SalesTaxIdentificationNumber = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Steuernummer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Steuernummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_TaxNumber As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_TaxNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the tax number text field keeps its current Text object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_TaxNumber = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Gläubiger Identifikationsnummer für SEPA' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Gläubiger Identifikationsnummer für SEPA' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_CreditorIdentNumber As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_CreditorIdentNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the SEPA creditor id text field keeps its current Text
			' object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_CreditorIdentNumber = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung Mandant-Nummer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung Mandant-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_ClientNumber As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_ClientNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the client number text field keeps its current Text
			' object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_ClientNumber = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung Berater-Nummer' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung Berater-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_AdviserNumber As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_AdviserNumber
		End Get
		Set(value As Text)
			' Nothing is ignored, so the adviser number text field keeps its current Text
			' object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_AdviserNumber = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung -Länge der Konten' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Finanzbuchhaltung -Länge der Konten' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_AccountLength As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_AccountLength
		End Get
		Set(value As Text)
			' Nothing is ignored, so the account length text field keeps its current Text
			' object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_AccountLength = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Anzahl der Mitarbeiter' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Zusatzinformation - Anzahl der Mitarbeiter' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_CountUser As Text
		Get
			Return _txt_Main_Licence_AdditionalInfo_CountUser
		End Get
		Set(value As Text)
			' Nothing is ignored, so the employee count text field keeps its current Text
			' object.
			If value IsNot Nothing Then _txt_Main_Licence_AdditionalInfo_CountUser = value
		End Set
	End Property

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - EOS Händler-ID' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - EOS Händler-ID' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_CreditCard_EOS_Id As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - EOS Händler-Code' ein.
	''' </summary>
	<Category("Main_Licence_AdditionalInfo"),
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Lizenz - Zusatzinfo - Kreditkartenabrechnung für Shop - EOS Händler-Code' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Licence_AdditionalInfo_CreditCard_EOS_Code As Text

End Class
