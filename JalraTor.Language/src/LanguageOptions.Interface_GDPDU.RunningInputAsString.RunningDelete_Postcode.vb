Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan


  ''' <summary>
  ''' Delete of Event
  ''' </summary>
  <Category("RunningDelete_Event"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Ereignisse - Abfrage - Löschung vollziehen' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Event_Execute() As String


  ''' <summary>
  ''' QuestionEnd "Shall the deletion be executed?"
  ''' </summary>
  <Category("RunningDelete_Event"),
  Description("Hier geben Sie die Abfrage für 'Löschung fortlaufend - Löschung der Ereignisse - Löschungen fortlaufend - Löschungen speichern' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Event_QuestionEnd() As String

  ''' <summary>
  ''' Rollback
  ''' </summary>
  <Category("RunningDelete_Event"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Ereignisse - Löschungen fortlaufend - abgebrochen' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Event_Rollback() As String

  ''' <summary>
  ''' deletion complete
  ''' </summary>
  <Category("RunningDelete_Event"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Ereignisse - Löschungen fortlaufend - abgeschlossen' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Event_End() As String


  ''' <summary>
  ''' Button of Interface_GDPDU.Btn_Start
  ''' </summary>
  <Category("Interface_GDPDU"),
Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Export - GDPDU - Start' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_Interface_GDPDU_Start() As TextType

  ''' <summary>
  ''' headline of Interface_GDPDU
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Export - GDPDU - Überschrift' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_GDPDU_Headline() As Text

  ''' <summary>
  ''' label ohne auswahl of Interface_GDPDU
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Export - GDPDU - Info ohne Auswahl' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_GDPDU_InfoNone() As Text

  ''' <summary>
  ''' Info of Interface_GDPDU
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Export - GDPDU - Info' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_GDPDU_Info() As Text

  ''' <summary>
  ''' Period of Interface_GDPDU
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Export - GDPDU - Zeitraum' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_GDPDU_Period() As Text

  ''' <summary>
  ''' Export_Document of Interface_GDPDU
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Export - GDPDU - Export von Rechnungsdaten' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_GDPDU_Export_Document() As Text

  ''' <summary>
  ''' Export_DocumentWithPosition of Interface_GDPDU
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Export - GDPDU - Export von Rechnungsdaten - mit Positionen' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_GDPDU_Export_DocumentWithPosition() As Text

  ''' <summary>
  ''' Export_IncomingPayment of Interface_GDPDU
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Export - GDPDU - Export von Rechnungsdaten' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Interface_GDPDU_Export_IncomingPayments() As Text

  ''' <summary>
  ''' Period from of Interface_GDPDU
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Beschriftung des Textfeldes für 'Export - GDPDU - Zeitraum - Start-Datum' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Interface_GDPDU_Period_From() As Text

  ''' <summary>
  ''' Period to of Interface_GDPDU
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Beschriftung des Textfeldes für 'Export - GDPDU - Zeitraum - End-Datum' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Interface_GDPDU_Period_To() As Text

  ''' <summary>
  ''' msg for NoPeriod
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Nachricht für 'Export - GDPDU - Noch kein Zeitraum ausgewählt' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Interface_GDPDU_NoPeriod() As String

  ''' <summary>
  ''' msg for NoExportSelection
  ''' </summary>
  <Category("Interface_GDPDU"),
  Description("Hier geben Sie die Nachricht für 'Export - GDPDU - Noch keine Daten ausgewählt' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Interface_GDPDU_NoExportSelection() As String

  ' btn_RunningDelete_Postcode_GovernmentDistrict_Start
  ''' <summary>
  ''' Button of btn_RunningDelete_Postcode_GovernmentDistrict_Start for start
  ''' </summary>
  <Category("RunningDelete_Postcode_GovernmentDistrict"),
  Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der Regierungsbezirke (Konstanten) - Start' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_RunningDelete_Postcode_GovernmentDistrict_Start() As TextType

  ''' <summary>
  ''' lbl_RunningDelete_Postcode_GovernmentDistrict_Headline for RunningDelete_Postcode_GovernmentDistrict
  ''' </summary>
  <Category("RunningDelete_Postcode_GovernmentDistrict"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Regierungsbezirke (Konstanten) - Überschrift' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningDelete_Postcode_GovernmentDistrict_Headline() As Text

  ''' <summary>
  ''' lbl_RunningDelete_Postcode_GovernmentDistrict_Info for RunningDelete_Postcode_GovernmentDistrict
  ''' </summary>
  <Category("RunningDelete_Postcode_GovernmentDistrict"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Regierungsbezirke (Konstanten) - Info' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningDelete_Postcode_GovernmentDistrict_Info() As Text


  ''' <summary>
  ''' Delete of GovernmentDistrict
  ''' </summary>
  <Category("RunningDelete_Postcode_GovernmentDistrict"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Regierungsbezirke (Konstanten) - Löschungen fortlaufend starten' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_GovernmentDistrict_Start() As String

  ''' <summary>
  ''' Delete of GovernmentDistrict
  ''' </summary>
  <Category("RunningDelete_Postcode_GovernmentDistrict"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Regierungsbezirke (Konstanten) - Abfrage - Löschung vollziehen' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_GovernmentDistrict_Execute() As String


  ''' <summary>
  ''' QuestionEnd "Shall the deletion be executed?"
  ''' </summary>
  <Category("RunningDelete_Postcode_GovernmentDistrict"),
  Description("Hier geben Sie die Abfrage für 'Löschung fortlaufend - Löschung der Regierungsbezirke (Konstanten) - Löschungen fortlaufend - Löschungen speichern' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_GovernmentDistrict_QuestionEnd() As String

  ''' <summary>
  ''' Rollback
  ''' </summary>
  <Category("RunningDelete_Postcode_GovernmentDistrict"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Regierungsbezirke (Konstanten) - Löschungen fortlaufend - abgebrochen' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_GovernmentDistrict_Rollback() As String

  ''' <summary>
  ''' deletion complete
  ''' </summary>
  <Category("RunningDelete_Postcode_GovernmentDistrict"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Regierungsbezirke (Konstanten) - Löschungen fortlaufend - abgeschlossen' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_GovernmentDistrict_End() As String


  ' btn_RunningDelete_Postcode_Counties_Start
  ''' <summary>
  ''' Button of btn_RunningDelete_Postcode_Counties_Start for start
  ''' </summary>
  <Category("RunningDelete_Postcode_Counties"),
  Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der Landkreise (Konstanten) - Start' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_RunningDelete_Postcode_Counties_Start() As TextType

  ''' <summary>
  ''' lbl_RunningDelete_Postcode_Counties_Headline for RunningDelete_Postcode_Counties
  ''' </summary>
  <Category("RunningDelete_Postcode_Counties"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Landkreise (Konstanten) - Überschrift' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningDelete_Postcode_Counties_Headline() As Text

  ''' <summary>
  ''' lbl_RunningDelete_Postcode_Counties_Info for RunningDelete_Postcode_Counties
  ''' </summary>
  <Category("RunningDelete_Postcode_Counties"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Landkreise (Konstanten) - Info' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningDelete_Postcode_Counties_Info() As Text


  ''' <summary>
  ''' msg_RunningDelete_Postcode_Counties_Start for RunningDelete_Postcode_Counties
  ''' </summary>
  <Category("RunningDelete_Postcode_Counties"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Landkreise (Konstanten) - Löschungen fortlaufend starten' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_Counties_Start() As String

  ''' <summary>
  ''' msg_RunningDelete_Postcode_Counties_Execute for RunningDelete_Postcode_Counties
  ''' </summary>
  <Category("RunningDelete_Postcode_Counties"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Landkreise (Konstanten) - Abfrage - Löschung vollziehen' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_Counties_Execute() As String

  ''' <summary>
  ''' msg_RunningDelete_Postcode_Counties_QuestionEnd for RunningDelete_Postcode_Counties
  ''' </summary>
  <Category("RunningDelete_Postcode_Counties"),
  Description("Hier geben Sie die Abfrage für 'Löschung fortlaufend - Löschung der Landkreise (Konstanten) - Löschungen fortlaufend - Löschungen speichern' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_Counties_QuestionEnd() As String

  ''' <summary>
  ''' msg_RunningDelete_Postcode_Counties_Rollback for RunningDelete_Postcode_Counties
  ''' </summary>
  <Category("RunningDelete_Postcode_Counties"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Landkreise (Konstanten) - Löschungen fortlaufend - abgebrochen' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_Counties_Rollback() As String

  ''' <summary>
  ''' msg_RunningDelete_Postcode_Counties_End for RunningDelete_Postcode_Counties
  ''' </summary>
  <Category("RunningDelete_Postcode_Counties"),
  Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Landkreise (Konstanten) - Löschungen fortlaufend - abgeschlossen' ein." & vbNewLine &
              "Platzhalter #return# - für Umbruch"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_RunningDelete_Postcode_Counties_End() As String


  ' btn_RunningInputAsString
  ''' <summary>
  ''' btn_RunningInputAsString for RunningInputAsString
  ''' </summary>
  <Category("RunningInputAsString"),
  Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fortlaufende Eingabe als Text' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_RunningInputAsString() As TextType


  ' btn_RunningInputAsString_OK
  ''' <summary>
  ''' btn_RunningInputAsString_OK for RunningInputAsString
  ''' </summary>
  <Category("RunningInputAsString"),
  Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fortlaufende Eingabe als Text - Eingabe OK' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_RunningInputAsString_OK() As TextType

  ' btn_RunningInputAsString_Cancel
  ''' <summary>
  ''' btn_RunningInputAsString_Cancel for RunningInputAsString
  ''' </summary>
  <Category("RunningInputAsString"),
  Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fortlaufende Eingabe als Text - Abbruch' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_RunningInputAsString_Cancel() As TextType


  ''' <summary>
  ''' lbl_RunningInputAsString_Headline for RunningInputAsString
  ''' </summary>
  <Category("RunningInputAsString"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Fortlaufende Eingabe als Text - Überschrift' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningInputAsString_Headline() As Text

  ''' <summary>
  ''' lbl_RunningInputAsString_Delimiter for RunningInputAsString
  ''' </summary>
  <Category("RunningInputAsString"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Fortlaufende Eingabe als Text - Trennzeichen' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningInputAsString_Delimiter() As Text


  ''' <summary>
  ''' lbl_RunningInputAsString_Input for RunningInputAsString
  ''' </summary>
  <Category("RunningInputAsString"),
  Description("Hier geben Sie die Beschriftung des Labels für 'Fortlaufende Eingabe als Text - Eingabe' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningInputAsString_Input() As Text


  ''' <summary>
  ''' lbl_RunningInputAsString_RecordList for RunningInputAsString
  ''' </summary>
  <Category("RunningInputAsString"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Fortlaufende Eingabe als Text - Auflistung' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningInputAsString_RecordList() As Text

  ''' <summary>
  ''' lbl_RunningInputAsString_RecordCount for RunningInputAsString
  ''' </summary>
  <Category("RunningInputAsString"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Fortlaufende Eingabe als Text - Anzahl-Gesamt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningInputAsString_RecordCount() As Text

  ''' <summary>
  ''' lbl_RunningInputAsString_RecordCountDouble for RunningInputAsString
  ''' </summary>
  <Category("RunningInputAsString"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Fortlaufende Eingabe als Text - Anzahl-Doppelt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningInputAsString_RecordCountDouble() As Text



  ''' <summary>
  ''' txt_RunningInputAsString_Delimiter for txt_RunningInputAsString_Delimiter
  ''' </summary>
  <Category("RunningInputAsString"),
  Description("Hier geben Sie die Beschriftung des Textfeldes für 'Fortlaufende Eingabe als Text - Trennzeichen' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_RunningInputAsString_Delimiter() As Text

  ''' <summary>
  ''' txt_RunningInputAsString_Input for txt_RunningInputAsString_Input
  ''' </summary>
  <Category("RunningInputAsString"),
  Description("Hier geben Sie die Beschriftung des Textfeldes für 'Fortlaufende Eingabe als Text - Eingabe' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_RunningInputAsString_Input() As Text


End Class
