' Declares the Cashpoint group of text properties for the English language option set, as one part
' of the partial class LanguageOptions_English, which overrides String properties of
' LanguageOptions. Each member is an auto-implemented override, so code holding a LanguageOptions
' reference that reads, for example, Cashpoint_FinishDocument_OK gets the value stored in this
' class through virtual dispatch. The Category and Description attributes, imported from
' System.ComponentModel, add no runtime logic; property editors such as PropertyGrid read them to
' list every property here under one heading and show a help line. Apart from the backing fields
' of these properties no state is kept, and no order of calls is required.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions


    ''' <summary>
    ''' Barcode dialog buttons. Every property here is declared with Overrides, so its name and
    ''' String type must match an overridable member of LanguageOptions exactly; renaming one on
    ''' this side alone fails to compile.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'Barcode' an.")>
    Overrides Property Cashpoint_Barcode_OK As String

    ''' <summary>
    ''' As an auto-implemented property it gets a hidden backing field, and the declaration gives no
    ''' initial value, so a read before any assignment returns Nothing rather than an empty string.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'Barcode' an.")>
    Overrides Property Cashpoint_Barcode_Cancel As String


    ''' <summary>
    ''' Message box texts: the headline and the two button captions that follow share the MsgBox
    ''' segment of the name, which is what ties each text to its dialog.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'MsgBox' an.")>
    Overrides Property Cashpoint_MsgBox_Headline As String

    ''' <summary>
    ''' The Category string must be spelled identically on every member for an editor to list them
    ''' all under one Cashpoint heading; a variant spelling would open a separate group.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'MsgBox' an.")>
    Overrides Property Cashpoint_MsgBox_OK As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'MsgBox' an.")>
    Overrides Property Cashpoint_MsgBox_Cancel As String


    ''' <summary>
    ''' CustomerDetailInfo texts start here and keep the Cashpoint_&lt;dialog&gt;_&lt;element&gt;
    ''' naming for every member of the group through BackToList.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Artikel-Nummer Label-Feldes für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_CaptionCustNr As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Matchcode Label-Feldes für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_CaptionMatchcode As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Ereignisse Label-Feldes für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_CaptionEvents As String

    ''' <summary>
    ''' PleaseWait, PositionCount, NoResult and SearchCanceled are status or info texts rather than
    ''' plain captions, yet they are stored the same way; nothing in this class decides when each
    ''' one is shown.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Bitte warten Label-Feldes für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_PleaseWait As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Positionen Label-Feldes für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_PositionCount As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Keine Einträge Label-Feldes für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_NoResult As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Suche Abgebrochen Label-Feldes für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_SearchCanceled As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Button 'Abbrechen' für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_Cancel As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_OK As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Zurück' für 'CustomerDetailInfo' an.")>
    Overrides Property Cashpoint_CustomerDetailInfo_BackToList As String


    ''' <summary>
    ''' CustomerSelection texts: a headline, the search-term caption, a cancel button and five
    ''' status messages whose names share the SearchInfo prefix.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'CustomerSelection' an.")>
    Overrides Property Cashpoint_CustomerSelection_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Suchbegriff Label-Feldes für 'CustomerSelection' an.")>
    Overrides Property Cashpoint_CustomerSelection_SearchTerm As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'CustomerSelection' an.")>
    Overrides Property Cashpoint_CustomerSelection_Cancel As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Statusmeldung für 'Suche Daten' für 'CustomerSelection' an.")>
    Overrides Property Cashpoint_CustomerSelection_SearchInfoSearching As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Statusmeldung für 'Vorbereiten' für 'CustomerSelection' an.")>
    Overrides Property Cashpoint_CustomerSelection_SearchInfoPreparing As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Statusmeldung für 'Hinzufügen' für 'CustomerSelection' an.")>
    Overrides Property Cashpoint_CustomerSelection_SearchInfoAdding As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Statusmeldung für 'Kein Suchbegriff' für 'CustomerSelection' an.")>
    Overrides Property Cashpoint_CustomerSelection_SearchInfoNoSearchTerm As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Statusmeldung für 'Treffer' für 'CustomerSelection' an.")>
    Overrides Property Cashpoint_CustomerSelection_SearchInfoResultCount As String


    ''' <summary>
    ''' DatabaseSetup texts cover a headline, three buttons including Test, captions for the Server,
    ''' Port and License fields, and a connection status line.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'DatabaseSetup' an.")>
    Overrides Property Cashpoint_DatabaseSetup_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'DatabaseSetup' an.")>
    Overrides Property Cashpoint_DatabaseSetup_OK As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'DatabaseSetup' an.")>
    Overrides Property Cashpoint_DatabaseSetup_Cancel As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Testen' für 'DatabaseSetup' an.")>
    Overrides Property Cashpoint_DatabaseSetup_Test As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Server' für 'DatabaseSetup' an.")>
    Overrides Property Cashpoint_DatabaseSetup_Server As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Port' für 'DatabaseSetup' an.")>
    Overrides Property Cashpoint_DatabaseSetup_Port As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Lizenz' für 'DatabaseSetup' an.")>
    Overrides Property Cashpoint_DatabaseSetup_License As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Verbindung verfügbar' für 'DatabaseSetup' an.")>
    Overrides Property Cashpoint_DatabaseSetup_ConnectionOK As String


    ''' <summary>
    ''' Payment type choice for finishing a document; the extra PaymentType segment keeps these
    ''' names apart from the FinishDocument_Headline, _OK and _Cancel members further down, which
    ''' would otherwise clash.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_PaymentType_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Barzahlung' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_PaymentType_Cash As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'EC-Terminal' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_PaymentType_EC As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_PaymentType_Cancel As String


    ''' <summary>
    ''' Main FinishDocument dialog texts; the headline and buttons here are distinct properties from
    ''' the PaymentType ones above, so each dialog can be worded independently.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_OK As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_Cancel As String

    ''' <summary>
    ''' The sum, allowance, given and change members only supply caption text; this class holds no
    ''' amounts and does no arithmetic on them.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Server' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_SumBeforeAllowance As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Rabatt' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_Allowance As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Netto' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_SumAfterAllowance As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Gegeben' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_Given As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Rückgeld' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_Change As String

    ''' <summary>
    ''' GivenLessThanSum is a separate text from Given and Change, so its wording can be changed
    ''' without touching the normal captions.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Label-Feld 'Summe < Belegsumme' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_GivenLessThanSum As String

    ''' <summary>
    ''' The two EC terminal members hold message content rather than captions, but they are declared
    ''' like every other member: an overriding String auto-property with the same two attributes.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Inhalt des Label-Feld 'EC Terminal Aktion nötig' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_ActionOnTerminalRequired As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Inhalt des Label-Feld 'EC Zahlung fehlgeschlagen' für 'FinishDocument' an.")>
    Overrides Property Cashpoint_FinishDocument_TerminalPaymentAborted As String

    ''' <summary>
    ''' FirstLoadingInfo texts; the step numbers are part of each member name and therefore of the
    ''' override contract with LanguageOptions, so renumbering a step also means changing the base
    ''' declaration.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
    Overrides Property Cashpoint_FirstLoadingInfo_Headline As String

    ''' <summary>
    ''' All FirstLoadingInfo members carry the same Description text, so in an editor's help pane
    ''' only the property name tells the steps apart.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
    Overrides Property Cashpoint_FirstLoadingInfo_Step1_Connecting As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
    Overrides Property Cashpoint_FirstLoadingInfo_Step2_Constant_Database As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
    Overrides Property Cashpoint_FirstLoadingInfo_Step6_Default As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
    Overrides Property Cashpoint_FirstLoadingInfo_Step7_Agents As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
    Overrides Property Cashpoint_FirstLoadingInfo_Step8_User As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
    Overrides Property Cashpoint_FirstLoadingInfo_Step9_MaterialGroup As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
    Overrides Property Cashpoint_FirstLoadingInfo_Step10_Article As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FirstLoadingInfo' an.")>
    Overrides Property Cashpoint_FirstLoadingInfo_Step11_POSDevice As String


    ''' <summary>
    ''' PositionInput dialog texts, following the same headline, OK and cancel pattern as the
    ''' Barcode, MsgBox and DatabaseSetup groups.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'PositionInput' an.")>
    Overrides Property Cashpoint_PositionInput_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'PositionInput' an.")>
    Overrides Property Cashpoint_PositionInput_OK As String

    ''' <summary>
    ''' Last member of the Cashpoint group. A new text for any of these dialogs needs an Overridable
    ''' or MustOverride declaration in LanguageOptions before an override can be added here, since
    ''' Overrides without a matching base member does not compile.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'PositionInput' an.")>
    Overrides Property Cashpoint_PositionInput_Cancel As String


End Class
