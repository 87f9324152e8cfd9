' Holds the part of LanguageOptions with the editable texts for the office synchronization area:
' short status texts, protocol lines, and detail states that compare single fields of an entry.
' Each entry is a plain read/write String auto-property with no logic and no tie to any other, so
' its value stays Nothing until something assigns it. The shared attributes put every entry under
' the OfficeSync category with German help text for a property grid. Overridable lets a subclass
' supply its own text for any single entry.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "OfficeSync"

    ''' <summary>
    ''' The three attributes appear unchanged on every property in this region; copy them onto a new
    ''' entry so it joins the same grid category. Content asks designer serialization to write out
    ''' the value's contents. None of these properties has an Implements clause, so in Visual Basic
    ''' none of them by itself fulfils a member of the iLanguage_KanBan interface declared on this
    ''' class.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Zustandstext '1 Fehler festgestellt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncErrorsSingle As String

    ''' <summary>
    ''' Paired with OfficeSyncErrorsSingle. Its sample text has a literal 1, while this one has an x
    ''' where a count stands, so only this variant's text carries a spot for a number.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Zustandstext 'x Fehler festgestellt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncErrorsMultiple As String

    ''' <summary>
    ''' The item-state texts here and in the next entry each describe a single element's condition,
    ''' not a count, so their samples carry no placeholder.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Zustandstext 'Element nicht vorhanden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncItemNotAvailable As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Zustandstext 'Element gelöscht' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncItemDeleted As String

    ''' <summary>
    ''' Status text for an element without a date, going by its sample; like the other status texts
    ''' it is a complete phrase with no marker inside.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Zustandstext 'Kein Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncNoDate As String

    ''' <summary>
    ''' Its sample reads as a progress message for loading and checking one element, in the same
    ''' status group as the error and item texts above.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Zustandstext 'Lade und Prüfe Element' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncLoadItem As String

    ''' <summary>
    ''' A version label rather than a sentence. Its Description has no closing verb, unlike most
    ''' entries, but that affects only the help text.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die Bezeichung für eine Version vor Office 97 an"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncOlderVersionThan97 As String

    ''' <summary>
    ''' The label for the last synchronization. Like the entry above, it is a label, not a full
    ''' status message.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die Bezeichung für letzter Abgleich"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncLastSync As String


    ''' <summary>
    ''' The protocol texts start here, named with a SyncProtocol part. They share the OfficeSync
    ''' category with the status and detail texts, and a grid sorting alphabetically, the default
    ''' for PropertyGrid, orders them by name, not by the order declared here.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Neuer Outlook-Kalender wird angelegt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_NewCalendar As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Neuer Kontakt-Ordner wird angelegt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_NewContactFolder As String

    ''' <summary>
    ''' In this sample and the next, xyz marks where the mail's name goes, at the end of the phrase.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Lese Mail ein xyz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_ImportMail As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Lösche Mail xyz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_DeleteMail As String

    ''' <summary>
    ''' The samples from here to the insert entries contain the marker #ENTRY# inside quotes. A
    ''' translation keeps the marker spelled exactly that way so the text stays in the shape its
    ''' Description shows.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Eintrag in Portale '#ENTRY#' wird von Outlook aus aktualisiert' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_SyncItemUpdatePortaleFromOutlook As String

    ''' <summary>
    ''' The name gives the direction: the side after "Update" is changed, and the side after "From"
    ''' is the source. The entry above is the same action with the two sides swapped.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Eintrag in Outlook '#ENTRY#' wird von Portale aus aktualisiert' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_SyncItemUpdateOutlookFromPortale As String

    ''' <summary>
    ''' Deletion texts come as a pair, one per side, and the name says on which side the entry is
    ''' removed.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Eintag in Outlook '#ENTRY#' wird gelöscht' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_SyncItemDeleteInOutlook As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Eintrag in Portale '#ENTRY#' wird gelöscht' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_SyncItemDeleteInPortale As String

    ''' <summary>
    ''' Insert texts also come as a pair, for copying an entry that exists on only one side to the
    ''' other.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Eintrag aus Portale '#ENTRY#' wird in Outlook eingetragen' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_SyncItemInsertIntoOutlookFromPortale As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Eintrag aus Outlook '#ENTRY#' wird in Portale eingetragen' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncProtocol_SyncItemInsertIntoPortaleFromOutlook As String


    ''' <summary>
    ''' Same pattern as the mail import and delete texts, with xyz standing for a document instead
    ''' of a mail.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Lese Dokument ein xyz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WordSyncProtocol_ImportDocument As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Lösche Dokument xyz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WordSyncProtocol_DeleteDocument As String


    ''' <summary>
    ''' The load text and the load error text form a pair; both samples end with xyz where the file
    ''' name goes.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Lade Datei xyz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncProtocol_LoadFile As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Fehler beim Laden von Datei xyz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncProtocol_LoadFileError As String


    ''' <summary>
    ''' A progress line shown before elements are listed, going by its sample; it carries no
    ''' placeholder.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Auflistung der Elemente wird erstell' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncProtocol_ListElements As String

    ''' <summary>
    ''' The sample ends in "ID: " with a trailing space. Unlike the xyz and #ENTRY# samples, nothing
    ''' marks a spot inside the text, so a translation keeps the ending in the same form.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Keine Aktion für das Objekt mit der ID: ' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncProtocol_NoActionForObject As String

    ''' <summary>
    ''' Its sample reads as the closing protocol line for a finished element synchronization.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Protokolltext 'Elementabgleich abgeschlossen' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OfficeSyncProtocol_SyncDone As String


    ''' <summary>
    ''' The detail-state texts start here, named with a SyncDetail part. This one covers a state the
    ''' sample calls unknown.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Unbekannt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_UnknownState As String

    ''' <summary>
    ''' This entry and the next each name one side that has no entry, going by their samples.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Kein Eintrag in Outlook' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_NoOutlookEntry As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Kein Eintrag in Portale' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_NoPortaleEntry As String

    ''' <summary>
    ''' A general equality state for a whole entry, as opposed to the per-field identical and
    ''' differs pairs that follow.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Eintrag identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_EntryEquals As String


    ''' <summary>
    ''' The only entry with a Mail part in its name; its sample is about the street value.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Straße unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Mail_StreetDiffers As String

    ''' <summary>
    ''' Calendar detail states come in identical and differs pairs for title, date and text, each
    ''' pair declared next to each other.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Titel identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Calendar_TitleIdentical As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Titel unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Calendar_TitleDiffers As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Datum identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Calendar_DateIdentical As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Datum unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Calendar_DateDiffers As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Text identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Calendar_TextIdentical As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Text unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Calendar_TextDiffers As String


    ''' <summary>
    ''' Contact detail states follow the same identical and differs pairing, field by field,
    ''' starting with the first name.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Vorname identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_FirstNameIdentical As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Vorname unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_FirstNameDiffers As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Text identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_LastNameIdentical As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Nachname unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_LastNameDiffers As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Text identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_SalutationIdentical As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Nachname unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_SalutationDiffers As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Nachname identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_CompanyIdentical As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Firma unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_CompanyDiffers As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Email identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_EmailIdentical As String

    ''' <summary>
    ''' Email pair, declared as the differs half right after its identical half, like the other
    ''' contact fields.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Email unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_EmailDiffers As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Telefon identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_PhoneIdentical As String

    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Telefon unterschiedlich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_PhoneDiffers As String

    ''' <summary>
    ''' Last entry before #End Region; new OfficeSync texts go above that line to stay inside the
    ''' region.
    ''' </summary>
    <Category("OfficeSync"),
    Description("Hier geben Sie die den Detailzustand 'Fax identisch' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property OutlookSyncDetail_Contact_FaxIdentical As String
#End Region

End Class
