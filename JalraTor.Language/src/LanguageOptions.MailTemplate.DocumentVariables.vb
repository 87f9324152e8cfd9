' Holds, in one part of the partial LanguageOptions class, one overridable Text property per
' mail-template placeholder, each the caption of the ListView item that stands for that
' placeholder. The properties are grouped by name prefix: bank connection, user, date offsets,
' whitelist confirmation, document, event and ticket. Every property carries the same three
' System.ComponentModel attributes, which is why that namespace is imported: Category files it
' under "MailTemplate" in a property grid, Description supplies German help text naming the
' placeholder token, and Content serialization makes a designer persist the Text object's members.
' No logic runs here; the properties only hold values that other code reads or sets.
Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "MailTemplate"
  ''' <summary>
  ''' Because the class is partial, the Implements iLanguage_KanBan clause above applies to the
  ''' whole LanguageOptions type, but none of the properties in this part has its own Implements
  ''' clause, so they add captions without fulfilling interface members. All parts compile into one
  ''' type, so every property name here must be unique across all parts of LanguageOptions.
  ''' </summary>
  <Category("MailTemplate"),
  Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Bank_IBAN' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_BankConnection_IBAN As Text

  ''' <summary>
  ''' The description ties this property to the token F_Bank_IBAN_MASK, which is separate from
  ''' F_Bank_IBAN above, so each of the two captions is stored and changed on its own.
  ''' </summary>
  <Category("MailTemplate"),
  Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Bank_IBAN_MASK' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_BankConnection_IBANMask As Text

  ''' <summary>
  ''' From here on, the description string is the only place in this file that links a property to
  ''' its token, Ma_Anrede in this case, while the property name uses an English word; the two are
  ''' matched only by reading the description.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Anrede' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_User_Salutation As Text

  ''' <summary>
  ''' Overridable lets a derived class replace this auto-property; an override provides both getter
  ''' and setter, and code reading the property through a LanguageOptions reference gets the derived
  ''' value.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Titel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_User_Title As Text

  ''' <summary>
  ''' A property grid groups by the exact Category string, so "MailTemplate" has to match character
  ''' for character; a variant spelling would show this caption in a separate group.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Nachname' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_User_LastName As Text

  ''' <summary>
  ''' The Description text only appears as help when the property is selected in a property grid;
  ''' editing it changes no stored caption.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Vorname' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_User_FirstName As Text

  ''' <summary>
  ''' DesignerSerializationVisibility.Content tells a designer serializer to write out the members
  ''' of the Text object instead of treating the property as a single value, so the contents of Text
  ''' are what get persisted for this caption.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Telefon' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_User_Phone As Text

  ''' <summary>
  ''' Phone and fax have separate captions because their descriptions name separate tokens,
  ''' Ma_Telefon and Ma_Telefax.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Telefax' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_User_Fax As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_EMail' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_User_EMail As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Unterschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_User_Signature As Text

  ''' <summary>
  ''' The date group begins here; no date is computed in this file, and each offset exists only in
  ''' the property name and its description.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum - Heute' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Date_Today As Text

  ''' <summary>
  ''' The offsets in the names run 5, 7, 10, 14, 21 and 28 days, each with its own property, so
  ''' labelling another offset takes another property, not a parameter.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum - Heute + 5 Tage' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Date_TodayPlus5Days As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum - Heute + 7 Tage' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Date_TodayPlus7Days As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum - Heute + 10 Tage' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Date_TodayPlus10Days As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum - Heute + 14 Tage' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Date_TodayPlus14Days As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum - Heute + 21 Tage' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Date_TodayPlus21Days As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum - Heute + 28 Tage' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Date_TodayPlus28Days As Text

  ''' <summary>
  ''' The name says WhitelistAuthentication while the description names the token
  ''' WhitelistBestaetigung; only the description points at the token.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - WhitelistBestaetigung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_WhitelistAuthentication As Text

  ''' <summary>
  ''' The document group begins here; every description in it names a token with the Beleg_ prefix.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_Nummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_Number As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_SammelRechnungNummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_CollectiveBillNumber As Text

  ''' <summary>
  ''' Document_DocumentNumberFree is a separate caption from Document_Number and
  ''' Document_CollectiveBillNumber, since each description names its own token.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_FreieBelegNummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_DocumentNumberFree As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_Type As Text

  ''' <summary>
  ''' Document_Type and Document_Type_EDI are two captions for the document type, the second for its
  ''' EDI designation according to the description, so both can appear as separate list items.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_Art - EDI-Bezeichnung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_Type_EDI As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_Date As Text

  ''' <summary>
  ''' NumberCustomer and DateCustomer, below, follow Number and Date above as separate tokens,
  ''' Beleg_NummerKunde and Beleg_DatumKunde.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_NummerKunde' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_NumberCustomer As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_DatumKunde' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_DateCustomer As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_Vertreter' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_Agent As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_VertragNummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_AgreementNumber As Text

  ''' <summary>
  ''' The name says OpenSum while the description names the token Beleg_OffenePosten; the
  ''' description is the link to the token.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_OffenePosten' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_OpenSum As Text

  ''' <summary>
  ''' The dunning-date captions have offsets of 5, 7 and 14 days in their names, a smaller set than
  ''' the today-based group, which also has 10, 21 and 28.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_AktuellesMahndatum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_AktDunningDate As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_AktuellesMahndatumPlus5Tage' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_AktDunningDatePlus5 As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_AktuellesMahndatumPlus7Tage' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_AktDunningDatePlus7 As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_AktuellesMahndatumPlus14Tage' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_AktDunningDatePlus14 As Text

  ''' <summary>
  ''' The name adds DocumentReference where the description's token reads Beleg_PaypalPlusReference;
  ''' the caption is tied to that token only through the description.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_PaypalPlusReference' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_PaypalPlusDocumentReference As Text

  ''' <summary>
  ''' The PaymentPractice_HeadText caption matches the token Beleg_ZahlungArt_KopfText in the
  ''' description.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_ZahlungArt_KopfText' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Document_PaymentPractice_HeadText As Text

  ''' <summary>
  ''' The event group begins here; start date, end date, title and text each get their own caption,
  ''' matching their Ereignis_ tokens.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ereignis - Ereignis_StartDatum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Event_StartDate As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ereignis - Ereignis_EndDatum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Event_EndDate As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ereignis - Ereignis_Titel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Event_Title As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ereignis - Ereignis_Text' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Event_Text As Text

  ''' <summary>
  ''' The ticket group begins here; unlike the other groups, its descriptions name no underscore
  ''' token, only the words Titel, ID and Status.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Titel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_Title As Text

  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - ID' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_Id As Text

  ''' <summary>
  ''' This is the last property of the region; the #End Region that follows only closes the editor's
  ''' folding block and has no effect on the compiled class.
  ''' </summary>
  <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Status' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_State As Text
#End Region

End Class
