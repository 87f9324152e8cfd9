Imports System.ComponentModel
Partial Public Class LanguageOptions
Implements iLanguage_KanBan

    #Region "OfficeSync"

    ''' <summary>
    ''' Every text in this region is an auto-implemented property with no initial value, so it holds
    ''' Nothing until a language set assigns it. Callers get Nothing, not an empty string, for any
    ''' text left unset.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Namen des Standardkalenders zum Abgleich für Portale an (LzNr + Dieser Wert)")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDefaultCalendarName() As String

    ''' <summary>
    ''' The Category attribute files this caption under the OfficeSync group when the object is
    ''' edited in a PropertyGrid, and the Description text is the help that grid shows for the
    ''' selected entry. Because it is Overridable, a derived language class can return its own
    ''' wording instead of the stored value.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Überschrift für Kontakte ein")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncCaptionContact() As String

    ''' <summary>
    ''' The folder heading is held apart from OutlookSyncCaptionContact, so the heading for the
    ''' contacts folder and the heading for contacts can differ, and setting one leaves the other
    ''' unchanged.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Überschrift für das Kontaktverzeichnis ein")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncCaptionContactFolder() As String

    ''' <summary>
    ''' Per its Description, this is the heading above the sync buttons. Like every property in this
    ''' region it has a public setter, so any code holding the object can replace the text at run
    ''' time, and the next read returns the new value.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Überschrift für die Überschrift der Buttons im Sync ein")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncCaptionButtonHeadline() As String

    ''' <summary>
    ''' Holds only the label of the incremental checkbox, not the checkbox state, so it carries no
    ''' True or False value of its own.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Überschrift für die Checkbox inkrementell? ein")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncCaptionContactIncremental() As String

    ''' <summary>
    ''' The Description says the full default address book name is LzNr followed by this value, the
    ''' same pattern it states for OutlookSyncDefaultCalendarName. The property stores only this
    ''' part and joins nothing itself.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Namen des Standardaddressbuch zum Abgleich für Portale an (LzNr + Dieser Wert)")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDefaultAddressbookName() As String

    ''' <summary>
    ''' This text, OutlookSyncMailOneWayNote and WordSyncDocumentOneWayNote are three separate
    ''' one-way notes. Each must be set for every language.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Infotext an, dass Kontakte nur in Richtung Outlook, aber nicht zurück gesynct werden können")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncAddressbookOneWayNote() As String

    ''' <summary>
    ''' Stored independently of OutlookSyncCaptionContact. Both entries show the same Description
    ''' text in a property grid, so an editor has to go by the property name to tell them apart.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Überschrift für Kontakte ein")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncCaptionMail() As String

    ''' <summary>
    ''' Shares its Description text with OutlookSyncAddressbookOneWayNote, so in a property grid
    ''' only the name separates the mail note from the address book note.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Infotext an, dass Kontakte nur in Richtung Outlook, aber nicht zurück gesynct werden können")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncMailOneWayNote() As String

    ''' <summary>
    ''' This text and OfficeSyncUnknownWordVersion are the two separate unknown-version notes, one
    ''' for Outlook and one for Word. Each has to be translated.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Infotext an dass die Outlookversion nicht gefunden werden konnte")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncUnknownOutlookVersion() As String

    ''' <summary>
    ''' The display name of Outlook for this language set. It is plain text, and nothing in this
    ''' class uses it to find or start the application.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Namen von Outlook an")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncOutlookName() As String

    ''' <summary>
    ''' This text and WordSyncNotReady are the two separate not-ready states, one for Outlook and
    ''' one for Word. Translating one does not fill the other.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Zugriff auf Outlook nicht möglich' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncNotReady() As String

    ''' <summary>
    ''' Text for the wrong contact folder state, as its Description puts it. Only the message is
    ''' stored; this class performs no folder check.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Text 'Kontakt-Verzeichnis-falsch' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncWrongFolder() As String

    ''' <summary>
    ''' Per its Description, this stands in for the sender when there are several. The stored text
    ''' is used as it is, so any parentheses must be part of the value.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext '(Mehrere Absender)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncMultipleSenders() As String

    ''' <summary>
    ''' Counterpart of OutlookSyncMultipleSenders for topics. The two are independent, so filling
    ''' one in a language set does not fill the other.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext '(Mehrere Überschriften)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncMultipleTopics() As String

    ''' <summary>
    ''' The task texts from here through OutlookImportProgressImporting are the status lines of a
    ''' contact import. They run from collecting contacts to checking and importing records.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Portale-Kontakte werden ermittelt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportTaskGetPortaleContacts() As String

    ''' <summary>
    ''' By its Description, this is the step that collects Outlook contacts. It sits next to the
    ''' Portale-contact step above, and the two are separate strings.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Outlook-Kontakte werden ermittelt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportTaskGetOutlookContacts() As String

    ''' <summary>
    ''' Names the analysis step for Outlook contacts. It has no link to the per-record text in
    ''' OutlookImportProgressChecking, so the two are translated separately.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Outlook-Kontakte werden analysiert' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportTaskCheckOutlookContacts() As String

    ''' <summary>
    ''' Its Description gives only a wait wording, so nothing ties it to one particular import step.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Bitte warten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportProgressPleaseWait() As String

    ''' <summary>
    ''' By its Description, this is the progress text for each record being analyzed. The property
    ''' stores the phrase alone, with no record number or count built into it, and it performs no
    ''' formatting.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Analysieren von Datensatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportProgressChecking() As String

    ''' <summary>
    ''' Task text for the import phase itself, as opposed to the per-record progress line in
    ''' OutlookImportProgressImporting.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Kontakte werden importiert' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportTaskImportContacts() As String

    ''' <summary>
    ''' The per-record counterpart of OutlookImportTaskImportContacts, in the same way that
    ''' OutlookImportProgressChecking pairs with the analysis task. Task texts and progress texts
    ''' are separate values.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Importieren von Datensatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportProgressImporting() As String

    ''' <summary>
    ''' This text and OutlookImportState_New are the two import states for a record.
    ''' OutlookImportNewMain follows as the state for a record with no assignment.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Bereits vorhanden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportState_AlreadyExisiting() As String

    ''' <summary>
    ''' State text for a new record. The underscore suffix is part of the name only; no enumeration
    ''' value is attached to it in this class.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Neu' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportState_New() As String

    ''' <summary>
    ''' Read as a plain string like the two states above. This class sets up no link between it and
    ''' OutlookImportMainType_None.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Nicht zugeordnet' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportNewMain() As String

    ''' <summary>
    ''' By its Description, this reads as a count of contacts chosen for import. The property holds
    ''' no number and inserts none, so it stores only the wording.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Anzahl Kontakt(e) zum Importieren gewählt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportSelectionCount() As String

    ''' <summary>
    ''' The texts from here through OutlookImportMainType_User are one label per contact type. Each
    ''' is set on its own, and adding a type means adding another property in this group.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Kennung 'Keine Kennung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMainType_None() As String

    ''' <summary>
    ''' The customer label. These type labels are separate strings, not a lookup keyed by type, so
    ''' this class maps no type value to them.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Kennung 'Kunde' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMainType_Customer() As String

    ''' <summary>
    ''' The label whose Description gives the supplier wording. Like its neighbours, it is
    ''' independent, so it is Nothing until it is assigned.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Kennung 'Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMainType_Distributor() As String

    ''' <summary>
    ''' The agent label. It is translated on its own, with no fallback to OutlookImportMainType_None
    ''' when it is unset.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Kennung 'Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMainType_Agent() As String

    ''' <summary>
    ''' The association label. It has the same attributes as the other type labels, so it appears in
    ''' the same OfficeSync group of a property grid.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Kennung 'Verband' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMainType_Association() As String

    ''' <summary>
    ''' The manufacturer label. It is a plain string with no ordering or numeric code attached in
    ''' this class.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Kennung 'Hersteller' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMainType_Manufacturer() As String

    ''' <summary>
    ''' The employee label, and the last entry of the contact type group. Any new type label would
    ''' follow the same attribute pattern.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Kennung 'Mitarbeiter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMainType_User() As String

    ''' <summary>
    ''' This property and OutlookImportMainType_Seperate are stored exactly as entered, with leading
    ''' and trailing spaces kept. Any spacing around the joiner or separator has to be part of the
    ''' value itself.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie das Verbundzeichen der Auflistung ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMainType_Combine() As String

    ''' <summary>
    ''' The separator that pairs with OutlookImportMainType_Combine. For example, joining the labels
    ''' Kunde and Lieferant with a stored value of ", " gives "Kunde, Lieferant", while a bare ","
    ''' gives "Kunde,Lieferant".
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie das Trennzeichen der Auflistung ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookImportMainType_Seperate() As String

    ''' <summary>
    ''' Although it is the Word text, its name has the OfficeSync prefix, not WordSync. A search for
    ''' all Word texts by the WordSync prefix will miss it.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Infotext an dass die Wordversion nicht gefunden werden konnte")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncUnknownWordVersion() As String

    ''' <summary>
    ''' Also carries the OfficeSync prefix while naming Word, unlike the WordSync-prefixed texts
    ''' that follow.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Namen von Word an")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncWordName() As String

    ''' <summary>
    ''' Its name carries the WordSync prefix, while its Description speaks of the Outlook version.
    ''' The help text shown in a property grid therefore names a different program than the prefix.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Überschrift für Outlookversion ein")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property WordSyncCaptionVersion() As String

    ''' <summary>
    ''' The quotation marks in the Description only mark the example wording; they are not part of
    ''' any stored value.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Zugriff auf Word nicht möglich' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property WordSyncNotReady() As String

    ''' <summary>
    ''' Heading for documents on the Word side, kept apart from the Outlook contact and mail
    ''' captions.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Überschrift für Dokumente ein")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property WordSyncCaptionDocuments() As String

    ''' <summary>
    ''' By its Description, documents go only toward Word. The property is display text only and has
    ''' no effect on the direction of any sync.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Infotext an, dass Dokumente nur in Richtung Word, aber nicht zurück gesynct werden können")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property WordSyncDocumentOneWayNote() As String

    ''' <summary>
    ''' This text and OfficeSyncCaptionCurrentProgress are the two separate captions for the current
    ''' step and its progress.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Überschrift für 'Vorgang' ein")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncCaptionCurrentTask() As String

    ''' <summary>
    ''' Kept apart from OfficeSyncCaptionCurrentTask, so the task heading and the progress heading
    ''' can be worded differently.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die Überschrift für 'Fortschritt' ein")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncCaptionCurrentProgress() As String

    ''' <summary>
    ''' This text and OfficeSyncErrorsNone are independent, so the error note and the no-errors text
    ''' each need their own translation.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Infotext an dass Fehler aufgetreten sind")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncErrorNote() As String

    ''' <summary>
    ''' The display name of Portale. Together with OutlookSyncOutlookName and OfficeSyncWordName, it
    ''' lets each language set name all three programs.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie den Namen von Portale an")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncPortaleName() As String

    ''' <summary>
    ''' This and the next two properties hold separate texts for no, one and several differences.
    ''' Each is stored on its own and none is derived from another, so a translation has to fill all
    ''' three.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Keine Unterschiede festgestellt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncItemsIdentical() As String

    ''' <summary>
    ''' Its Description puts a literal 1 in the wording, so the number is part of the text rather
    ''' than inserted into it.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext '1 Unterschied festgestellt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncItemsSingleDifference() As String

    ''' <summary>
    ''' Its Description shows an x where a count goes. The property stores the whole string and
    ''' substitutes nothing, so any x or placeholder in a translation stays exactly as entered.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'x Unterschiede festgestellt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncItemsMultipleDifference() As String

    ''' <summary>
    ''' A differences-found text that carries no count, separate from the count-bearing texts above.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Unterschiede festgestellt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncItemsDiffers() As String

    ''' <summary>
    ''' Shares its Description with OfficeSyncItemsDiffers, so the property grid help is the same
    ''' for both. The two values are still set independently.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Unterschiede festgestellt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncItemsCalculate() As String

    ''' <summary>
    ''' State text for an item that is not synchronized at all, separate from the
    ''' not-yet-synchronized text that follows.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Kein Abgleich' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncItemsNoSync() As String

    ''' <summary>
    ''' Distinct from OfficeSyncItemsNoSync, so the two states can read differently in every
    ''' language.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Noch nicht abgeglichen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncItemsNotSyncedYet() As String

    ''' <summary>
    ''' The last property of the region. It is the no-errors text that pairs with
    ''' OfficeSyncErrorNote.
    ''' </summary>
    <Category("OfficeSync"), Description("Hier geben Sie die den Zustandstext 'Keine Fehler festgestellt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncErrorsNone() As String

    #End Region

End Class
