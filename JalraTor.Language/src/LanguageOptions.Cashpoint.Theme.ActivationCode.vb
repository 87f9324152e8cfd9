Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Abgemeldet' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Abgemeldet' an.")>
    Public Overridable Property Cashpoint_MainWindows_LoggedOut As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kunde wählen' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kunde wählen' an.")>
    Public Overridable Property Cashpoint_MainWindows_CustomerSelection As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kein Vertreter' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kein Vertreter' an.")>
    Public Overridable Property Cashpoint_MainWindows_NoAgent As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Keine Zahlungsart' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Keine Zahlungsart' an.")>
    Public Overridable Property Cashpoint_MainWindows_NoPayment As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Farbschema bearbeiten' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Farbschema bearbeiten' an.")>
    Public Overridable Property Cashpoint_Theme_Headline As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Farbschema' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Farbschema' an.")>
    Public Overridable Property Cashpoint_Theme_CaptionTheme As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Bezeichnung' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Bezeichnung' an.")>
    Public Overridable Property Cashpoint_Theme_CaptionName As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Hauptfarbe' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Hauptfarbe' an.")>
    Public Overridable Property Cashpoint_Theme_MainbackgroundName As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Hintergrundfarbe' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Hintergrundfarbe' an.")>
    Public Overridable Property Cashpoint_Theme_ContentbackgroundName As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Bezeichnung' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Bezeichnung' an.")>
    Public Overridable Property Cashpoint_Theme_ContentforegroundName As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Akzentfarbe Hintergrund' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Akzentfarbe Hintergrund' an.")>
    Public Overridable Property Cashpoint_Theme_ButtonbackgroundName As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Akzentfarbe Schrift' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Akzentfarbe Schrift' an.")>
    Public Overridable Property Cashpoint_Theme_ButtonforegroundName As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Kopfzeile' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Kopfzeile' an.")>
    Public Overridable Property Cashpoint_Theme_HeaderforegroundName As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Fußzeile' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Fußzeile' an.")>
    Public Overridable Property Cashpoint_Theme_FooterforegroundName As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Neu' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Neu' an.")>
    Public Overridable Property Cashpoint_Theme_New As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Ändern' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Ändern' an.")>
    Public Overridable Property Cashpoint_Theme_Edit As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Löschen' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Löschen' an.")>
    Public Overridable Property Cashpoint_Theme_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Auswählen' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Auswählen' an.")>
    Public Overridable Property Cashpoint_Theme_Select As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Speichern' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Speichern' an.")>
    Public Overridable Property Cashpoint_Theme_Save As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung 'Abbrechen' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung 'Abbrechen' an.")>
    Public Overridable Property Cashpoint_Theme_Cancel As String

    ''' <summary>
    ''' Hier geben Sie die Meldung 'Das Standardschema kann nicht geändert werden' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Meldung 'Das Standardschema kann nicht geändert werden' an.")>
    Public Overridable Property Cashpoint_Theme_CannotOverrideDefault As String

    ''' <summary>
    ''' Hier geben Sie die Meldung 'Das Standardschema kann nicht gelöscht werden' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Meldung 'Das Standardschema kann nicht gelöscht werden' an.")>
    Public Overridable Property Cashpoint_Theme_CannotDeleteDefault As String

    ''' <summary>
    ''' Hier geben Sie die Meldung 'Soll das Farbschema wirklich gelöscht werden?' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Meldung 'Soll das Farbschema wirklich gelöscht werden?' an.")>
    Public Overridable Property Cashpoint_Theme_DeleteThemeWarning As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Statuszeile 'Belegdruck' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung der Statuszeile 'Belegdruck' an.")>
    Public Overridable Property Cashpoint_StateArea_Printing As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Statuszeile 'Kassenschublade offen' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung der Statuszeile 'Kassenschublade offen' an.")>
    Public Overridable Property Cashpoint_StateArea_CashDrawerOpen As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Statuszeile 'Kartenzahlung' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung der Statuszeile 'Kartenzahlung' an.")>
    Public Overridable Property Cashpoint_StateArea_ECTerminalActive As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Versionsinfo' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Versionsinfo' an.")>
    Public Overridable Property Cashpoint_VersionViewer_Headline As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Abbrechen' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Abbrechen' an.")>
    Public Overridable Property Cashpoint_VersionViewer_Cancel As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Kein Code angegeben' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Kein Code angegeben' an.")>
    Public Overridable Property Cashpoint_ActivationCode_NoCode As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Ungültiger Code' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Ungültiger Code' an.")>
    Public Overridable Property Cashpoint_ActivationCode_InvalidCode As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Code nicht gefunden' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Code nicht gefunden' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CodeNotFound As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gutschein bereits aktiviert' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gutschein bereits aktiviert' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CouponIsAlreadyActivated As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gutschein bereits eingelöst' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gutschein bereits eingelöst' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CouponIsAlreadyUsed As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gutschein nicht für Kasse gültig' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gutschein nicht für Kasse gültig' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CouponNotForCashpoint As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Code mehrfach im System vorhanden' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Code mehrfach im System vorhanden' an.")>
    Public Overridable Property Cashpoint_ActivationCode_MultipleCodeEntries As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Code gültig (noch nicht aktiviert)' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Code gültig (noch nicht aktiviert)' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CodeReadyForActivation As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Code gültig (noch nicht eingelöst)' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Code gültig (noch nicht eingelöst)' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CodeReadyForUse As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gutschein noch nicht aktiviert' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gutschein noch nicht aktiviert' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CouponNotActivated As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gutschein deaktiviert' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gutschein deaktiviert' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CouponDeactivated As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gutschein abgelaufen' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gutschein abgelaufen' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CouponNotYetAvailable As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gutschein abgelaufen' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gutschein abgelaufen' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CouponExpired As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gutschein in Liste' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gutschein in Liste' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CouponBookedInCurrentDocument As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Eingelöst' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Eingelöst' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CodeStateUsed As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Nicht eingelöst' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Nicht eingelöst' an.")>
    Public Overridable Property Cashpoint_ActivationCode_CodeStateNotUsed As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Unbegrenzt gültig' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Unbegrenzt gültig' an.")>
    Public Overridable Property Cashpoint_ActivationCode_AllTimeValid As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gültig ab:' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gültig ab:' an.")>
    Public Overridable Property Cashpoint_ActivationCode_TimeFrom As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gültig bis:' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gültig bis:' an.")>
    Public Overridable Property Cashpoint_ActivationCode_TimeTo As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Zeitraum:' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Zeitraum:' an.")>
    Public Overridable Property Cashpoint_ActivationCode_TimeRange As String

    ''' <summary>
    ''' Hier geben Sie die CodeStatus 'Gültig ab Freischaltung' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die CodeStatus 'Gültig ab Freischaltung' an.")>
    Public Overridable Property Cashpoint_ActivationCode_ValidFromDays As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Zeitraums 'Heute' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Zeitraums 'Heute' an.")>
    Public Overridable Property Cashpoint_DurationString_Today As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Zeitraums 'Gestern' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Zeitraums 'Gestern' an.")>
    Public Overridable Property Cashpoint_DurationString_Yesterday As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Zeitraums 'Vor x Tagen' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Zeitraums 'Vor x Tagen' an.")>
    Public Overridable Property Cashpoint_DurationString_NumberOfDaysAgo As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Zeitraums 'Letzten Monat' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Zeitraums 'Letzten Monat' an.")>
    Public Overridable Property Cashpoint_DurationString_LastMonth As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Zeitraums 'Vor x Monaten' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Zeitraums 'Vor x Monaten' an.")>
    Public Overridable Property Cashpoint_DurationString_NumberOfMonthAgo As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Zeitraums 'Letztes Jahr' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Zeitraums 'Letztes Jahr' an.")>
    Public Overridable Property Cashpoint_DurationString_LastYear As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Zeitraums 'Heute' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Zeitraums 'Heute' an.")>
    Public Overridable Property Cashpoint_DurationString_NumberOfYearsAgo As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Status 'Vertikal' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Status 'Vertikal' an.")>
    Public Overridable Property Cashpoint_HorVert_Vertical As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Status 'Horizontal' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Status 'Horizontal' an.")>
    Public Overridable Property Cashpoint_HorVert_Horizontal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Status 'Artikel' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Status 'Artikel' an.")>
    Public Overridable Property Cashpoint_ArtMg_Article As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Status 'Warengruppe' an.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Status 'Warengruppe' an.")>
    Public Overridable Property Cashpoint_ArtMg_MaterialGroup As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Infofeld - Überschrift' ein.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Infofeld - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Cashpoint_ArticleInfoField_Search_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Infofeld' ein.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Infofeld' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Cashpoint_ArticleInfoField As String
End Class
