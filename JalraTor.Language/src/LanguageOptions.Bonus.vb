' Declares the dunning-report and voucher (Bonus) captions of LanguageOptions as designer-editable
' properties, one per control, list column, combo entry or message, so a language definition can
' be filled in and edited in a property grid. Category groups each entry under
' ReportDunningLetter, ComboBoxItem or Bonus, and Description supplies the German help text the
' grid shows for it. Control captions use the Text or TextType types, while list-view column
' headers, the combo-box entry and the status message are plain strings. Every property is
' Overridable, so a derived class can supply fixed values for one language. Only the combo-box
' entry has explicit accessors; all others are auto-implemented and hold whatever was last
' assigned.
#Region "Imports"

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Imports CSDB
Imports CSDB.CSDBErrorHandling
Imports CSKernel
Imports CSStruct
Imports CSSystem
Imports CSSystem.CSErrorHandling
Imports CSLanguage.iLanguageExtensions
#End Region

Partial Public Class LanguageOptions
 Implements iLanguage_KanBan

#Region "Conctructors"

#End Region

#Region "Public Property ..."

  ''' <summary>
  ''' Caption for the open-items threshold field of the dunning selection. Content visibility tells
  ''' the designer serializer to write out the members of the Text value itself instead of assigning
  ''' the property as a whole, so edits made inside the grid's expanded Text entry are kept.
  ''' </summary>
  <Category("ReportDunningLetter"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Mahnungen - Auswahl - Offene-Posten >=' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_ReportDunningLetter_VoucherAccountingGreaterLike As Text

  ''' <summary>
  ''' Caption for the field holding the dunning charge that is added to the letter being written;
  ''' this property carries only the caption, not the amount.
  ''' </summary>
  <Category("ReportDunningLetter"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Mahnungen - Auswahl - Aktuelle Mahnkosten die für die geschriebene Mahnung hinzuaddiert werden soll' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_ReportDunningLetter_DunningCharge As Text

  ''' <summary>
  ''' The three radio captions below follow the same pattern and differ only in the dunning level
  ''' named in their Description, from the first to the third letter.
  ''' </summary>
  <Category("ReportDunningLetter"),
   Description("Hier geben Sie die Beschriftung der RadioButton für 'Report - Mahnungen - Auswahl - 1. Mahnung' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_ReportDunningLetter_DunningLetter1 As Text

  <Category("ReportDunningLetter"),
   Description("Hier geben Sie die Beschriftung der RadioButton für 'Report - Mahnungen - Auswahl - 2. Mahnung' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_ReportDunningLetter_DunningLetter2 As Text

  <Category("ReportDunningLetter"),
   Description("Hier geben Sie die Beschriftung der RadioButton für 'Report - Mahnungen - Auswahl - 3. Mahnung' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_ReportDunningLetter_DunningLetter3 As Text

  ''' <summary>
  ''' The only entry in the ComboBoxItem category and the only property without a
  ''' DesignerSerializationVisibility attribute, so the designer applies its default handling of a
  ''' string value here.
  ''' </summary>
  <Category("ComboBoxItem"),
   Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Mahnungen' an.")>
  Public Overridable Property ComboBoxItemReportDunningLetter_1Normal As String
    Get
      ' Hands back the private field as stored, with no fallback; if nothing was ever assigned,
      ' callers get Nothing rather than an empty string.
      Return ComboBoxItemReportDunningLetter_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the value unchanged with no check, so Nothing, an empty string or a repeated value
      ' are all accepted; any code that reads the private field directly sees the same value.
      ComboBoxItemReportDunningLetter_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The literal #return# marker stays inside the stored string; this property does no replacement,
  ''' so it is kept as typed until the text is turned into line breaks when shown. The Description
  ''' joins two literals with vbNewLine, which is allowed in an attribute argument because vbNewLine
  ''' is a constant.
  ''' </summary>
  <Category("ReportDunningLetter"),
   Description("Hier geben Sie die Nachricht für 'Report - Mahnungen - Status Setzen' ein." &
               vbNewLine &
               "Platzhalter #return# - für Umbruch"),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReportDunningLetter_SetNewStatus As String

  ''' <summary>
  ''' Both button captions in this file are typed TextType, while every label, text field and list
  ''' view caption below uses Text; keep that split when adding buttons so they match their
  ''' siblings.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gutschein - Vorlage' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_Bonus_Boilerplate As TextType

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gutschein - Erstellung starten' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_Bonus_GenerateStart As TextType

  ''' <summary>
  ''' The four headline labels that follow share this pattern; the last three carry the same
  ''' Description text, so in the grid they are told apart only by their property names.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Überschrift' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Boilerplate_Headline As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Überschrift der Auflistung' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Boilerplate_Headline_Register As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Überschrift der Auflistung' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Boilerplate_Headline_Search As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Überschrift der Auflistung' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Boilerplate_Headline_Selection As Text

  ''' <summary>
  ''' Label for the template matchcode; its text field caption is txt_Bonus_Boilerplate_Matchcode
  ''' and its list column header is lsv_clm_Bonus_Boilerplate_Matchcode.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Matchcode' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Boilerplate_Matchcode As Text

  ''' <summary>
  ''' Captions for where a template is valid: shop, billing and distributor. The shop and billing
  ''' flags also have list column headers further down.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Gültig für Shop' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Boilerplate_ActiveShop As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Gültig für Warenwirtschaft' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Boilerplate_ActiveBilling As Text

  ''' <summary>
  ''' The property name keeps the spelling Distrbutor, as does its text field caption; renaming it
  ''' changes the member that derived classes override and that serialized designer code assigns.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Gültig für Lieferant' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Boilerplate_ActiveDistrbutor As Text

  ''' <summary>
  ''' Label for the monetary value of a voucher template.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Wert der Gutschein-Vorlage' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Boilerplate_Value As Text

  ''' <summary>
  ''' Count and code length share one Description, so only the property names distinguish them in
  ''' the grid.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Anzahl' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Count As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Anzahl' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Codelength As Text

  ''' <summary>
  ''' ValidFrom and ValidFromDate are separate entries, one for the period caption and one for its
  ''' date field; ValidTo and ValidToDate below repeat that pairing.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültiv von' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_ValidFrom As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültiv von Datum' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_ValidFromDate As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültiv bis' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_ValidTo As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültiv bis Datum' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_ValidToDate As Text

  ''' <summary>
  ''' Two validity-length labels: ValidTimeDays names the duration in days, while ValidTimeValue
  ''' names the number of days counted from activation.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültigkeitsdauer in Tagen' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_ValidTimeDays As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültigkeitsdauer in Tagen nach Aktivierung:' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_ValidTimeValue As Text

  ''' <summary>
  ''' Label for the generated voucher code.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Code' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Bonus_Code As Text

  ''' <summary>
  ''' Text field captions start here, each typed Text with the same Content serialization as the
  ''' labels above.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutschein - Vorlage - Matchcode' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Bonus_Boilerplate_Matchcode As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutschein - Vorlage - Gültig für Lieferant' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Bonus_Boilerplate_ActiveDistrbutor As Text

  ''' <summary>
  ''' Caption for the voucher value field; it pairs with the lbl_Bonus_Boilerplate_Value label.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutschein - Vorlage - Wert des Gutscheins' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Bonus_Boilerplate_Value As Text

  ''' <summary>
  ''' Caption for the count field; it pairs with lbl_Bonus_Count.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutscheine - Anzahl' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Bonus_Count As Text

  ''' <summary>
  ''' Captions for the start and end date fields; they pair with lbl_Bonus_ValidFromDate and
  ''' lbl_Bonus_ValidToDate.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutscheine - Gültigkeitsdatum von' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Bonus_ValidFrom As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutscheine - Gültigkeitsdatum bis' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Bonus_ValidTo As Text

  ''' <summary>
  ''' Caption for the validity duration field, paired with lbl_Bonus_ValidTimeDays.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutscheine - Gültigkeitsdauer' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Bonus_ValidTimeDays As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutscheine - Code' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Bonus_Code As Text

  ''' <summary>
  ''' Caption for the list view that shows templates; lsv_Bonus below is the list of generated
  ''' vouchers.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View für 'Gutschein - Vorlage - Auflistung' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_Bonus_Boilerplate As Text

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View für 'Gutscheine - Auflistung' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_Bonus As Text

  ''' <summary>
  ''' Column headers are plain strings, unlike the control captions; as auto-implemented String
  ''' properties they start out as Nothing until a language assigns them.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Vorlage - Name' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_Boilerplate_Matchcode As String

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Vorlage - Wert' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_Boilerplate_Value As String

  ''' <summary>
  ''' Headers for the shop and billing validity columns of the template list.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Vorlage - Gültig für Shop' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_Boilerplate_Shop As String

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Vorlage - Gültig für Warenwirtschaft' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_Boilerplate_Billing As String

  ''' <summary>
  ''' From here on the headers belong to the voucher list: id, validity dates, days after
  ''' activation, activation and deactivation dates, and code.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - ID' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_Id As String

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - gültig von' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_ValidFromDate As String

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - gültig bis' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_ValidToDate As String

  ''' <summary>
  ''' Header for the number of days a voucher stays valid once activated, matching the
  ''' lbl_Bonus_ValidTimeValue label.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Gültigkeitsdauer (Tage) ab Aktivierung' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_ValidTimeValue As String

  ''' <summary>
  ''' Headers for the two status dates: the date a voucher was released (activated) and the date it
  ''' was disabled.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Freigeschaltet (Aktiviert) am' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_ReleasedDate As String

  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Deaktiviert am' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_DisabledDate As String

  ''' <summary>
  ''' Header for the voucher code column, the last Bonus caption; it matches lbl_Bonus_Code and
  ''' txt_Bonus_Code.
  ''' </summary>
  <Category("Bonus"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Code' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Bonus_Code As String

#End Region

End Class
