' Holds the editable caption and message texts for the cashpoint screens: financial-account
' selection, position input, print progress, the missing-settings notice, user login and menu,
' shortcut creation, and coupon activation and deactivation. Each text is an auto-implemented,
' Overridable String property with no logic of its own, so it stays Nothing until code assigns it
' or a derived class overrides it. Every property carries the same Category attribute, so a
' System.ComponentModel-aware editor such as a PropertyGrid lists them all under one Cashpoint
' heading. Each Description attribute supplies the German help line shown for the selected entry.
' No member reads another, so the order of assignment does not matter.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Cashpoint"



#Region "Property"


#Region "Property FiBuAccount"

        ''' <summary>
        ''' Cancel button caption for the FiBuAccount view. Like every property in this file, the
        ''' getter returns exactly what was last set, and an unset value is Nothing, which any
        ''' control binding must tolerate. Because it is Overridable, a derived language class can
        ''' return its own fixed translation; if such an override ignores the setter, assignments
        ''' made through this base type have no visible effect.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'FiBuAccount' an.")>
        Public Overridable Property Cashpoint_FiBuAccount_Cancel As String
        ''' <summary>
        ''' The property name says SelectFASA, but its Description names the 'Artikeldetails'
        ''' (article details) button. The editor shows the description text, while code binds by the
        ''' property name, so renaming either one changes only that side.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Artikeldetails' für 'FiBuAccount' an.")>
        Public Overridable Property Cashpoint_FiBuAccount_SelectFASA As String
        ''' <summary>
        ''' FASAFrom and FASATo carry the identical Description, which names the 'Menge' (quantity)
        ''' label. An editor therefore shows the same help line for both, and only the property name
        ''' tells them apart.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Menge' für 'FiBuAccount' an.")>
        Public Overridable Property Cashpoint_FiBuAccount_FASAFrom As String
        ''' <summary>
        ''' The help text is shared with FASAFrom, so check the property name rather than the
        ''' description when choosing which of the two to edit.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Menge' für 'FiBuAccount' an.")>
        Public Overridable Property Cashpoint_FiBuAccount_FASATo As String
        ''' <summary>
        ''' The Description calls this the 'Preis' (price) label even though the property is named
        ''' Value. The string is only a caption; no amount is read or formatted here.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Preis' für 'FiBuAccount' an.")>
        Public Overridable Property Cashpoint_FiBuAccount_Value As String
        ''' <summary>
        ''' The Description calls this the 'Rabatt' (discount) label, while the property is named
        ''' Info.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Rabatt' für 'FiBuAccount' an.")>
        Public Overridable Property Cashpoint_FiBuAccount_Info As String

#End Region

#Region "Property PositionInput"

        ''' <summary>
        ''' Heading text for the PositionInput screen. It opens a group that mirrors the FiBuAccount
        ''' set, with separate Cancel and detail captions, so each screen can be translated on its
        ''' own.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'PositionInput' an.")>
        Public Overridable Property Cashpoint_PositionInput_Headline As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'PositionInput' an.")>
        Public Overridable Property Cashpoint_PositionInput_OK As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'PositionInput' an.")>
        Public Overridable Property Cashpoint_PositionInput_Cancel As String
        ''' <summary>
        ''' Delete button caption for PositionInput. The class holds only the label and performs no
        ''' deletion.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Löschen' für 'PositionInput' an.")>
        Public Overridable Property Cashpoint_PositionInput_Delete As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Artikeldetails' für 'PositionInput' an.")>
        Public Overridable Property Cashpoint_PositionInput_ArtInfo As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Menge' für 'PositionInput' an.")>
        Public Overridable Property Cashpoint_PositionInput_Lot As String
        ''' <summary>
        ''' Price, Allowance and SumAfterAllowance are plain label texts. No price, discount or
        ''' total is calculated in this class, so changing them cannot affect any computed amount.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Preis' für 'PositionInput' an.")>
        Public Overridable Property Cashpoint_PositionInput_Price As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Rabatt' für 'PositionInput' an.")>
        Public Overridable Property Cashpoint_PositionInput_Allowance As String
        ''' <summary>
        ''' Label for the sum after discount, described as 'Summe'.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Summe' für 'PositionInput' an.")>
        Public Overridable Property Cashpoint_PositionInput_SumAfterAllowance As String

#End Region

#Region "Property PrintInProgress"

        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'PrintInProgress' an.")>
        Public Overridable Property Cashpoint_PrintInProgress_Headline As String
        ''' <summary>
        ''' The Description gives 'Bitte warten' (please wait) as the sample meaning of this label,
        ''' shown on the PrintInProgress screen.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Bitte warten' für 'PrintInProgress' an.")>
        Public Overridable Property Cashpoint_PrintInProgress_LoadInfo As String

#End Region

#Region "Property RequiredSettingMissing"

        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'RequiredSettingMissing' an.")>
        Public Overridable Property Cashpoint_RequiredSettingMissing_Headline As String
        ''' <summary>
        ''' The property is named OK, but its Description names the button 'Ende' (end). Code refers
        ''' to it as Cashpoint_RequiredSettingMissing_OK.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Ende' für 'RequiredSettingMissing' an.")>
        Public Overridable Property Cashpoint_RequiredSettingMissing_OK As String
        ''' <summary>
        ''' Explanatory text for the missing-settings notice, described as 'Es fehlen notwendige
        ''' Einstellungen' (required settings are missing).
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Es fehlen notwendige Einstellungen' für 'RequiredSettingMissing' an.")>
        Public Overridable Property Cashpoint_RequiredSettingMissing_InfoText As String
        ''' <summary>
        ''' DefaultCustomer, DocumentList and AccountList are the row labels of the settings the
        ''' notice lists: standard customer, document list and the list described as
        ''' 'Abschlagliste'.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Standardkunde' für 'RequiredSettingMissing' an.")>
        Public Overridable Property Cashpoint_RequiredSettingMissing_DefaultCustomer As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Belegliste' für 'RequiredSettingMissing' an.")>
        Public Overridable Property Cashpoint_RequiredSettingMissing_DocumentList As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Abschlagliste' für 'RequiredSettingMissing' an.")>
        Public Overridable Property Cashpoint_RequiredSettingMissing_AccountList As String
        ''' <summary>
        ''' ValueOk and ValueMissing are the two status words, 'Vorhanden' (present) and 'Nicht
        ''' vorhanden' (not present). They are plain strings, and this class does not choose which
        ''' one applies.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Vorhanden' für 'RequiredSettingMissing' an.")>
        Public Overridable Property Cashpoint_RequiredSettingMissing_ValueOk As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Nicht vorhanden' für 'RequiredSettingMissing' an.")>
        Public Overridable Property Cashpoint_RequiredSettingMissing_ValueMissing As String

#End Region

#Region "Property UserLogin"

        ''' <summary>
        ''' Heading text for the UserLogin screen.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'UserLogin' an.")>
        Public Overridable Property Cashpoint_UserLogin_Headline As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Anmelden' für 'UserLogin' an.")>
        Public Overridable Property Cashpoint_UserLogin_Login As String
        ''' <summary>
        ''' Lock, LockInfo and Unlock are the texts for the lock button, its information label and
        ''' the unlock button. No lock state is stored here.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Sperren' für 'UserLogin' an.")>
        Public Overridable Property Cashpoint_UserLogin_Lock As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Sperrinfo' für 'UserLogin' an.")>
        Public Overridable Property Cashpoint_UserLogin_LockInfo As String
        ''' <summary>
        ''' Hint text described as 'Erst Nutzer auswählen' (select a user first).
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Erst Nutzer auswählen' für 'UserLogin' an.")>
        Public Overridable Property Cashpoint_UserLogin_SelectUserFirstInfo As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Entsperren' für 'UserLogin' an.")>
        Public Overridable Property Cashpoint_UserLogin_Unlock As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'Benutzername' für 'UserLogin' an.")>
        Public Overridable Property Cashpoint_UserLogin_Username As String
        ''' <summary>
        ''' Caption of the PIN label. The class stores only this label, never a PIN value.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feld 'PIN' für 'UserLogin' an.")>
        Public Overridable Property Cashpoint_UserLogin_Pin As String
        ''' <summary>
        ''' Unlike its neighbours, the Description calls this a text rather than a button or label
        ''' caption. It holds the wrong-password message for UserLogin.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie den Text 'Passwort falsch' für 'UserLogin' an.")>
        Public Overridable Property Cashpoint_UserLogin_WrongPassword As String

#End Region

#Region "Property UserMenue"

        ''' <summary>
        ''' This property sits in the UserMenue region and carries the same Description as
        ''' Cashpoint_UserMenue_Headline. An editor shows both with the identical help line, so only
        ''' the property name separates this print-last-document heading from the menu heading.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'UserMenue' an.")>
        Public Overridable Property Cashpoint_PrintLastDocument_Headline As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'UserMenue' an.")>
        Public Overridable Property Cashpoint_UserMenue_Headline As String
        ''' <summary>
        ''' Modify ('Anpassen') and Cancel are the two button captions of the user menu.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Anpassen' für 'UserMenue' an.")>
        Public Overridable Property Cashpoint_UserMenue_Modify As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'UserMenue' an.")>
        Public Overridable Property Cashpoint_UserMenue_Cancel As String

#End Region

#Region "Property ShortCutCreate"

        ''' <summary>
        ''' Heading text for the ShortCutCreate screen.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'ShortCutCreate' an.")>
        Public Overridable Property Cashpoint_ShortCutCreate_Headline As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Erstellen' für 'ShortCutCreate' an.")>
        Public Overridable Property Cashpoint_ShortCutCreate_Create As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'ShortCutCreate' an.")>
        Public Overridable Property Cashpoint_ShortCutCreate_Cancel As String
        ''' <summary>
        ''' Yes and No are described as the 'JA' and 'NEIN' buttons of ShortCutCreate. They are
        ''' separate from Create and Cancel, so all four can be translated independently.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'JA' für 'ShortCutCreate' an.")>
        Public Overridable Property Cashpoint_ShortCutCreate_Yes As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'NEIN' für 'ShortCutCreate' an.")>
        Public Overridable Property Cashpoint_ShortCutCreate_No As String

#End Region

#Region "Property ActivateCoupon"

        ''' <summary>
        ''' Heading text for the ActivateCoupon screen.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_Headline As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Suchen' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_Search As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Aktivieren' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_Activate As String
        ''' <summary>
        ''' The Caption* properties are described as buttons, but they cover coupon details:
        ''' activation code, type, value, deactivated, released, used and validity. Each one is just
        ''' a stored string.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Aktivierungscode' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_CaptionActivationCode As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheintyp' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_CaptionCouponType As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheinwert' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_CaptionCouponValue As String
        ''' <summary>
        ''' Caption described as 'Deaktiviert' (deactivated).
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Deaktiviert' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_CaptionDeactivated As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Freischaltung' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_CaptionReleased As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Verwendung' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_CaptionUsed As String
        ''' <summary>
        ''' The name says ValidateTime, while the Description names 'Gültigkeit' (validity). Code
        ''' must use the property name as written.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Gültigkeit' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_CaptionValidateTime As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_Cancel As String
        ''' <summary>
        ''' ActivateSuccessful and ActivateError are message texts rather than captions. They hold
        ''' the success and failure wording, but nothing here decides which one is shown.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung der Nachricht 'Aktivieren erfolgreich' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_ActivateSuccessful As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung der Nachricht 'Fehler beim Aktivieren' für 'ActivateCoupon' an.")>
        Public Overridable Property Cashpoint_ActivateCoupon_ActivateError As String

#End Region

#Region "Property DeactivateCoupon"

        ''' <summary>
        ''' DeactivateCoupon reuses the ActivateCoupon pattern with fewer entries: headline, search,
        ''' deactivate and activation-code caption. Its texts are separate properties, so
        ''' translating one screen leaves the other unchanged.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'DeactivateCoupon' an.")>
        Public Overridable Property Cashpoint_DeactivateCoupon_Headline As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Suchen' für 'DeactivateCoupon' an.")>
        Public Overridable Property Cashpoint_DeactivateCoupon_Search As String
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Deaktivieren' für 'DeactivateCoupon' an.")>
        Public Overridable Property Cashpoint_DeactivateCoupon_Deactivate As String
        ''' <summary>
        ''' Last caption in the Cashpoint group. A new text added below it should keep the same
        ''' Category attribute so that it appears under the same Cashpoint heading in the editor.
        ''' </summary>
        <ComponentModel.Category("Cashpoint")>
        <ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Aktivierungscode' für 'DeactivateCoupon' an.")>
        Public Overridable Property Cashpoint_DeactivateCoupon_CaptionActivationCode As String

#End Region

#End Region


#End Region


End Class
