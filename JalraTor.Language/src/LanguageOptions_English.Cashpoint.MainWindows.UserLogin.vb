' Holds the English captions and messages for the cashpoint screens: position input, the
' missing-settings notice, user login, user menu, user settings, the main window and its displays,
' and relative-time phrases, plus one dunning-letter label. Each member overrides a property of
' LanguageOptions, so code that holds a LanguageOptions reference gets English text through the
' same property names it would use for any other language. The System.ComponentModel attributes
' group the properties and add German help text for a property grid or designer that edits these
' values. Every member is an auto-implemented property, so its backing field keeps the value last
' assigned, and nothing in this class assigns one.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Cashpoint"

    ''' <summary>
    ''' Category places this property under a "Cashpoint" heading in a property grid, and
    ''' Description supplies the German help text shown when it is selected. As an auto-implemented
    ''' String, it is Nothing until something assigns it.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Löschen' für 'PositionInput' an.")>
    Public Overrides Property Cashpoint_PositionInput_Delete As String

    ''' <summary>
    ''' The description names the quantity label ('Menge'). Calling code binds to the override name
    ''' Cashpoint_PositionInput_Lot, not to the label text, so the name must match the base
    ''' declaration exactly even when the caption changes.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Menge' für 'PositionInput' an.")>
    Public Overrides Property Cashpoint_PositionInput_Lot As String

    ''' <summary>
    ''' Like every member here, this declaration must keep the same name and String type as the
    ''' LanguageOptions member it overrides, or the override no longer compiles.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Preis' für 'PositionInput' an.")>
    Public Overrides Property Cashpoint_PositionInput_Price As String

    ''' <summary>
    ''' The allowance (discount, 'Rabatt') label is kept separate from the price and sum labels, so
    ''' each one can be translated and changed on its own.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Rabatt' für 'PositionInput' an.")>
    Public Overrides Property Cashpoint_PositionInput_Allowance As String

    ''' <summary>
    ''' This is the label for the total after the allowance is applied. The class only stores the
    ''' caption; no amount is calculated here.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Summe' für 'PositionInput' an.")>
    Public Overrides Property Cashpoint_PositionInput_SumAfterAllowance As String

    ''' <summary>
    ''' In Visual Basic, empty parentheses after a property name declare the same kind of
    ''' parameterless property as leaving them off. Members with and without "()" in this class
    ''' behave identically.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'RequiredSettingMissing' an.")>
    Public Overrides Property Cashpoint_RequiredSettingMissing_Headline() As String

    ''' <summary>
    ''' The override is named OK, but its description names the button 'Ende'. Only the assigned
    ''' text reaches the screen, so the name can stay as it is whatever the caption says.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Ende' für 'RequiredSettingMissing' an.")>
    Public Overrides Property Cashpoint_RequiredSettingMissing_OK() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Es fehlen notwendige Einstellungen' für 'RequiredSettingMissing' an.")>
    Public Overrides Property Cashpoint_RequiredSettingMissing_InfoText() As String

    ''' <summary>
    ''' The default customer, document list and account list texts are each separate overrides, one
    ''' per setting named in the descriptions, so each can be translated on its own.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Standardkunde' für 'RequiredSettingMissing' an.")>
    Public Overrides Property Cashpoint_RequiredSettingMissing_DefaultCustomer() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Belegliste' für 'RequiredSettingMissing' an.")>
    Public Overrides Property Cashpoint_RequiredSettingMissing_DocumentList() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Abschlagliste' für 'RequiredSettingMissing' an.")>
    Public Overrides Property Cashpoint_RequiredSettingMissing_AccountList() As String

    ''' <summary>
    ''' ValueOk and ValueMissing are a pair of status words, 'Vorhanden' and 'Nicht vorhanden' in
    ''' the descriptions. Keeping them as separate properties lets each language word both states
    ''' independently.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Vorhanden' für 'RequiredSettingMissing' an.")>
    Public Overrides Property Cashpoint_RequiredSettingMissing_ValueOk As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Nicht vorhanden' für 'RequiredSettingMissing' an.")>
    Public Overrides Property Cashpoint_RequiredSettingMissing_ValueMissing As String

    ''' <summary>
    ''' The UserLogin group starts here: headline, button captions for login, lock and unlock, the
    ''' lock info label, and the username and PIN field labels.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'UserLogin' an.")>
    Public Overrides Property Cashpoint_UserLogin_Headline() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Anmelden' für 'UserLogin' an.")>
    Public Overrides Property Cashpoint_UserLogin_Login() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Sperren' für 'UserLogin' an.")>
    Public Overrides Property Cashpoint_UserLogin_Lock() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Sperrinfo' für 'UserLogin' an.")>
    Public Overrides Property Cashpoint_UserLogin_LockInfo() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Entsperren' für 'UserLogin' an.")>
    Public Overrides Property Cashpoint_UserLogin_Unlock() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Benutzername' für 'UserLogin' an.")>
    Public Overrides Property Cashpoint_UserLogin_Username() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'PIN' für 'UserLogin' an.")>
    Public Overrides Property Cashpoint_UserLogin_Pin() As String

    ''' <summary>
    ''' The description calls this a text rather than a caption, so it is a message string and not
    ''' the label of a control.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie den Text 'Passwort falsch' für 'UserLogin' an.")>
    Public Overrides Property Cashpoint_UserLogin_WrongPassword As String

    ''' <summary>
    ''' The name spelling "UserMenue" must stay exactly as it is, because the Overrides keyword
    ''' binds by name to the LanguageOptions member.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'UserMenue' an.")>
    Public Overrides Property Cashpoint_UserMenue_Headline() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'UserMenue' an.")>
    Public Overrides Property Cashpoint_UserMenue_Cancel() As String

    ''' <summary>
    ''' UserSettings has its own Cancel override, separate from the UserMenue one, so the two
    ''' dialogs can use different wording.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'UserSettings' an.")>
    Public Overrides Property Cashpoint_UserSettings_Headline() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Speichern' für 'UserSettings' an.")>
    Public Overrides Property Cashpoint_UserSettings_Save() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'UserSettings' an.")>
    Public Overrides Property Cashpoint_UserSettings_Cancel() As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Farbschema' für 'UserSettings' an.")>
    Public Overrides Property Cashpoint_UserSettings_Theme() As String

    ''' <summary>
    ''' The MainWindows group begins with the section headings for positions, material groups and
    ''' articles, followed by the headings for the available-count areas.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Positionen' an.")>
    Public Overrides Property Cashpoint_MainWindows_CaptionPositions As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Warengruppen' an.")>
    Public Overrides Property Cashpoint_MainWindows_CaptionMaterialGroups As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Artikel' an.")>
    Public Overrides Property Cashpoint_MainWindows_CaptionArticle As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Verfügbare Warengruppen' an.")>
    Public Overrides Property Cashpoint_MainWindows_MaterialGroupCount As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Verfügbare Artikel' an.")>
    Public Overrides Property Cashpoint_MainWindows_ArticleCount As String

    ''' <summary>
    ''' The Task properties hold the captions for the main window's action entries: user, customer,
    ''' agent, dispose, cash and menu.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Benutzer' an.")>
    Public Overrides Property Cashpoint_MainWindows_TaskUser As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kunde' an.")>
    Public Overrides Property Cashpoint_MainWindows_TaskCustomer As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Vertreter' an.")>
    Public Overrides Property Cashpoint_MainWindows_TaskAgent As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Verwerfen' an.")>
    Public Overrides Property Cashpoint_MainWindows_TaskDispose As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kassieren' an.")>
    Public Overrides Property Cashpoint_MainWindows_TaskCash As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Menü' an.")>
    Public Overrides Property Cashpoint_MainWindows_TaskMenu As String

    ''' <summary>
    ''' Its description matches PositionCountNone, but it is a distinct property with its own
    ''' backing field, so assigning one leaves the other unchanged.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Keine Positionen' an.")>
    Public Overrides Property Cashpoint_MainWindows_SaveNoPositions As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Wechselgeld' an.")>
    Public Overrides Property Cashpoint_MainWindows_Change As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Beleg verwerfen' an.")>
    Public Overrides Property Cashpoint_MainWindows_DisposeDocument As String

    ''' <summary>
    ''' There are two separate texts for barcodes: one for a barcode that matches no article and one
    ''' for when no barcode is given.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Unbekannter Barcode' an.")>
    Public Overrides Property Cashpoint_MainWindows_NoArticleBarcode As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kein Barcode' an.")>
    Public Overrides Property Cashpoint_MainWindows_NoBarcode As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Version' an.")>
    Public Overrides Property Cashpoint_MainWindows_Version As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Programm schließen' an.")>
    Public Overrides Property Cashpoint_MainWindows_ClosePrg As String

    ''' <summary>
    ''' The three Display properties hold the captions for the sum display: intermediate sum, final
    ''' sum and change.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Displays für 'Zwischensumme' an.")>
    Public Overrides Property Cashpoint_MainWindows_DisplaySumBetween As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Displays für 'Summe' an.")>
    Public Overrides Property Cashpoint_MainWindows_DisplaySumFinal As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Displays für 'Rückgeld' an.")>
    Public Overrides Property Cashpoint_MainWindows_DisplayChange As String

    ''' <summary>
    ''' There are three texts for zero, one and several positions. This class only stores them and
    ''' does no selection by count.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Keine Positionen' an.")>
    Public Overrides Property Cashpoint_MainWindows_PositionCountNone As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Eine Position' an.")>
    Public Overrides Property Cashpoint_MainWindows_PositionCountOne As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Mehrere Positionen' an.")>
    Public Overrides Property Cashpoint_MainWindows_PositionCountMore As String

    ''' <summary>
    ''' These are the texts for the logged-out state, customer selection and the case of no agent.
    ''' Each stays Nothing until it is assigned, like every member here.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Abgemeldet' an.")>
    Public Overrides Property Cashpoint_MainWindows_LoggedOut As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kunde wählen' an.")>
    Public Overrides Property Cashpoint_MainWindows_CustomerSelection As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kein Vertreter' an.")>
    Public Overrides Property Cashpoint_MainWindows_NoAgent As String

    ''' <summary>
    ''' The DurationString group holds the relative-period phrases: today, yesterday, days ago, last
    ''' month, months ago, last year and years ago. Nothing in this class computes which one
    ''' applies.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Zeitraums 'Heute' an.")>
    Public Overrides Property Cashpoint_DurationString_Today As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Zeitraums 'Gestern' an.")>
    Public Overrides Property Cashpoint_DurationString_Yesterday As String

    ''' <summary>
    ''' The 'x' in the description marks where a day count belongs. This class stores only the
    ''' phrase and does not insert any number into it.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Zeitraums 'Vor x Tagen' an.")>
    Public Overrides Property Cashpoint_DurationString_NumberOfDaysAgo As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Zeitraums 'Letzten Monat' an.")>
    Public Overrides Property Cashpoint_DurationString_LastMonth As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Zeitraums 'Vor x Monaten' an.")>
    Public Overrides Property Cashpoint_DurationString_NumberOfMonthAgo As String

    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Zeitraums 'Letztes Jahr' an.")>
    Public Overrides Property Cashpoint_DurationString_LastYear As String

    ''' <summary>
    ''' This is the last property inside the Cashpoint region. The #Region directive only folds the
    ''' editor view and has no effect on the compiled class.
    ''' </summary>
    <ComponentModel.Category("Cashpoint")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Zeitraums 'Heute' an.")>
    Public Overrides Property Cashpoint_DurationString_NumberOfYearsAgo As String

#End Region

    ''' <summary>
    ''' Unlike the others, this property is typed Text, not String, and it falls under the
    ''' DunningLetter category outside the region. DesignerSerializationVisibility.Content tells
    ''' designer serialization to write out the contents of the Text object rather than assigning
    ''' the property as a whole.
    ''' </summary>
    <ComponentModel.Category("DunningLetter")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Mahn-Status - Überschrift der Auswahlbox' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DunningLetter_SelectionBox_Headline As Text


End Class
