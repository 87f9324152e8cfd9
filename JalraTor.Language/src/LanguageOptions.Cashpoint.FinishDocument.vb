' Holds caption texts for the cashpoint dialogs as read-write string properties: a no-licence
' message box, the payment-type choice, credit completion, the payment completion screen, a
' first-loading progress list and an accounting-account dialog. Each property only reads or writes
' its own private backing field, so no property depends on another and they can be set in any
' order. Every property carries Category "Cashpoint", so a PropertyGrid lists them under one group
' whatever #Region they sit in, and it shows the Description text as help. Each property is
' Overridable, so a derived class can replace it; an override that never calls MyBase leaves that
' backing field unused.
Partial Public Class LanguageOptions : Implements iLanguage_KanBan


#Region "Cashpoint"

#Region "NoLicenceMsgBox"

	''' <summary>
	''' Headline of the no-licence message box. The getter returns exactly what the setter last
	''' stored, with no trimming, no fallback text and no check for Nothing or an empty string.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'NoLicenceMsgBox' an.")>
	Public Overridable Property Cashpoint_NoLicenceMsgBox_Headline() As String
		Get
			' Returns the field directly and substitutes no lazy default, so callers see the
			' field's initial value until the setter first runs.
			Return Me._Cashpoint_NoLicenceMsgBox_Headline
		End Get
		Set(ByVal value As String)
			' Assignment replaces the stored reference. String is immutable, so nothing the caller
			' later does with its own variable can change the caption held here.
			Me._Cashpoint_NoLicenceMsgBox_Headline = value
		End Set
	End Property

	''' <summary>
	''' OK caption of the no-licence box. It has its own field apart from the FinishDocument,
	''' FinishDocumentCredit, ExternEC and FiBuAccount OK captions, so each dialog's OK can be
	''' worded differently.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'NoLicenceMsgBox' an.")>
	Public Overridable Property Cashpoint_NoLicenceMsgBox_OK() As String
		Get
			Return Me._Cashpoint_NoLicenceMsgBox_OK
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_NoLicenceMsgBox_OK = value
		End Set
	End Property

	''' <summary>
	''' Body text of the no-licence box. This class only holds the text; nothing here decides when
	''' the box is shown.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Lizenz' für 'NoLicenceMsgBox' an.")>
	Public Overridable Property Cashpoint_NoLicenceMsgBox_InfoText() As String
		Get
			Return Me._Cashpoint_NoLicenceMsgBox_InfoText
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_NoLicenceMsgBox_InfoText = value
		End Set
	End Property

#End Region

#Region "FinishDocument"

	''' <summary>
	''' Headline of the payment-type choice. The #Region split changes only editor folding, because
	''' the Category value, not the region, sets the PropertyGrid group.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_PaymentType_Headline() As String
		Get
			Return Me._Cashpoint_FinishDocument_PaymentType_Headline
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_PaymentType_Headline = value
		End Set
	End Property

	''' <summary>
	''' Caption of the cash payment button. Setting it to Nothing stores Nothing, so any display
	''' code reading it must handle a missing value.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Barzahlung' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_PaymentType_Cash() As String
		Get
			Return Me._Cashpoint_FinishDocument_PaymentType_Cash
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_PaymentType_Cash = value
		End Set
	End Property

	''' <summary>
	''' Card payment button caption. ECExtern carries the same Description text, so in a
	''' PropertyGrid the two are told apart only by their property names.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Kartenzahlung' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_PaymentType_EC() As String
		Get
			Return Me._Cashpoint_FinishDocument_PaymentType_EC
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_PaymentType_EC = value
		End Set
	End Property

	''' <summary>
	''' Caption of the combined cash-and-card button for the terminal flow. It is stored apart from
	''' ECExternCash, so the terminal and external variants can carry different wording.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Bar- und Kartezahlung (Terminal)' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_PaymentType_ECCash() As String
		Get
			Return Me._Cashpoint_FinishDocument_PaymentType_ECCash
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_PaymentType_ECCash = value
		End Set
	End Property

	''' <summary>
	''' Caption of the card button for the external variant. Its field is independent of the EC
	''' caption above, so changing one leaves the other unchanged.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Kartenzahlung' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_PaymentType_ECExtern() As String
		Get
			Return Me._Cashpoint_FinishDocument_PaymentType_ECExtern
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_PaymentType_ECExtern = value
		End Set
	End Property

	''' <summary>
	''' Combined cash-and-card caption for the external variant, the counterpart of ECCash. Both
	''' fields must be filled if both buttons are to show text.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Bar- und Kartenzahlung (Extern)' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_PaymentType_ECExternCash() As String
		Get
			Return Me._Cashpoint_FinishDocument_PaymentType_ECExternCash
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_PaymentType_ECExternCash = value
		End Set
	End Property

	''' <summary>
	''' Cancel caption of the payment-type choice. It is separate from
	''' Cashpoint_FinishDocument_Cancel, which has its own field, so setting one does not affect the
	''' other.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_PaymentType_Cancel() As String
		Get
			Return Me._Cashpoint_FinishDocument_PaymentType_Cancel
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_PaymentType_Cancel = value
		End Set
	End Property

#End Region

#Region "FinishDocument_Credit"

	''' <summary>
	''' Credit headline. Properties in this region use the prefix FinishDocumentCredit with no
	''' underscore, unlike the region label, so code that addresses them by name must use the
	''' declared spelling.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FinishDocument_Credit' an.")>
	Public Overridable Property Cashpoint_FinishDocumentCredit_Headline() As String
		Get
			Return Me._Cashpoint_FinishDocumentCredit_Headline
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocumentCredit_Headline = value
		End Set
	End Property

	''' <summary>
	''' OK caption of the credit dialog. It is held apart from every other OK caption in this class.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'FinishDocument_Credit' an.")>
	Public Overridable Property Cashpoint_FinishDocumentCredit_OK() As String
		Get
			Return Me._Cashpoint_FinishDocumentCredit_OK
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocumentCredit_OK = value
		End Set
	End Property

	''' <summary>
	''' Cancel caption of the credit dialog. It is independent of the two FinishDocument cancel
	''' captions.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'FinishDocument_Credit' an.")>
	Public Overridable Property Cashpoint_FinishDocumentCredit_Cancel() As String
		Get
			Return Me._Cashpoint_FinishDocumentCredit_Cancel
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocumentCredit_Cancel = value
		End Set
	End Property

	''' <summary>
	''' Label caption over the credit part of the credit dialog. Like its neighbours it is plain
	''' text with no formatting placeholders that the code fills in.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Gutschrift' für 'FinishDocumentCredit' an.")>
	Public Overridable Property Cashpoint_FinishDocumentCredit_HeaderCredit() As String
		Get
			Return Me._Cashpoint_FinishDocumentCredit_HeaderCredit
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocumentCredit_HeaderCredit = value
		End Set
	End Property

	''' <summary>
	''' Label caption over the source-document part. Only the label text lives here; no document
	''' data is stored in this class.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Orginal-Beleg' für 'FinishDocumentCredit' an.")>
	Public Overridable Property Cashpoint_FinishDocumentCredit_HeaderSource() As String
		Get
			Return Me._Cashpoint_FinishDocumentCredit_HeaderSource
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocumentCredit_HeaderSource = value
		End Set
	End Property

	''' <summary>
	''' Caption beside the source document number. The number itself is not held in this class, only
	''' the words shown next to it.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Orginal-Belegnummer' für 'FinishDocumentCredit' an.")>
	Public Overridable Property Cashpoint_FinishDocumentCredit_SourceDocumentNumber() As String
		Get
			Return Me._Cashpoint_FinishDocumentCredit_SourceDocumentNumber
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocumentCredit_SourceDocumentNumber = value
		End Set
	End Property

	''' <summary>
	''' Caption of the search button for the source document. It is a plain string with no key
	''' binding or command attached here.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Button-Feld 'Suchen' für 'FinishDocumentCredit' an.")>
	Public Overridable Property Cashpoint_FinishDocumentCredit_SourceDocumentSearch() As String
		Get
			Return Me._Cashpoint_FinishDocumentCredit_SourceDocumentSearch
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocumentCredit_SourceDocumentSearch = value
		End Set
	End Property

	''' <summary>
	''' Label caption for the source document total. It stays unchanged when the total changes,
	''' because no amount is stored alongside it.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Total' für 'FinishDocumentCredit' an.")>
	Public Overridable Property Cashpoint_FinishDocumentCredit_SourceDocumentSumTotal() As String
		Get
			Return Me._Cashpoint_FinishDocumentCredit_SourceDocumentSumTotal
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocumentCredit_SourceDocumentSumTotal = value
		End Set
	End Property


	''' <summary>
	''' Net label in the credit dialog. It is distinct from
	''' Cashpoint_FinishDocument_SumAfterAllowance, so the two screens can word the net sum
	''' differently.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Netto' für 'FinishDocumentCredit' an.")>
	Public Overridable Property Cashpoint_FinishDocumentCredit_SumAfterAllowance() As String
		Get
			Return Me._Cashpoint_FinishDocumentCredit_SumAfterAllowance
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocumentCredit_SumAfterAllowance = value
		End Set
	End Property

#End Region

#Region "FinishDocument"

	''' <summary>
	''' Headline of the payment completion screen. This second FinishDocument region continues the
	''' same Cashpoint_FinishDocument_ prefix and shares the "Cashpoint" category with everything
	''' else.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_Headline() As String
		Get
			Return Me._Cashpoint_FinishDocument_Headline
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_Headline = value
		End Set
	End Property

	''' <summary>
	''' Caption of the control that switches money buttons. Its Description text matches that of the
	''' Cancel caption, so in a PropertyGrid only the property name separates them.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_SwitchMoneyButtons() As String
		Get
			Return Me._Cashpoint_FinishDocument_SwitchMoneyButtons
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_SwitchMoneyButtons = value
		End Set
	End Property

	''' <summary>
	''' Caption of the exact-amount button. Only the label is stored here; no amount logic is
	''' attached to it.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Passend' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_ExactSum() As String
		Get
			Return Me._Cashpoint_FinishDocument_ExactSum
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_ExactSum = value
		End Set
	End Property

	''' <summary>
	''' OK caption of the payment completion screen. It is independent of the ExternEC_OK caption
	''' used in the external card step.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_OK() As String
		Get
			Return Me._Cashpoint_FinishDocument_OK
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_OK = value
		End Set
	End Property

	''' <summary>
	''' Cancel caption of the payment completion screen. It has its own field, separate from
	''' PaymentType_Cancel and ExternEC_Cancel.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_Cancel() As String
		Get
			Return Me._Cashpoint_FinishDocument_Cancel
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_Cancel = value
		End Set
	End Property


	''' <summary>
	''' Label for the sum before allowance. This and the next two properties share one Description
	''' text, so a PropertyGrid distinguishes them only by name.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Server' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_SumBeforeAllowance() As String
		Get
			' Plain field read. No sum is computed here, even though the name refers to a sum; the
			' property returns label text only.
			Return Me._Cashpoint_FinishDocument_SumBeforeAllowance
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_SumBeforeAllowance = value
		End Set
	End Property

	''' <summary>
	''' Label for the sum before bonus. Its storage is independent of SumBeforeAllowance, so either
	''' can be changed alone.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Server' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_SumBeforeBonus() As String
		Get
			Return Me._Cashpoint_FinishDocument_SumBeforeBonus
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_SumBeforeBonus = value
		End Set
	End Property

	''' <summary>
	''' Label for the bonus amount. Like every caption here it carries no numeric value.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Server' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_SumBonus() As String
		Get
			Return Me._Cashpoint_FinishDocument_SumBonus
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_SumBonus = value
		End Set
	End Property

	''' <summary>
	''' Label for the allowance line. This class does not link it to SumBeforeAllowance or
	''' SumAfterAllowance; each caption is set on its own.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Rabatt' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_Allowance() As String
		Get
			Return Me._Cashpoint_FinishDocument_Allowance
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_Allowance = value
		End Set
	End Property

	''' <summary>
	''' Net label of the payment completion screen, the counterpart of
	''' Cashpoint_FinishDocumentCredit_SumAfterAllowance in the credit dialog.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Netto' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_SumAfterAllowance() As String
		Get
			Return Me._Cashpoint_FinishDocument_SumAfterAllowance
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_SumAfterAllowance = value
		End Set
	End Property

	''' <summary>
	''' Label for the amount handed over. Only the wording is stored; the entered amount is held
	''' elsewhere.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Gegeben' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_Given() As String
		Get
			Return Me._Cashpoint_FinishDocument_Given
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_Given = value
		End Set
	End Property

	''' <summary>
	''' Label for the change due. It is a plain caption with no format string, so any amount has to
	''' be shown in a separate control or joined by the caller.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Rückgeld' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_Change() As String
		Get
			Return Me._Cashpoint_FinishDocument_Change
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_Change = value
		End Set
	End Property

	''' <summary>
	''' Label for the remaining coupon balance. The value stays whatever was last assigned, even
	''' when no coupon is involved.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Restguthaben' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_RestCoupon() As String
		Get
			Return Me._Cashpoint_FinishDocument_RestCoupon
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_RestCoupon = value
		End Set
	End Property

	''' <summary>
	''' Caption for redeeming a foreign coupon. It shares its Description with UseCoupon, so the
	''' property name is the only way to tell them apart when editing.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Gutschein einlösen' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_UseForeignCoupon() As String
		Get
			Return Me._Cashpoint_FinishDocument_UseForeignCoupon
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_UseForeignCoupon = value
		End Set
	End Property

	''' <summary>
	''' Caption for redeeming a coupon. Its field is independent of UseForeignCoupon and
	''' RemoveCoupon.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Gutschein einlösen' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_UseCoupon() As String
		Get
			Return Me._Cashpoint_FinishDocument_UseCoupon
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_UseCoupon = value
		End Set
	End Property

	''' <summary>
	''' Caption for not redeeming a coupon, the opposite choice to UseCoupon. The two are stored
	''' separately, and nothing here keeps their wording consistent.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Gutschein nicht einlösen' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_RemoveCoupon() As String
		Get
			Return Me._Cashpoint_FinishDocument_RemoveCoupon
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_RemoveCoupon = value
		End Set
	End Property

	''' <summary>
	''' Text shown when the amount given is below the document sum. The comparison is not made here;
	''' this property only supplies the message text.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Summe < Belegsumme' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_GivenLessThanSum() As String
		Get
			Return Me._Cashpoint_FinishDocument_GivenLessThanSum
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_GivenLessThanSum = value
		End Set
	End Property

	''' <summary>
	''' Message text telling the user that action is needed on the terminal. The external variant
	''' below carries the same Description, and only the name tells them apart.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Inhalt des Label-Feld 'EC Terminal Aktion nötig' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_ActionOnTerminalRequired() As String
		Get
			Return Me._Cashpoint_FinishDocument_ActionOnTerminalRequired
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_ActionOnTerminalRequired = value
		End Set
	End Property

	''' <summary>
	''' Message text for action needed in the external terminal flow. It is stored apart from the
	''' terminal text, so each flow can carry its own wording.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Inhalt des Label-Feld 'EC Terminal Aktion nötig' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_ActionOnExternTerminalRequired() As String
		Get
			Return Me._Cashpoint_FinishDocument_ActionOnExternTerminalRequired
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_ActionOnExternTerminalRequired = value
		End Set
	End Property

	''' <summary>
	''' OK caption for the external card step. It has its own field, apart from
	''' Cashpoint_FinishDocument_OK.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_ExternEC_OK() As String
		Get
			Return Me._Cashpoint_FinishDocument_ExternEC_OK
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_ExternEC_OK = value
		End Set
	End Property

	''' <summary>
	''' Cancel caption for the external card step. Changing it leaves the other cancel captions
	''' unchanged.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_ExternEC_Cancel() As String
		Get
			Return Me._Cashpoint_FinishDocument_ExternEC_Cancel
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_ExternEC_Cancel = value
		End Set
	End Property

	''' <summary>
	''' Message text for a failed or aborted terminal payment. Only the text lives here; nothing in
	''' this class detects the failure.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Inhalt des Label-Feld 'Zahlung fehlgeschlagen' für 'FinishDocument' an.")>
	Public Overridable Property Cashpoint_FinishDocument_TerminalPaymentAborted() As String
		Get
			Return Me._Cashpoint_FinishDocument_TerminalPaymentAborted
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FinishDocument_TerminalPaymentAborted = value
		End Set
	End Property


#End Region

#Region "FirstLoadingInfo"

	''' <summary>
	''' Headline of the first-loading progress display. The numbered step properties below are
	''' independent captions, and the numbers in their names set no order or count in this code.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Headline() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Headline
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Headline = value
		End Set
	End Property

	''' <summary>
	''' Caption for the connecting step. All step properties share the same Description text, so the
	''' name is the only way to tell them apart in a PropertyGrid.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step1_Connecting() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step1_Connecting
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step1_Connecting = value
		End Set
	End Property

	''' <summary>
	''' Caption for the database constants step. Like every step caption it is plain text with no
	''' progress value attached.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step2_Constant_Database() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step2_Constant_Database
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step2_Constant_Database = value
		End Set
	End Property

	''' <summary>
	''' Caption for the program constants step. It is independent of the neighbouring step captions.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step3_Constant_Programm() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step3_Constant_Programm
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step3_Constant_Programm = value
		End Set
	End Property

	''' <summary>
	''' Caption for the computer constants step. It is plain stored text.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step4_Constant_Computer() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step4_Constant_Computer
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step4_Constant_Computer = value
		End Set
	End Property

	''' <summary>
	''' Caption for the language constants step. The property only holds text; this class does not
	''' load language data.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step5_Constant_Language() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step5_Constant_Language
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step5_Constant_Language = value
		End Set
	End Property

	''' <summary>
	''' Caption for the default-values step. It is stored in its own field like every other caption
	''' here.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step6_Default() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step6_Default
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step6_Default = value
		End Set
	End Property


	''' <summary>
	''' Caption for the agents step. Renaming the property would change the name a PropertyGrid
	''' shows and any code that refers to it.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step7_Agents() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step7_Agents
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step7_Agents = value
		End Set
	End Property

	''' <summary>
	''' Caption for the user step. It is independent of the other step captions.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step8_User() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step8_User
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step8_User = value
		End Set
	End Property

	''' <summary>
	''' Caption for the material group step. It is plain text with no data link.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step9_MaterialGroup() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step9_MaterialGroup
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step9_MaterialGroup = value
		End Set
	End Property

	''' <summary>
	''' Caption for the article step. It is stored and returned unchanged.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step10_Article() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step10_Article
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step10_Article = value
		End Set
	End Property

	''' <summary>
	''' Caption for the POS device step. It is plain text, separate from the terminal step caption.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step11_POSDevice() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step11_POSDevice
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step11_POSDevice = value
		End Set
	End Property

	''' <summary>
	''' Caption for the terminal step. Its field is independent of Step11.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step12_Terminal() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step12_Terminal
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step12_Terminal = value
		End Set
	End Property

	''' <summary>
	''' Caption for the final step. Nothing here marks loading as complete; the property only
	''' supplies the text.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
	Public Overridable Property Cashpoint_FirstLoadingInfo_Step13_Finish() As String
		Get
			Return Me._Cashpoint_FirstLoadingInfo_Step13_Finish
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FirstLoadingInfo_Step13_Finish = value
		End Set
	End Property
#End Region

#Region "FiBuAccount"

	''' <summary>
	''' Headline of the accounting-account dialog. It is grouped under "Cashpoint" like every other
	''' property in this class.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FiBuAccount' an.")>
	Public Overridable Property Cashpoint_FiBuAccount_Headline() As String
		Get
			Return Me._Cashpoint_FiBuAccount_Headline
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FiBuAccount_Headline = value
		End Set
	End Property

	''' <summary>
	''' OK caption of the accounting-account dialog, separate from every other OK caption. The
	''' setter stores the value as given, with no validation.
	''' </summary>
	<System.ComponentModel.Category("Cashpoint")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'FiBuAccount' an.")>
	Public Overridable Property Cashpoint_FiBuAccount_OK() As String
		Get
			Return Me._Cashpoint_FiBuAccount_OK
		End Get
		Set(ByVal value As String)
			Me._Cashpoint_FiBuAccount_OK = value
		End Set
	End Property

#End Region

#End Region

End Class
