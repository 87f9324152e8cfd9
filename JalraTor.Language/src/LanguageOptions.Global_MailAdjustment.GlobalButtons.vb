' Declares, as one part of the partial LanguageOptions class, caption properties for a
' mail-settings screen (labels, text boxes and the receipt-type radio buttons) and for general
' buttons. Each property carries the same three component-model attributes. Category picks the
' property-grid group that lists it. Description supplies the German help text shown for the
' selected row. DesignerSerializationVisibility.Content makes designer serialization write the
' members of the held object rather than the object as one value. Mail captions are typed Text and
' grouped under Global_MailAdjustment, while button captions are typed TextType and grouped under
' Global; none has an initializer, so each starts at its type's default.
Partial Public Class LanguageOptions


#Region "Global - Allgemein"


#Region "Zu lösende Elemente"

#Region "Global - Allgemein - Allgemein"


#Region "Labels"





    ''' <summary>
    ''' Caption for the label of the SMTP sender address; its text-box counterpart is
    ''' txt_Global_MailAdjustment_SmtpMailAdress, and the two suffixes match character for
    ''' character, so pair them by exact name.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Mailadresse' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_SmtpMailAdress As Text

    ''' <summary>
    ''' Label caption for the SMTP server; being Overridable, a derived language class can replace
    ''' this accessor while callers still see the same property name and Text type.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Server' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_SmtpServer As Text

    ''' <summary>
    ''' Label caption for the SMTP port; it is typed Text like every other mail caption, unlike the
    ''' button captions further down, which use TextType.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Port' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_SmtpPort As Text

    ''' <summary>
    ''' Label caption for the SMTP display name; editing the Description string changes only the
    ''' help shown in the grid, not the caption value itself.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Anzeigename' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_SmtpDisplayName As Text

    ''' <summary>
    ''' Label caption for the SMTP user name; it is a separate property from
    ''' txt_Global_MailAdjustment_SmtpUserName, so setting one leaves the other at its default.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Benutzername' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_SmtpUserName As Text

    ''' <summary>
    ''' Label caption for the SMTP password; its matching text-box caption is
    ''' txt_Global_MailAdjustment_SmtpPassword in the TextBoxes region.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_SmtpPassword As Text

    ''' <summary>
    ''' Label caption for SSL encryption; among the txt_ captions in this file there is no SSL
    ''' entry, so this label is the only SSL caption defined here.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SSL-Verschlüsselung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_SSL As Text

    ''' <summary>
    ''' Label caption for sending a mail copy to CC; paired with
    ''' txt_Global_MailAdjustment_MailCopy_CC below.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - Mailkopie senden an CC' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_MailCopy_CC As Text

    ''' <summary>
    ''' Label caption for sending a mail copy to BCC; paired with
    ''' txt_Global_MailAdjustment_MailCopy_BCC below.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - Mailkopie senden an BCC' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_MailCopy_BCC As Text

    ''' <summary>
    ''' Label caption for whether the receiving account is active; like SSL, it has no txt_
    ''' counterpart in this file.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - Mailempfang-Account aktiv' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_ReceiptAccountActive As Text

    ''' <summary>
    ''' Label caption for the receipt type; the choices it heads are captioned by the two rad_
    ''' ReceiptType entries (IMAP and POP3), not by a text box.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - Mailempfang-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_ReceiptType As Text

    ''' <summary>
    ''' Label caption for the receiving server, the receipt-side twin of
    ''' lbl_Global_MailAdjustment_SmtpServer; paired with txt_Global_MailAdjustment_ReceiptServer.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - Mailempfang-Server' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_ReceiptServer As Text

    ''' <summary>
    ''' Label caption for the receiving port, paired with txt_Global_MailAdjustment_ReceiptPort.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - Mailempfang-Port' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_ReceiptPort As Text

    ''' <summary>
    ''' Label caption for the receiving user name, paired with
    ''' txt_Global_MailAdjustment_ReceiptUserName.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - Mailempfang-Benutzername' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_ReceiptUserName As Text

    ''' <summary>
    ''' Last label caption in the group, for the receiving password, paired with
    ''' txt_Global_MailAdjustment_ReceiptPassword.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - -Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_ReceiptPassword As Text

#End Region

#Region "TextBoxes"


    ''' <summary>
    ''' Text-box captions reuse each label's name with the lbl_ prefix swapped for txt_; this one
    ''' matches lbl_Global_MailAdjustment_SmtpMailAdress.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Mailadresse' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_SmtpMailAdress As Text

    ''' <summary>
    ''' Text-box caption for the SMTP server, in the same Global_MailAdjustment group as its label
    ''' so both show side by side in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Server' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_SmtpServer As Text

    ''' <summary>
    ''' Text-box caption for the SMTP port; the value is Text like the label, so both kinds of
    ''' caption serialize their contents the same way under Content visibility.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Port' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_SmtpPort As Text

    ''' <summary>
    ''' Text-box caption for the SMTP display name, counterpart of
    ''' lbl_Global_MailAdjustment_SmtpDisplayName.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Anzeigename' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_SmtpDisplayName As Text

    ''' <summary>
    ''' Text-box caption for the SMTP user name, counterpart of
    ''' lbl_Global_MailAdjustment_SmtpUserName.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Benutzername' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_SmtpUserName As Text

    ''' <summary>
    ''' Text-box caption for the SMTP password, counterpart of
    ''' lbl_Global_MailAdjustment_SmtpPassword; this holds a caption, not a password value.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_SmtpPassword As Text

    ''' <summary>
    ''' Text-box caption for the CC copy address, counterpart of
    ''' lbl_Global_MailAdjustment_MailCopy_CC.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - Mailkopie senden an CC' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_MailCopy_CC As Text

    ''' <summary>
    ''' Text-box caption for the BCC copy address, counterpart of
    ''' lbl_Global_MailAdjustment_MailCopy_BCC.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global -  Mail-Einstellung - Mailkopie senden an BCC' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_MailCopy_BCC As Text

    ''' <summary>
    ''' First receipt-side text-box caption, for the receiving server; the receipt text boxes follow
    ''' the same order as the receipt labels above.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - Mailempfang-Server' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_ReceiptServer As Text

    ''' <summary>
    ''' Text-box caption for the receiving port, counterpart of
    ''' lbl_Global_MailAdjustment_ReceiptPort.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - Mailempfang-Port' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_ReceiptPort As Text

    ''' <summary>
    ''' Text-box caption for the receiving user name, counterpart of
    ''' lbl_Global_MailAdjustment_ReceiptUserName.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - Mailempfang-Benutzername' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_ReceiptUserName As Text

    ''' <summary>
    ''' Text-box caption for the receiving password; it closes the TextBoxes region, which holds no
    ''' entries for SSL, account-active or receipt type.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - Mailempfang-Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_MailAdjustment_ReceiptPassword As Text


#End Region

#Region "RadioButtons"


    ''' <summary>
    ''' This entry and the POP3 one below are grouped under "Global_MailAdjustment" in
    ''' the property grid, so an editor finds them in that group,
    ''' with the other mail-setting captions. The grid groups by exact category string.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Mail-Einstellung - Mailempfang-Art - IMAP' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Global_MailAdjustment_ReceiptType_IMAP As Text

    ''' <summary>
    ''' This shares the Global_MailAdjustment group with the IMAP entry, so both choices
    ''' appear together in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Global_MailAdjustment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Mail-Einstellung - Mailempfang-Art - POP3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Global_MailAdjustment_ReceiptType_POP3 As Text

#End Region

#Region "buttons"

    ''' <summary>
    ''' Button captions start here; their names carry no screen segment and their category is
    ''' Global, so they sit in one grid group apart from the mail captions and are typed TextType
    ''' rather than Text.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Neu' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_New As TextType

    ''' <summary>
    ''' Caption for the edit/change button; distinct from btn_ChangeValue further down, which has
    ''' its own caption.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ändern/Bearbeiten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Edit As TextType

    ''' <summary>
    ''' Caption for the delete button; distinct from btn_RemoveValue, so the two can carry different
    ''' wording.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Delete As TextType

    ''' <summary>
    ''' Caption for the close/cancel button, one shared entry described for both meanings.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schließen/Abbrechen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Cancel As TextType

    ''' <summary>
    ''' Caption for the save button, in the shared Global group like every button in this region.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Speichern' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Save As TextType

    ''' <summary>
    ''' Caption for the show/display button.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Show As TextType

    ''' <summary>
    ''' Caption for the retry button.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Wiederholen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Retry As TextType

    ''' <summary>
    ''' Caption for the start button.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Starten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Start As TextType

    ''' <summary>
    ''' Caption for the search button.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suchen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search As TextType

    ''' <summary>
    ''' Caption for the next button; btn_Previous below is its opposite.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nächstes' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Next As TextType

    ''' <summary>
    ''' Caption for the previous button, the counterpart of btn_Next.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Vorheriges' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Previous As TextType

    ''' <summary>
    ''' Caption for the select button.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Auswählen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Select As TextType

    ''' <summary>
    ''' Caption for the OK/confirm button; btn_Yes and btn_No below are separate captions, not
    ''' aliases of this one.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ok/Bestätigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_OK As TextType

    ''' <summary>
    ''' Caption for the yes button, paired with btn_No.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ja' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Yes As TextType

    ''' <summary>
    ''' Caption for the no button, paired with btn_Yes.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nein' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_No As TextType

    ''' <summary>
    ''' Caption for the add button; the AddValue, ChangeValue and RemoveValue captions form a trio
    ''' distinct from btn_New, btn_Edit and btn_Delete.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Hinzufügen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_AddValue As TextType

    ''' <summary>
    ''' Caption for the change button in the Value trio; btn_Edit above is a separate caption.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ändern' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ChangeValue As TextType

    ''' <summary>
    ''' Caption for the remove button in the Value trio; btn_Delete above is a separate caption.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Entfernen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RemoveValue As TextType

    ''' <summary>
    ''' Caption for the and/or operator button; one property holds the caption for this single
    ''' button.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Und/Oder' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Operator As TextType

    ''' <summary>
    ''' Caption for the all-permissions button; it is the last entry, and the four End Region lines
    ''' after it close the nested regions in reverse order of opening.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Alle Berechtigungen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_SetAuthority_All As TextType


#End Region

#End Region

#End Region

#End Region

End Class
