' Declares the article and office-sync entries of the LanguageOptions text catalogue as
' Overridable properties, each holding one caption or message for a screen element or dialog.
' CategoryAttribute groups the entries in a property grid under Article_Paper,
' Article_VariantNote, Article_AdditionalFilter and OfficeSync, and DescriptionAttribute supplies
' the German help line shown to whoever edits the texts. Most properties are auto-implemented and
' marked DesignerSerializationVisibility.Content, so the designer serializer writes out their
' contents. The three Message_ArticleVariantNote properties instead read and write separate
' _Private fields. Nothing here computes a value: each property returns exactly what was last
' assigned to it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan



#Region " Artikel Dokumente "
    ''' <summary>
    ''' String auto-property, so it is Nothing until something assigns it. The #return# token named
    ''' in the description is stored literally as typed; Get hands back the raw string with the
    ''' token still in it.
    ''' </summary>
    <CategoryAttribute("Article_Paper"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Dokumente - Dokument existiert nicht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Paper_NotExist As String
#End Region

#Region "Allgemeine Varianten"
    ''' <summary>
    ''' Typed TextType, like every btn_ caption in this class, while labels, text boxes and
    ''' headlines use Text. Keep that split when adding a button caption so it matches its siblings
    ''' and is handled the same way by the serializer setting above it.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Variant-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_VariantNote As TextType

    ''' <summary>
    ''' Headline caption for the variant-feature screen. It sits in the same Article_VariantNote
    ''' category as the button, so the property grid lists them together.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_VariantNote_Headline As Text

    ''' <summary>
    ''' Separate caption for the heading above the list of entries, distinct from the screen
    ''' headline above.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_VariantNote_Headline_Register As Text

    ''' <summary>
    ''' The lbl_ entries for VariantType, Variant and Info each have a txt_ counterpart further down
    ''' with the same suffix, one for the caption beside a field and one for the field itself.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Varianten-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_VariantNote_VariantType As Text

    ''' <summary>
    ''' Label caption for a single variant, paired with txt_Article_VariantNote_Variant.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Variante' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_VariantNote_Variant As Text

    ''' <summary>
    ''' Label caption for the info field, paired with txt_Article_VariantNote_Info and with the
    ''' list-view column lsv_clm_VariantNote_Info.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_VariantNote_Info As Text

    ''' <summary>
    ''' Text-box entry for the variant set, matching lbl_Article_VariantNote_VariantType by suffix.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variant-Merkmal - Varianten-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_VariantNote_VariantType As Text

    ''' <summary>
    ''' Text-box entry for the single variant, matching lbl_Article_VariantNote_Variant.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variant-Merkmal - Variante' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_VariantNote_Variant As Text

    ''' <summary>
    ''' Text-box entry for the info field, matching lbl_Article_VariantNote_Info.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variant-Merkmal - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_VariantNote_Info As Text

    ''' <summary>
    ''' Plain String rather than Text, like the other lsv_clm_ entry. Unlike
    ''' lsv_clm_Article_AdditionalFilter_Text its name has no Article_ segment, so any lookup by
    ''' name must use it exactly as written.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variant-Merkmal - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_VariantNote_Info As String

    ''' <summary>
    ''' Explicit property over Message_ArticleVariantNoteDelete_Private. It carries no
    ''' DesignerSerializationVisibility attribute, so the default Visible setting applies and the
    ''' string value itself is serialized, not its contents.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Nachricht für das Löschen von Artikel - Variant-Merkmal Informationen ein.")>
    Public Overridable Property Message_ArticleVariantNoteDelete As String
        Get
            ' Returns the field as stored, with no fallback text when it was never assigned.
            Return Message_ArticleVariantNoteDelete_Private
        End Get
        Set(value As String)
            ' Stores the value with no trimming or checks, so Nothing and an empty string both
            ' pass through, and the next Get returns them unchanged.
            Message_ArticleVariantNoteDelete_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The category is spelled "Article_VariantNote", so the property grid shows this message
    ''' with the other Article_VariantNote entries.
    ''' The editor description allows #return# for a line break, #Zeit# for the deletion date and
    ''' time, and #Benutzer# for the user who deleted the record.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overridable Property Message_ArticleVariantNoteRecordKilled As String
        Get
            ' Plain pass-through read; the placeholders stay as literal tokens in the returned
            ' string.
            Return Message_ArticleVariantNoteRecordKilled_Private
        End Get
        Set(value As String)
            ' Plain pass-through write into Message_ArticleVariantNoteRecordKilled_Private, with
            ' no validation that the placeholders are present.
            Message_ArticleVariantNoteRecordKilled_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Same explicit-property pattern as the two messages above. Its description names no
    ''' placeholder tokens, unlike the record-killed message.
    ''' </summary>
    <CategoryAttribute("Article_VariantNote"), DescriptionAttribute("Hier geben Sie die Nachricht ein, dass die Variant-Merkmal Information für den Artikel bereits im System vorhanden ist.")>
    Public Overridable Property Message_ArticleVariantNoteDoubleRecord As String
        Get
            ' Returns Message_ArticleVariantNoteDoubleRecord_Private as stored.
            Return Message_ArticleVariantNoteDoubleRecord_Private
        End Get
        Set(value As String)
            ' Writes the value into Message_ArticleVariantNoteDoubleRecord_Private unchanged, so
            ' Nothing and empty strings are kept.
            Message_ArticleVariantNoteDoubleRecord_Private = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Opens the Article_AdditionalFilter group, which follows the same layout as the
    ''' variant-feature group: a button, headline labels, a label and text-box pair, a list-view
    ''' column, and then String messages.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Zusatz-Filter (Shop)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_AdditionalFilter As TextType

    ''' <summary>
    ''' Headline caption for the additional-filter screen.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Filter (Shop) - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalFilter_Headline As Text

    ''' <summary>
    ''' Separate Text value from the headline above, so the two captions can differ even though they
    ''' share a description.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Filter (Shop) - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalFilter_Register As Text

    ''' <summary>
    ''' Label caption for the filter text, paired with txt_Article_AdditionalFilter_Text by suffix.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Filter (Shop) - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalFilter_Text As Text

    ''' <summary>
    ''' Text-box entry for the filter text, matching lbl_Article_AdditionalFilter_Text.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatz-Filter (Shop) - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalFilter_Text As Text

    ''' <summary>
    ''' String column caption, the additional-filter counterpart of lsv_clm_VariantNote_Info.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Zusatz-Filter (Shop) - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_AdditionalFilter_Text As String

    ''' <summary>
    ''' From here on, the additional-filter messages are String auto-properties marked Content. The
    ''' variant-feature messages instead use explicit properties over _Private fields.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_AdditionalFilter_Delete As String

    ''' <summary>
    ''' The description offers #return#, #Zeit# and #Benutzer#. The value keeps whichever of those
    ''' tokens the editor typed, exactly as entered.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_AdditionalFilter_Killed As String

    ''' <summary>
    ''' Duplicate-entry message for this group. Its description offers only #return#, not the time
    ''' or user tokens.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Doppelter Zusatz-Filter' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_AdditionalFilter_DoubleRecord As String

    ''' <summary>
    ''' Success message for automatic sequential creation, paired with
    ''' msg_Article_AdditionalFilter_Automatic_Failed below.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Fortlaufende Erstellung - Korrekt ausgeführt' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_AdditionalFilter_Automatic_OK As String

    ''' <summary>
    ''' Failure counterpart of msg_Article_AdditionalFilter_Automatic_OK. Both accept only the
    ''' #return# token according to their descriptions.
    ''' </summary>
    <CategoryAttribute("Article_AdditionalFilter"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Fortlaufende Erstellung - Fehlgeschlagen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_AdditionalFilter_Automatic_Failed As String

    ''' <summary>
    ''' Opens the OfficeSync captions. The first four buttons are the detail buttons for calendar,
    ''' contact, mail and document synchronization.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Outlook-Kalender-Abgleich Details' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_DetailsOutlookStartCalendarSync As TextType

    ''' <summary>
    ''' Detail button for the contact synchronization, a separate TextType value from the calendar
    ''' one.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Outlook-Kontakt-Abgleich Details' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_DetailsOutlookStartContactSync As TextType

    ''' <summary>
    ''' Detail button for the mail synchronization.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Outlook-Mail-Abgleich Details' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_DetailsOutlookStartMailSync As TextType

    ''' <summary>
    ''' Detail button for the document synchronization.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Word-Dokument-Abgleich Details' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_DetailsWordStartDocumentSync As TextType

    ''' <summary>
    ''' Start, cancel, close, details, search and new-main buttons follow. Each is its own TextType,
    ''' so changing one caption leaves the others untouched.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Abgleich starten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_StartOfficeSync As TextType

    ''' <summary>
    ''' Cancel-button caption, separate from the close-window caption that follows.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Abgleich schließen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_CancelOfficeSync As TextType

    ''' <summary>
    ''' Close-window caption.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Fenster schließen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_CloseOfficeSync As TextType

    ''' <summary>
    ''' Generic details caption, separate from the four specific detail buttons above.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Details' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_DetailsOfficeSync As TextType

    ''' <summary>
    ''' Search-button caption.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Suchen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_SearchOfficeSync As TextType

    ''' <summary>
    ''' Separate TextType from btn_SearchOfficeSync, so the two captions can be set independently
    ''' despite the shared description text.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Suchen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_NewMainOfficeSync As TextType

#Region "Header"

    ''' <summary>
    ''' Header captions are Text, not TextType, so they follow the label convention rather than the
    ''' button one.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Outlookabgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_OutlookSync As Text

    ''' <summary>
    ''' Calendar-sync header, a separate Text value from the overall LabelHeadline_OutlookSync
    ''' header.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Outlookkalenderabgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_OutlookCalendarSync As Text

    ''' <summary>
    ''' Contact-sync header.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Outlookkontaktabgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_OutlookContactSync As Text

    ''' <summary>
    ''' Mail-sync header.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Outlookmailabgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_OutlookMailSync As Text

    ''' <summary>
    ''' Contact-import header, separate from the contact-sync header above it.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Outlookkontakteinlesung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_OutlookContactImport As Text

    ''' <summary>
    ''' Overall document-sync header, separate from the specific LabelHeadline_WordDocumentSync
    ''' below.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Wordabgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_WordSync As Text

    ''' <summary>
    ''' Document-sync header.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Worddokuentabgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_WordDocumentSync As Text

    ''' <summary>
    ''' Import-state header.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Outlookimport' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_OfficeImportState As Text

    ''' <summary>
    ''' Sync-state header, a separate Text value from LabelHeadline_OfficeImportState so the two
    ''' state headings can differ.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Outlookkalenderabgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_OfficeSyncState As Text

    ''' <summary>
    ''' Error heading shown alongside the sync-state and sync-detail headings.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'AbgleichFehler' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_OfficeSyncError As Text

    ''' <summary>
    ''' Detail heading of the synchronization window.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Header-Labels für 'Abgleichdetails' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_OfficeSyncDetail As Text

#End Region

#Region "DataLabel"
    ''' <summary>
    ''' Field captions for a calendar entry: title, start and end. All three are Text values in the
    ''' OfficeSync category.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Titel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_CalendarCaptionFieldTitle As Text

    ''' <summary>
    ''' Start-time caption, the second of the three calendar captions.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_CalendarCaptionFieldStart As Text

    ''' <summary>
    ''' End-time caption, the last of the three calendar field captions.
    ''' </summary>
    <CategoryAttribute("OfficeSync"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Ende' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_OutlookSync_CalendarCaptionFieldEnd As Text

#End Region

End Class
