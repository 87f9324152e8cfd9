' Holds the translatable message-box texts for admin reminders, two-factor sign-in, login, program
' shutdown checks, communication entries and record maintenance, as one part of the partial
' LanguageOptions class. Every member is an auto-implemented String property with no logic, so
' each starts as Nothing until a value is assigned. Category("Messages") groups all of them under
' one heading in a PropertyGrid, and the German Description is shown there as help for the
' selected entry. Several descriptions name #...# placeholder tokens, which the strings hold
' exactly as typed. Overridable lets a derived language class replace any single text.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Messages"

#Region "Category : Main"

#Region "Sub-Category: Admin"

    ''' <summary>
    ''' A yes/no question about whether to keep reminding that a new bank import is available. Its
    ''' description documents two tokens: #return# for a line break and #date# for the date of the
    ''' file. A translation must keep both spelled exactly, with the hash signs.
    ''' DesignerSerializationVisibility.Content is set on this property and the next four only;
    ''' every later property keeps the default serialization setting.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Frage für 'Haupt - Neuer Kreditinstitut-Import verfügbar - weiter Erinnern?' ein." & vbNewLine &
                   "Platzhalter #return# - für Umbruch" & " | " & "#date# - für Datum - Stand der Datei")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Admin_NewBankImport_Reminder As String

    ''' <summary>
    ''' Documents only the #return# token. This text and the next form a pair of reminders about a
    ''' new document number range: this one is for billing, the next for the commercial agency
    ''' records marked HV.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Frage für 'Haupt - Erinnerung - Neuer Beleg-Nummernkreis - Faktura' ein." & vbNewLine &
                   "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Admin_Reminder_NewBillingNumber As String

    ''' <summary>
    ''' Counterpart of the billing number reminder above, with the same single #return# token, so
    ''' the two texts can share their wording apart from the range they name.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Frage für 'Haupt - Erinnerung - Neuer Beleg-Nummernkreis - HV' ein." & vbNewLine &
                   "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Admin_Reminder_NewCommercialAgencyNumber As String

    ''' <summary>
    ''' Shown when the postcode import has finished. Like the bank import reminder, it documents
    ''' #return# and #date#, where the date is the date of the imported file.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Frage für 'Postleitzahlen-Import Komplett?' ein." & vbNewLine &
                   "Platzhalter #return# - für Umbruch" & " | " & "#date# - für Datum - Stand der Datei")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PostCode_Import_Complete As String

    ''' <summary>
    ''' Phrased as a query before data maintenance copies suppliers found on documents into the
    ''' customer-supplier info. Its description lists #return# and #date#, the same tokens as the
    ''' import texts above it.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Abfrage für 'Datenpflege - Automatische Hinterlegung der Lieferanten aus Belege zu Kunden-Lieferantinfo' ein." & vbNewLine &
                   "Platzhalter #return# - für Umbruch" & " | " & "#date# - für Datum - Stand der Datei")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DataAdministration_SetCustomerDistributorInfo_FromDocuments As String

#End Region 'Main - Administration

#End Region 'Main

#Region "2FA"

    ''' <summary>
    ''' This is the only headline property in this file; every other entry here holds a message
    ''' body. The two missing-address messages below separate an employee or agent account from an
    ''' administrator account.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Überschrift einer Message-Box für das Fehlen der Mail-Adress innerhalb der Zwei-Faktor-Authentifizierung ein.")>
    Public Overridable Property MessageBox_TFA_MailAddressIsMissing_Headline As String

    ''' <summary>
    ''' Covers the case where the employee or agent account has no mail address. The administrator
    ''' case has its own text in the next property.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Fehlen der Mail-Adress innerhalb der Zwei-Faktor-Authentifizierung 'Mitarbeiter/Vertreter' ein.")>
    Public Overridable Property MessageBox_TFA_MailAddressIsMissing As String

    ''' <summary>
    ''' Administrator variant of the missing mail address message, kept apart so that the wording
    ''' can differ from the employee one.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Fehlen der Mail-Adress innerhalb der Zwei-Faktor-Authentifizierung 'Administrator' ein.")>
    Public Overridable Property MessageBox_TFA_AdminMailAddressIsMissing As String

    ''' <summary>
    ''' Prompt for the token entry in two-factor sign-in. The next property holds the text shown
    ''' when that entry fails.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Token-Eingabe der Zwei-Faktor-Authentifizierung ein.")>
    Public Overridable Property MessageBox_TFA_TokenInput As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für eine fehlgeschlagene Token-Eingabe der Zwei-Faktor-Authentifizierung ein.")>
    Public Overridable Property MessageBox_TFA_TokenInputFailed As String

#End Region 'Anmeldung - 2FA

#Region "Login"

#Region "optik"
    ''' <summary>
    ''' Shown when the Optik file does not exist. It sits in the login region, apart from the other
    ''' login texts.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Fehlen der Optik-Datei ein.")>
    Public Overridable Property MessageBoxInexistentOptik As String
#End Region


    ''' <summary>
    ''' Login message for a wrong password. No placeholder tokens are documented for it.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für ein falsch eingegebenes Passwort ein.")>
    Public Overridable Property MessageBoxPassWordWrong As String

    ''' <summary>
    ''' Login message for a user who is already logged in.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für einen bereits angemeldeten Benutzer ein.")>
    Public Overridable Property MessageBoxUserAlreadyLoggedIn As String

#End Region 'Anmeldung

#Region "Other"

    ''' <summary>
    ''' General confirmation before a delete. The Datenpflege region further down has separate
    ''' delete texts for each kind of record.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Bestätigung eines Löschvorgangs ein.")>
    Public Overridable Property MessageBoxDelete As String

    ''' <summary>
    ''' Confirmation before editing is cancelled, so that unsaved input is not dropped without
    ''' asking.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Bestätigung eines Bearbeitungs-Abbruchs ein.")>
    Public Overridable Property MessageBoxCancelProcess As String

    ''' <summary>
    ''' A question asked before the program ends. The next property is the other case, a notice that
    ''' the program cannot end because an edit is still open.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Abfrage zur Beendigung des Programms ein.")>
    Public Overridable Property MessageBoxProgramEnd As String

    ''' <summary>
    ''' A notice rather than a question: the employee is in edit mode, so ending the program is not
    ''' possible.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Benachrichtigung ein, dass sich der Mitarbeiter in einem Bearbeitungsmodus befindet und eine Beendigung des Programms nicht möglich ist.")>
    Public Overridable Property MessageBoxInProcess As String

    ''' <summary>
    ''' Documents two tokens, #anzuser# for the number of users already logged in and #anzmaxuser#
    ''' for the allowed number. For example, a stored text such as 'Bereits #anzuser# von
    ''' #anzmaxuser# Benutzern' must keep both tokens so that both counts can go into it.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Überschreiten der maximnalen Benutzeranzahl ein." & vbNewLine &
                   "#anzuser# für Anzahl der bereits angemeldeten Benutzer |" &
                   " #anzmaxuser# für Anzahl der zulässigen Benutzer ")>
    Public Overridable Property MessageBoxMaxUserCountExceeded As String

    ''' <summary>
    ''' Documents #anzds# for the number of marked records. A text like 'Aktion für #anzds#
    ''' Datensätze ausführen?' keeps the token in place of the count.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Ausführung an X markierten Datensätzen ein." & vbNewLine &
                   "#anzds# für Anzahl der markierten Datensätze")>
    Public Overridable Property MessageBoxProcessMarkedRecords As String

#Region "ext today now"

    ''' <summary>
    ''' Notice that Word documents are still open and may be taken over as events. The next property
    ''' covers open mails in the same way.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Benachrichtigung ein, dass noch offene Word-Dokumente vorliegen, welche ggf. als Ereignis übernommen werden sollen.")>
    Public Overridable Property MessageBoxWordInstanceOpen As String

    ''' <summary>
    ''' Mail counterpart of the Word notice. No tokens are documented for it.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Benachrichtigung ein, dass noch offene E-Mails vorliegen, welche ggf. als Ereignis übernommen werden sollen.")>
    Public Overridable Property MessageBoxOutlookInstanceOpen As String

    ''' <summary>
    ''' Documents #return# for a line break and #ds# for the number of files still open through the
    ''' briefcase.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Benachrichtigung ein, dass noch offene Dateien über den Aktenkoffer geöffnet wurden. - Platzhalter: " &
                    "#return# für Umbruch, " &
                    "#ds# für Anzahl der Dateien")>
    Public Overridable Property MessageBoxBriefCaseOpen As String

    ''' <summary>
    ''' Documents #return# and #forms#. #forms# stands for the names of the open forms, separated by
    ''' CR line breaks, so the text should leave room for a list of several lines.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Benachrichtigung ein, dass noch Formulare geöffnet sind. - Platzhalter: " &
                    "#return# für Umbruch, " &
                    "#forms# für die Namen der Formulare - CR-gerennt")>
    Public Overridable Property MessageBoxFormsOpen As String
#End Region

#End Region 'Other

#Region "Einzelschritt Selection-Contact"

    ''' <summary>
    ''' Confirmation before selection relations are deleted. It is the only entry in the
    ''' selection-contact region.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Bestätigung eines Löschvorgangs von Selektionsbeziehungen ein.")>
    Public Overridable Property MessageBoxDeleteSelect As String

#End Region 'Einzelschritt Selection-Contact

#Region "Einzelschritt Calendar"

#End Region 'Einzelschritt Calendar

#Region "Einzelschritt Communication"

    ''' <summary>
    ''' Confirmation before communications are deleted. Deletion accepts several selected entries,
    ''' unlike editing and copying below.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Bestätigung eines Löschvorgangs von Kommunikationen ein.")>
    Public Overridable Property MessageBoxDeleteCommunication As String

    ''' <summary>
    ''' Shown when more than one communication is selected for editing, because editing accepts
    ''' exactly one entry while deletion accepts several.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box bei der Auswahl von mehr als einer Kommunikation zur Bearbeitung, ein. Bei der Bearbeitung ist im Gegensatz zur Löschung nur eine Kommunikation zulässig.")>
    Public Overridable Property MessageBoxMultiEditCommunication As String

    ''' <summary>
    ''' A second delete text for a single communication entry, separate from
    ''' MessageBoxDeleteCommunication above.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines mKumunikationseintrages ein.")>
    Public Overridable Property msgCommunicationDelete As String

    ''' <summary>
    ''' This and the next property form a yes/no pair for turning the newsletter on or off for a
    ''' mail address.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Aktivieren einer Mailadresse für den Newsletter ein.")>
    Public Overridable Property msgChangeMailNewsletter_yes As String

    ''' <summary>
    ''' Counterpart of the activate text above, shown when a mail address is taken off the
    ''' newsletter.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Deaktivieren einer Mailadresse für den Newsletter ein.")>
    Public Overridable Property msgChangeMailNewsletter_no As String

    ''' <summary>
    ''' Same rule as multi-edit but for copying: only one communication can be copied at a time, so
    ''' selecting more shows this text.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box bei der Auswahl von mehr als einer Kommunikation zum Kopieren, ein. Bei der Bearbeitung ist im Gegensatz zur Löschung nur eine Kommunikation zulässig.")>
    Public Overridable Property MessageBoxMultiCopyCommunication As String


#End Region 'Einzelschritt Communication

#Region "Register Selection"

#Region "Stammsatz"

#End Region 'Stammsatz

#End Region 'Register Selection

#Region "Probe"

#End Region 'Probe

#Region "Datenpflege"

    ''' <summary>
    ''' This and the next property are a pair of navigation notices, for reaching the first record
    ''' and the last record.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Erreichen des Anfangs der Datensätze ein.")>
    Public Overridable Property MessageBoxDataSetBegin As String


    ''' <summary>
    ''' End-of-records counterpart of MessageBoxDataSetBegin.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Erreichen des Ende der Datensätze ein.")>
    Public Overridable Property MessageBoxDataSetEnd As String

    ''' <summary>
    ''' The delete confirmations from here on are split by kind of record, so each kind can have its
    ''' own wording.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Haupt-Datensatzes ein.")>
    Public Overridable Property MessageBoxDataSetMainDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Adress-Datensatzes ein.")>
    Public Overridable Property MessageBoxDataSetAddressDelete As String

    ''' <summary>
    ''' This and the next two properties cover the billing, customer and supplier add-on info of a
    ''' main record.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen der Faktura-Zusatzinformation ein.")>
    Public Overridable Property MessageBoxDataSetMainBillingAddonDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen der Kunden-Zusatzinformation ein.")>
    Public Overridable Property MessageBoxDataSetMainCustomerAddonDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen der Lieferanten-Zusatzinformation ein.")>
    Public Overridable Property MessageBoxDataSetMainDistributorAddonDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Adress-Datensatzes ein.")>
    Public Overridable Property MessageBoxDataSetStandardAddressDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Ereignis-Datensatzes ein.")>
    Public Overridable Property MessageBoxDataSetEventDelete As String

    ''' <summary>
    ''' Delete text for the contact person's extra info. The next property handles a duplicate pass
    ''' number in that same info.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen der Zusatzinformation des Ansprechpartners ein.")>
    Public Overridable Property MessageBoxDataSetContactPersonAdditionalInfoDelete As String

    ''' <summary>
    ''' Shown when a pass number entered for a contact person already exists.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für die Eingabe einer bereits existierenden Passnummer ein.")>
    Public Overridable Property MessageBoxDataSetContactPersonAdditionalInfo_PassNumberExist As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen der Adress-Notiz ein.")>
    Public Overridable Property MessageBoxDataSetAddressNoticeDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen der Adress-Info ein.")>
    Public Overridable Property MessageBoxDataSetAddressInfoDelete As String

    ''' <summary>
    ''' Covers a photo of either an address or a contact person, so the wording should fit both.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen des Foto`s der Addresse / des Ansprechpartners ein.")>
    Public Overridable Property MessageBoxDataSetAddressImageDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen der Signatur des Ansprechpartners ein.")>
    Public Overridable Property MessageBoxDataSetContactpersonSignatureDelete As String

    ''' <summary>
    ''' This and the next three properties are delete texts for the lookup types: article type,
    ''' delivery type, payment type and event type.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Artikel-Art-Datensatzes ein.")>
    Public Overridable Property MessageBoxDataSetArticleCharacterDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Liefer-Art-Datensatzes ein.")>
    Public Overridable Property MessageBoxDataSetDeliveryConditionDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Zahlungs-Art-Datensatzes ein.")>
    Public Overridable Property MessageBoxDataSetPaymentPracticeDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Ereignis-Art-Datensatzes ein.")>
    Public Overridable Property MessageBoxDataSetEventTypeDelete As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Deaktivieren einer Rubrik in den Konstanten (z.B. Stammsatz-Type bei hinterlegten Kunden, Lieferanten o.a.).")>
    Public Overridable Property MessageBoxDisableRubricNotOk As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Deaktivieren einer Rubrik in den Konstanten (z.B. Stammsatz-Type bei hinterlegten Kunden, Lieferanten o.a.).")>
    Public Overridable Property MessageBoxDeleteRecordWithMembership As String

    ''' <summary>
    ''' General message for a failed list import. The texts that follow cover lists imported into
    ''' the wrong place.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Auftreten eines Fehlers beim Import von Listen ein.")>
    Public Overridable Property MessageBoxReportImportError As String

    ''' <summary>
    ''' Shown when a list goes into a rubric not meant for it, that is template lists or own lists.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box für das Importieren einer Liste in ene nicht dafür vorgesehene Rubrik (Vorlage-Liste oder Eigene-Liste) ein.")>
    Public Overridable Property MessageBoxReportImportNotTemplateDefault As String

    ''' <summary>
    ''' This and the next three properties reject a list whose type does not match the target: main
    ''' record, address, contact person or article lists.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Stammsatz-Liste ist, in der Stammsatz-Listen zu importieren.")>
    Public Overridable Property MessageBoxReportImportNotReportMain As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Adress-Liste ist, in Adress-Listen zu importieren.")>
    Public Overridable Property MessageBoxReportImportNotReportAddress As String

    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Ansprechpartner-Liste ist, in Ansprechpartner-Listen zu importieren.")>
    Public Overridable Property MessageBoxReportImportNotReportContactPerson As String

    ''' <summary>
    ''' Article-list counterpart of the three type-mismatch messages above.
    ''' </summary>
    <Category("Messages")>
    <[Description]("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Artikel-Liste ist, in Artikel-Listen zu importieren.")>
    Public Overridable Property MessageBoxReportImportNotReportArticle As String

#End Region 'Datenpflege

#End Region 'Nachrichten
End Class
