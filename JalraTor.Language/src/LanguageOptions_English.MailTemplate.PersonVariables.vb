' Supplies the English captions for the mail-template screen as a part of the language options.
' Each member is an auto-implemented property that overrides a member of the LanguageOptions base
' class, so code holding a LanguageOptions reference reads these values through the base
' declaration. The System.ComponentModel attributes control how the properties appear and persist
' in a designer or PropertyGrid. Category groups every one of them under "MailTemplate",
' Description gives the German help text shown for the selected entry, and
' DesignerSerializationVisibility.Content asks the designer to serialize the value's contents
' rather than the reference. Because the class is Partial, these members join the other parts of
' LanguageOptions_English into one type, and any Inherits clause in another part must name the
' same base.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "MailTemplate"

    ''' <summary>
    ''' The four rad_ properties hold the captions of the radio buttons that pick a template's type.
    ''' Each type has its own override, so a new template type needs both a property here and a
    ''' matching overridable declaration in LanguageOptions. Without that base declaration the
    ''' Overrides keyword will not compile.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Shop-Anfrage ob Artikel verfügbar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_MailTemplate_Type_MailShopArticleStockInfo As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail für Ereignisversand' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_MailTemplate_Type_MailEvent As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail für Vertragversand' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_MailTemplate_Type_MailAgreement As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail für Kundenportal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_MailTemplate_Type_MailCustomerPortal As Text
    ''' <summary>
    ''' This property captions the template list view itself and is typed Text. The three
    ''' column-header properties that follow are plain String. An override cannot change the base
    ''' property's type, so whoever fills these values must supply the type that LanguageOptions
    ''' declares for each one.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'E-Mail Vorlage - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_MailTemplate As Text
    ''' <summary>
    ''' The column headers have no logic. Each holds whatever string is assigned, and stays Nothing
    ''' until the language data or a designer sets it.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'E-Mail Vorlage - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MailTemplate_Matchcode As String
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'E-Mail Vorlage - Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MailTemplate_Type As String
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'E-Mail Vorlage - Betreff' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MailTemplate_Subject As String
    ''' <summary>
    ''' From here on, each lsv_itm_ property captions one entry in the list of placeholder variables
    ''' a template can use. DateLong and DateShort are the two date variables, one for the long date
    ''' form and one for the short date form.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum_lang' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_DateLong As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum_kurz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_DateShort As Text
    ''' <summary>
    ''' The CP_ group covers the contact-person fields: salutation, title, last name, first name and
    ''' a separate salutation for letters. Keeping them as separate properties lets a translation
    ''' word each entry independently.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_Anrede' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_CP_Salutation As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_Titel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_CP_Title As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_Nachname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_CP_LastName As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_Vorname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_CP_FirstName As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_BriefAnrede' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_CP_SalutationLetter As Text
    ''' <summary>
    ''' MainIdKey and the entries below caption the company-record variables. The three company-name
    ''' lines are numbered properties rather than a collection, so the list offers exactly three
    ''' unless the base class declares more.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_HauptIdKey' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_MainIdKey As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Firmenbezeichnung1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Company1 As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Firmenbezeichnung2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Company2 As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Firmenbezeichnung3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Company3 As Text
    ''' <summary>
    ''' Street, Postcode and City complete the company address. Like the other entries, each one is
    ''' only a caption and carries no formatting rule of its own.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Strasse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Street As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_PLZ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Postcode As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_City As Text
    ''' <summary>
    ''' The Customer_ entries cover the customer number, the debitor number and three free "Other"
    ''' fields. As with the company lines, the count of "Other" fields is fixed by the declared
    ''' properties.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Kundennummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Customer_Number As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Debitorennummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Customer_DebitorNumber As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Sonstiges1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Customer_Other1 As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Sonstiges2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Customer_Other2 As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Sonstiges3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Customer_Other3 As Text
    ''' <summary>
    ''' The User_ group covers salutation, title, last and first name, phone, fax, e-mail and
    ''' signature. Each group keeps the same attribute triple, so all of them appear under the one
    ''' MailTemplate category in a property grid.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Anrede' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_User_Salutation As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Titel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_User_Title As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Nachname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_User_LastName As Text
    ''' <summary>
    ''' Designer tools read the Description text through reflection. Editing it changes only the
    ''' help text shown for this property and never the stored caption.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Nachname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_User_FirstName As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Telefon' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_User_Phone As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Telefax' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_User_Fax As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_EMail' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_User_EMail As Text
    ''' <summary>
    ''' Signature is the last user entry. Adding a further user variable means adding an override
    ''' here that follows the same three-attribute pattern, so it is grouped and serialized like the
    ''' rest.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ma_Unterschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_User_Signature As Text
    ''' <summary>
    ''' The Document_ group captions four document variables: its number and date, and the
    ''' customer's own number and date for it. The descriptions label these with "Beleg" in the
    ''' group's path.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Document_Number As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Document_Date As Text
    ''' <summary>
    ''' NumberCustomer and DateCustomer parallel Number and Date. Keeping them as separate
    ''' properties lets the translation tell the document's own values apart from the customer's
    ''' values.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_NummerKunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Document_NumberCustomer As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Beleg - Beleg_DatumKunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Document_DateCustomer As Text
    ''' <summary>
    ''' The Event_ entries caption the start date, end date and title variables. They sit beside the
    ''' event mail type captioned by rad_MailTemplate_Type_MailEvent above.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ereignis - Ereignis_StartDatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Event_StartDate As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ereignis - Ereignis_EndDatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Event_EndDate As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ereignis - Ereignis_Titel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Event_Title As Text
    ''' <summary>
    ''' The ticket title and ID are the final variable captions in this region. Like every property
    ''' here, the value is stored in the property's own backing field and is never derived from
    ''' other members.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Titel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_Title As Text
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_Id As Text

#End Region

End Class
