' Holds the translatable captions and messages for several screens: credit reasons, quick access,
' the licence sales plan, the login password change and the mailbox. Each entry is an overridable
' auto-property whose Category attribute groups it in a property grid and whose German Description
' tells the translator which control the text belongs to. Because the class is partial and
' declares iLanguage_KanBan, these properties join the other parts of LanguageOptions into one
' object per language. No property here has logic or an Implements clause. Each value stays
' Nothing until something assigns it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Properties CreditReason_DORLAZA"

    ''' <summary>
    ''' The six credit reasons are plain String values rather than Text objects, so each holds
    ''' exactly one caption. Since they are Overridable, a derived language class can replace the
    ''' getter or setter of any single reason without touching the others.
    ''' </summary>
    <Category("CreditReason_DORLAZA"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Aufhebung Endabrechnung' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property def_CreditReason_DORLAZA_CancellationTheFinalAccount As String
    <Category("CreditReason_DORLAZA"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Energiesparmaßnahmen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property def_CreditReason_DORLAZA_EnergySavingMeasures As String
    <Category("CreditReason_DORLAZA"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Stornierung nach a.o. Kündigung' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property def_CreditReason_DORLAZA_CancellationAfterTermination As String
    <Category("CreditReason_DORLAZA"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Vergleich nach RA/Inkasso' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property def_CreditReason_DORLAZA_ComparisonAccordingToLawyerDebtCollection As String
    <Category("CreditReason_DORLAZA"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Nichtzahler Inkasso/RA' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property def_CreditReason_DORLAZA_NonPayerDebtCollectionLawyer As String
    <Category("CreditReason_DORLAZA"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Ablehnung durch den Partner' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property def_CreditReason_DORLAZA_RejectionByThePartner As String

#End Region

#Region "Properties FastAccess"

    ''' <summary>
    ''' The quick-access texts use the Text type. Adding and removing a favourite are separate
    ''' properties, so every language must supply both wordings even though they describe one
    ''' toggle. The cmnu prefix marks context-menu entries and lbl marks labels, matching the
    ''' prefixes used in the other groups.
    ''' </summary>
    <Category("FastAccess"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnell-Zugriff - Als Fav. hinzufügen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property cmnu_FastAccess_AddToFav As Text
    <Category("FastAccess"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnell-Zugriff - Als Fav. entfernen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property cmnu_FastAccess_RemoveFromFav As Text
    <Category("FastAccess"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnell-Zugriff - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_FastAccess_Title As Text
    <Category("FastAccess"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnell-Zugriff - Favoriten -  Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_FastAccess_Favorite_Title As Text
    <Category("FastAccess"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnell-Zugriff - Letzter Zugriff - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_FastAccess_LastAccess_Title As Text

#End Region

#Region "Properties LicencePlan"

    ''' <summary>
    ''' Every button caption in this file is typed TextType, while labels, text fields and menu
    ''' entries use Text. A new button entry should follow that split so it matches the existing
    ''' button properties.
    ''' </summary>
    <Category("LicencePlan"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lizenz - Umsatzplan-Plan' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Licence_SalesPlan As TextType

#End Region

#Region "Properties Main_Licence_SalesPlan"

    ''' <summary>
    ''' The sales-plan screen has a headline, a sum label and a split label, all typed Text and
    ''' grouped under Main_Licence_SalesPlan. Keeping them in one category lets a translator edit
    ''' the whole screen together in the property grid.
    ''' </summary>
    <Category("Main_Licence_SalesPlan"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lizenz - Umsatzplan - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Licence_SalesPlan_Headline As Text
    <Category("Main_Licence_SalesPlan"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lizenz - Umsatzplan - Umsatzplan-Summe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Licence_SalesPlan_Sum As Text
    <Category("Main_Licence_SalesPlan"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lizenz - Umsatzplan - Umsatzplan-Aufteilung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Licence_SalesPlan_Split As Text

    ''' <summary>
    ''' The sum text field is separate from the sum label, so the label caption and the field's text
    ''' can be worded differently for the same value.
    ''' </summary>
    <Category("Main_Licence_SalesPlan"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lizenz - Umsatzplan - Umsatzplan-Summe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property txt_Main_Licence_SalesPlan_Sum As Text

    ''' <summary>
    ''' The sales-plan messages are plain Strings. The Description asks the translator to write
    ''' #return# where a line break belongs, and the property stores the text exactly as entered,
    ''' with the placeholder left in place. Breaks cannot be entered directly in the grid's
    ''' single-line string editor, which is why the placeholder is used.
    ''' </summary>
    <Category("Main_Licence_SalesPlan"), Description("Hier geben Sie die Nachricht für 'Haupt - Lizenz - Umsatzplan - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Main_Licence_SalesPlan_Delete As String
    ''' <summary>
    ''' The Description builds its two lines with vbNewLine. It covers the message shown when the
    ''' split percentages do not total 100 and are redistributed. For example, shares of 40 and 50
    ''' add up to 90, which is the situation this text reports.
    ''' </summary>
    <Category("Main_Licence_SalesPlan"), Description("Hier geben Sie die Nachricht für 'Haupt - Lizenz - Umsatzplan - Die Aufteilung beträgt nicht 100% und wird neu verteilt." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_Main_Licence_SalesPlan_SetNewPercent As String

#End Region

#Region "Properties Login"

    ''' <summary>
    ''' The password-change group starts with the dialog headline and the labels for the password
    ''' and its repetition. The matching input fields and message boxes come later in the same
    ''' region.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_Headline As Text
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwort' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_Password As Text
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwort Wiederholung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_PasswordRepeat As Text

    ''' <summary>
    ''' Password state has only two captions, sufficient and unsatisfactory. This is a separate
    ''' yes-or-no verdict, distinct from the five-step strength classification that follows.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwortstatus' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_PasswordState As Text
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwortstatus ausreichend' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_PasswordState_Sufficient As Text
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwortstatus - nicht ausreichend' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_PasswordState_Unsatisfactory As Text

    ''' <summary>
    ''' The five classification captions run from very weak to very strong. Together with the state
    ''' captions they give every strength level its own translatable word.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwort-Klassifikation - sehr schwach' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_PasswordClassification_VeryWeak As Text
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwort-Klassifikation - schwach' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_PasswordClassification_Weak As Text
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwort-Klassifikation - mittel' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_PasswordClassification_Medium As Text
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwort-Klassifikation - stark' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_PasswordClassification_Strong As Text
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort-Wechsel - Passwort-Klassifikation - sehr stark' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Login_PasswordChange_PasswordClassification_VeryStrong As Text

    ''' <summary>
    ''' These Text entries belong to the two input fields and are separate from the labels with the
    ''' same names above. That lets a field's own text differ from the caption placed next to it.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - Passwort-Wechsel - Passwort' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property txt_Login_PasswordChange_Password As Text
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - Passwort-Wechsel - Passwort wiederholen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property txt_Login_PasswordChange_PasswordRepeat As Text

    ''' <summary>
    ''' These four message-box strings carry no DesignerSerializationVisibility attribute, so the
    ''' default, Visible, applies. A String is serialized by its value either way, so they persist
    ''' the same as the attributed strings. They cover reusing the old password, a mismatched
    ''' repetition, a successful change and a password classed as too weak.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Nachricht einer Message-Box für 'Login - Passwort-Wechsel - Passwort ist gleiches wie das alte Passwort' ein.")> Public Overridable Property msg_Login_PasswordChange_OtherThanPasswordOld As String
    <Category("Login"), Description("Hier geben Sie die Nachricht einer Message-Box für 'Login - Passwort-Wechsel - Keine Übereinstimmung' ein.")> Public Overridable Property msg_Login_PasswordChange_NotMatch As String
    <Category("Login"), Description("Hier geben Sie die Nachricht einer Message-Box für 'Login - Passwort-Wechsel - Erfolgreich gewechselt' ein.")> Public Overridable Property msg_Login_PasswordChange_OK As String
    <Category("Login"), Description("Hier geben Sie die Nachricht einer Message-Box für 'Login - Passwort-Wechsel - Unzureichende Passwort-Klassifikation' ein.")> Public Overridable Property msg_Login_PasswordChange_Unsatisfactory As String

#End Region

#Region "Properties MailBox"

    ''' <summary>
    ''' The mailbox labels cover the headline, the recipients To, Cc and Bcc, and the attachment
    ''' caption. The property is named Attatchment, and any code or stored data that refers to it
    ''' must use that exact spelling.
    ''' </summary>
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des Labels für 'MailBox - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Mailbox_Headline As Text
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des Labels für 'MailBox - An' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Mailbox_To As Text
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des Labels für 'MailBox - Cc' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Mailbox_Cc As Text
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des Labels für 'MailBox - Bcc' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Mailbox_Bcc As Text
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des Labels für 'MailBox - Anhang' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Mailbox_Attatchment As Text

    ''' <summary>
    ''' Importing all mail, deleting all mail and deleting one mail are three separate menu entries.
    ''' Each needs its own caption per language, because the property name is the only thing that
    ''' ties an entry to its menu item.
    ''' </summary>
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des ContextMenu für 'MailBox - E-Mail löschen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property mnu_Mailbox_ImportAllMail As Text
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des ContextMenu für 'MailBox - E-Mail löschen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property mnu_Mailbox_DeleteAllMail As Text
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des ContextMenu für 'MailBox - E-Mail löschen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property mnu_Mailbox_DeleteMail As Text
    ''' <summary>
    ''' Importing a single file by EDI and importing all files by EDI are distinct entries. The
    ''' singular and plural in the names are the only difference between them.
    ''' </summary>
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des ContextMenu für 'MailBox - EDI-Import - Datei' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property mnu_Mailbox_ImportFileViaEDI As Text
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung des ContextMenu für 'MailBox - EDI-Import - Alle Dateien' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property mnu_Mailbox_ImportFilesViaEDI As Text

    ''' <summary>
    ''' The close and refresh buttons use TextType like the licence sales-plan button. This keeps
    ''' every button caption in this file on the same type.
    ''' </summary>
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Mail - schließen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Mailbox_Close As TextType
    <Category("MailBox"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Mail - neu laden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Mailbox_Refresh As TextType

#End Region

End Class
