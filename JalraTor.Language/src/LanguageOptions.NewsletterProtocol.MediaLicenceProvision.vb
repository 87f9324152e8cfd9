' Declares the localisable captions for three screens as overridable auto-properties of the
' partial LanguageOptions class: a running-change tour preset, a newsletter protocol and blacklist
' view, and a discount agreement screen. The properties hold no logic and are set and read by
' other code. Each carries Category, Description and DesignerSerializationVisibility attributes,
' so a PropertyGrid groups it by category and shows its German description as help, and the
' designer serializer writes out the contents of the value. Labels, text boxes, menus, checkboxes
' and radio buttons use Text, buttons use TextType, and list-view column headers and the one
' message template use plain String. A subclass can override any property because every one is
' Overridable.
Imports JalraTor.Language.TextType
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "RunningChanges - Tour"

    ''' <summary>
    ''' The three tour captions share the category string "RunningChanges_Tour", which differs from
    ''' the region title "RunningChanges - Tour". Only the category string decides grouping in a
    ''' PropertyGrid, so a typo in any one of the three would split it into its own group.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Tour"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Tour nach Voreinstellung - Info ohne Auswahl' ein."),
      System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Tour_InfoNone() As Text

    ''' <summary>
    ''' Per the descriptions, this caption and lbl_RunningChanges_Tour_InfoNone are a pair: InfoNone
    ''' is the info text for the case with no selection, and this one is the info text otherwise.
    ''' They are separate properties, so each can be translated on its own.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Tour"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Tour nach Voreinstellung - Info' ein."),
      System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Tour_Info() As Text

    ''' <summary>
    ''' Caption for the label naming the preset tour itself, as opposed to the two info texts above
    ''' it in the same category.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Tour"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Tour nach Voreinstellung - Tour Voreinstellung' ein."),
      System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Tour_Tour() As Text

#End Region


#Region "NewsLetterBlackList"

    ''' <summary>
    ''' Both buttons in this region carry NewsletterProtocol in their names, but their category is
    ''' "NewsletterBlackList". A PropertyGrid therefore lists them apart from the NewsletterProtocol
    ''' captions below, and changing the category string moves them between groups without changing
    ''' any code that reads them.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterBlackList"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Newsletter aktualisieren' ein."),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_NewsletterProtocol_Refresh() As TextType

    ''' <summary>
    ''' Like the other buttons here, this uses TextType rather than
    ''' Text. A caption cannot be moved between the two groups of properties without
    ''' changing its type.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterBlackList"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Newsletter - ausgewählten Vorgang starten' ein."),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_NewsletterProtocol_Start() As TextType


#End Region

#Region "NewsletterProtocol"

    ''' <summary>
    ''' First entry of the "NewsletterProtocol" category, which also holds labels, text boxes, list
    ''' columns, menus, checkboxes, a radio button and a message, all with the same category string.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Protokoll - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NewsletterProtocol_Headline() As Text

    ''' <summary>
    ''' Caption for the date-range filter as a whole. The start and end bounds have their own
    ''' properties below, so the range title and its two bounds can be worded independently.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Protokoll - Filter - Zeitraum' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NewsletterProtocol_Selection_DateRange() As Text

    ''' <summary>
    ''' Lower bound caption of the date-range filter, the "from" half of the pair with
    ''' lbl_NewsletterProtocol_Selection_DateRangeEnd.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Protokoll - Filter - Zeitraum Von' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NewsletterProtocol_Selection_DateRangeStart() As Text

    ''' <summary>
    ''' Upper bound caption of the date-range filter, matching
    ''' lbl_NewsletterProtocol_Selection_DateRangeStart.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Protokoll - Filter - Zeitraum Bis' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NewsletterProtocol_Selection_DateRangeEnd() As Text

    ''' <summary>
    ''' Label caption for the protocol info. txt_NewsletterProtocol_Info uses the same description
    ''' term for a text box, and the two are kept as separate properties so the label and the field
    ''' can carry different wording.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Protokoll - Info' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NewsletterProtocol_Info() As Text

    ''' <summary>
    ''' Caption for the e-mail address text box. In the list view, the matching column header is the
    ''' String property lsv_clm_NewsletterProtocol_Address_EMailAddress.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Protokoll - E-Mail Adresse' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_NewsletterProtocol_MailAddress() As Text

    ''' <summary>
    ''' Text box counterpart of lbl_NewsletterProtocol_Info. It is also Text, but it belongs to a
    ''' different control prefix.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Protokoll - Info' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_NewsletterProtocol_Info() As Text

    ''' <summary>
    ''' List-view column captions are plain String, not Text. An auto-implemented
    ''' String property starts as Nothing, so reading it before a value is assigned yields Nothing
    ''' rather than text.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Vorlagen - Betreff' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Depot_Title() As String

    ''' <summary>
    ''' Header only, for the column that marks whether a template is HTML. How the cell values are
    ''' shown is not defined by this property.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Vorlagen - HTML-Vorlage' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Depot_IsHtml() As String

    ''' <summary>
    ''' Header for the template text column. Like the other Depot_ columns, it is part of the
    ''' template list rather than the recipient list.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Vorlagen - Text' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Depot_Text() As String

    ''' <summary>
    ''' Header for the date a template was entered. Its pair,
    ''' lsv_clm_NewsletterProtocol_Depot_AdjustedUser, holds the header for who entered it.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Vorlagen - Eingestellt am' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Depot_AdjustedDate() As String

    ''' <summary>
    ''' Header for the user who entered the template, the counterpart of the AdjustedDate column.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Vorlagen - Eingestellt von' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Depot_AdjustedUser() As String

    ''' <summary>
    ''' Header for the planned send date. It is separate from AdjustedDate because entering a
    ''' template and sending it are described as different moments.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Vorlagen - Versenden am' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Depot_StartDate() As String

    ''' <summary>
    ''' Header for the test-send column of the template list.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Vorlagen - Testversand' ein."),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Depot_TestMail() As String

    ''' <summary>
    ''' Per its description, this header is for the number of attachments. The property name is used
    ''' as it stands, so code and translations refer to it by that name.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Vorlagen - Anzahl der Anhänge' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Depot_SubjectCount() As String

    ''' <summary>
    ''' Header for the recipient count per template. The recipients themselves are listed with the
    ''' Address_ columns that follow.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Vorlagen - Anzahl der Empfänger' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Depot_AddressCount() As String

    ''' <summary>
    ''' First of five Address_ column headers. The Depot_ prefix marks the template list and
    ''' Address_ marks the recipient list, so both prefixes must stay as they are for the two sets
    ''' to remain distinguishable.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Adressen - Name' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Address_Name() As String

    ''' <summary>
    ''' Header for the recipient e-mail address column, matching the
    ''' txt_NewsletterProtocol_MailAddress filter caption in wording only.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Adressen - E-Mail Adresse' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Address_EMailAddress() As String

    ''' <summary>
    ''' Header for the date the newsletter was sent to the recipient.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Adressen - Gesendet am' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Address_TransmittedDate() As String

    ''' <summary>
    ''' Header for the per-recipient send status.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Adressen - Status' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Address_TransmittedState() As String

    ''' <summary>
    ''' Header for the error text column, shown next to the status column for recipients whose send
    ''' failed.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Protokoll - Adressen - Fehlertext' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterProtocol_Address_ErrorMessage() As String

    ''' <summary>
    ''' Context menu captions use Text, unlike the String list-view headers they sit beside in the
    ''' same category.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Newsletter Protokoll - Kunde im Hauptfenster aufrufen' an."),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_NewsletterProtocol_GotoCustomer() As Text

    ''' <summary>
    ''' Caption for removing an entry from the blacklist only. The next property combines removal
    ''' with a resend, and lbl is the opposite of mnu_NewsletterProtocol_mnuSetToBlackList.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Newsletter Protokoll - Eintrag aus der Black-List löschen' an."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_NewsletterProtocol_mnuDelFromBlackList() As Text

    ''' <summary>
    ''' Caption for the combined action of removing the entry from the blacklist and sending the
    ''' newsletter again. It is kept apart from the plain removal caption so both menu items can
    ''' appear at once.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
 System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Newsletter Protokoll - Eintrag aus der Black-List löschen und Newsletter erneut senden' an."),
 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_NewsletterProtocol_mnuDelFromBlackListAndSendAgain() As Text

    ''' <summary>
    ''' Disable and Enable are a pair of separate captions, so each menu item keeps its own wording.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Newsletter Protokoll - Newsletter deaktivieren' an."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_NewsletterProtocol_Disable() As Text

    <System.ComponentModel.Category("NewsletterProtocol"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Newsletter Protokoll - Newsletter aktivieren' an."),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_NewsletterProtocol_Enable() As Text

    ''' <summary>
    ''' Caption for putting an entry on the blacklist, the reverse of
    ''' mnu_NewsletterProtocol_mnuDelFromBlackList.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Context-Menü 'Newsletter Protokoll - Eintrag auf Black-List setzen' an."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_NewsletterProtocol_mnuSetToBlackList() As Text

    ''' <summary>
    ''' Checkbox for showing records without errors. Its pair, chk_NewsletterProtocol_Error, covers
    ''' records with errors, and by the descriptions the two select complementary subsets.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Newsletter Protokoll - Daten ohne Fehler' ein."),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_NewsletterProtocol_NoError() As Text

    ''' <summary>
    ''' Checkbox for showing records with errors, the complement of chk_NewsletterProtocol_NoError.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Newsletter Protokoll - Daten mit Fehler' ein."),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_NewsletterProtocol_Error() As Text

    ''' <summary>
    ''' By the descriptions, this radio button and msg_NewsletterProtocol_Event_Save both refer to
    ''' writing events. The button caption is Text, while the message is a String
    ''' with placeholders.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Newsletter Protokoll - Vorgang: Schreibe Ereignis' ein."),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_NewsletterProtocol_SetEvent() As Text

    ''' <summary>
    ''' The description is built from constant strings joined with vbNewLine, which is allowed in an
    ''' attribute argument because the whole expression is constant, and the PropertyGrid help shows
    ''' each placeholder on its own line. By that description, a value such as "#ds#
    ''' saved#return##error# errors" carries the record count, a break and the error count, so a
    ''' translation must keep the tokens spelled exactly as listed.
    ''' </summary>
    <System.ComponentModel.Category("NewsletterProtocol"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Newsletter Protokoll - Ereignis-Speicherung beendet' ein." & vbNewLine &
   "Platzhalter #return# - für Umbruch" & vbNewLine &
   "#ds# - für Anzahl Datensätze" & vbNewLine &
   "#error# - für Anzahl Fehler"),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_NewsletterProtocol_Event_Save() As String

#End Region

#Region "MediaLicenceProvision"

    ''' <summary>
    ''' Category "MediaLicenceProvision" groups the discount agreement captions. Its descriptions
    ''' all start with "Haupt - Rabattvereinbarung", which places them under the main window.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Rabattvereinbarung - Überschrift' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MediaLicenceProvision_Headline() As Text

    ''' <summary>
    ''' Headline for the listing area, kept apart from lbl_MediaLicenceProvision_Headline so the
    ''' screen title and the list title can differ.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceProvision"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Rabattvereinbarung - Überschrift der Auflistung' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MediaLicenceProvision_Headline_Register() As Text

    ''' <summary>
    ''' Label for the payment type. The column header with the same description text is the String
    ''' property lsv_clm_MediaLicenceProvision_PaymentPractice, so the same wording is stored twice,
    ''' once as Text and once as String.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Rabattvereinbarung - Zahlung-Art' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MediaLicenceProvision_PaymentPractice() As Text

    ''' <summary>
    ''' The first of three commission labels, for year one, year two and the years after. Each is
    ''' its own Text, so every period can be labelled independently.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceProvision"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Rabattvereinbarung - Provision 1. Jahr' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MediaLicenceProvision_ProvisionFirstYear() As Text

    ''' <summary>
    ''' Label for the second-year commission, between the first-year and following-years labels.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceProvision"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Rabattvereinbarung - Provision 2. Jahr' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MediaLicenceProvision_ProvisionSecondYear() As Text

    ''' <summary>
    ''' Label for the commission in every year after the second.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceProvision"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Rabattvereinbarung - Provision Folgejahre' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MediaLicenceProvision_ProvisionFollowingYears() As Text

    ''' <summary>
    ''' This button also uses TextType, like the newsletter buttons, not
    ''' Text.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceProvision"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Rabattvereinbarung' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MediaLicenceProvision() As TextType

    ''' <summary>
    ''' The only list-view column in this category. Like the newsletter columns, it is a plain
    ''' String, not Text.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Rabattvereinbarung - Zahlung-Art' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MediaLicenceProvision_PaymentPractice() As String

#End Region


End Class
