' Declares the captions for a mail-template screen as one part of the partial class
' LanguageOptions. It covers labels for text fields, radio-button captions for each template type,
' the list view and its column headings, and list-view item captions for the placeholder variables
' a template can contain. Every member is an auto-implemented Overridable property with no
' initializer, so each one is Nothing until something assigns it, and callers that read a caption
' must allow for that. The same three attributes sit on every property: CategoryAttribute and
' DescriptionAttribute decide where and how it appears in a PropertyGrid, and
' DesignerSerializationVisibility.Content makes the designer serializer write out the property's
' contents rather than a reference to it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Category grouping in a PropertyGrid works by exact string match, so every property here uses
    ''' "MailTemplate" verbatim. A differently spelled category would show up as a separate group.
    ''' The German Description text is what the grid's help pane displays when this property is
    ''' selected.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'E-Mail Vorlage - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MailTemplate_Matchcode As Text

    ''' <summary>
    ''' This is the caption for the subject field. It is a Text object like the matchcode label, so
    ''' with Content visibility the designer serializes its members rather than assigning a new
    ''' instance.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'E-Mail Vorlage - Subject' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MailTemplate_Subject As Text

    ''' <summary>
    ''' This is the caption for the template body field, and it is the last of the three text-field
    ''' labels before the template-type radio buttons.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'E-Mail Vorlage - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MailTemplate_Text As Text

    ''' <summary>
    ''' This is the first of eight rad_ properties, one caption for each selectable template type,
    ''' in the order Mail, Newsletter, MailDocument, MailShopArticleStockInfo, MailEvent,
    ''' MailAgreement, MailCustomerPortal, MailRepresentativeBilling. Another type would need
    ''' another property with the same three attributes to land in the same grid group.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MailTemplate_Type_Mail As Text

    ''' <summary>
    ''' The grid shows the Description string, not the property name, so the help text is what a
    ''' translator sees for this entry.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Niedrig' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MailTemplate_Type_Newsletter As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail für Belegversand' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MailTemplate_Type_MailDocument As Text

    ''' <summary>
    ''' The caption covers templates for shop stock-availability requests. Like its siblings it is
    ''' Overridable, so a subclass for another language can replace it.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Shop-Anfrage ob Artikel verfügbar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MailTemplate_Type_MailShopArticleStockInfo As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail für Ereignisversand' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MailTemplate_Type_MailEvent As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail für Vertragversand' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MailTemplate_Type_MailAgreement As Text

    ''' <summary>
    ''' This is the caption for the customer-portal template type. As with all captions here, it
    ''' stays Nothing until set.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail für Kundenportal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MailTemplate_Type_MailCustomerPortal As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung der RadioButton für 'E-Mail Vorlage - Type - Mail für Vertreterabrechnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MailTemplate_Type_MailRepresentativeBilling As Text

    ''' <summary>
    ''' This caption belongs to the list view as a whole and is typed Text, unlike the three column
    ''' headings that follow, which are plain String.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des List-View für 'E-Mail Vorlage - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_MailTemplate As Text

    ''' <summary>
    ''' The column headings are String rather than Text, so each holds only a caption string. The
    ''' three headings cover matchcode, type and subject, matching the first two text fields and the
    ''' type radio buttons above.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'E-Mail Vorlage - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MailTemplate_Matchcode As String

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'E-Mail Vorlage - Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MailTemplate_Type As String

    ''' <summary>
    ''' This is the subject column heading, the last of the three. Nothing here ties the headings to
    ''' column indices; that mapping belongs to whatever builds the list view.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'E-Mail Vorlage - Betreff' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MailTemplate_Subject As String

#Region "Variable - Person"

    ''' <summary>
    ''' Each property in this region captions one list-view item for a template variable. The quoted
    ''' name in its Description (here Datum_lang) is the variable's German identifier, and the
    ''' property name carries an English counterpart. The two date items come first, long form then
    ''' short form.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum_lang' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_DateLong As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Datum_kurz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_DateShort As Text

    ''' <summary>
    ''' The CP_ properties pair with the AP_ names in their descriptions: salutation, title, last
    ''' name, first name and letter salutation, five items in all.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_Anrede' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_CP_Salutation As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_Titel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_CP_Title As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_Nachname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_CP_LastName As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_Vorname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_CP_FirstName As Text

    ''' <summary>
    ''' The letter salutation is listed separately from the plain salutation, so the two variables
    ''' get distinct captions.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - AP_BriefAnrede' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_CP_SalutationLetter As Text

    ''' <summary>
    ''' From here the descriptions use an F_ prefix that the property names drop. For example,
    ''' F_HauptIdKey maps to MainIdKey.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_HauptIdKey' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_MainIdKey As Text

    ''' <summary>
    ''' Company1 to Company3 match F_Firmenbezeichnung1 to 3, giving three numbered company-name
    ''' lines.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Firmenbezeichnung1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Company1 As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Firmenbezeichnung2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Company2 As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Firmenbezeichnung3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Company3 As Text

    ''' <summary>
    ''' Street, postcode and city follow in that order, matching F_Strasse, F_PLZ and F_Ort.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Strasse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Street As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_PLZ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Postcode As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_City As Text

    ''' <summary>
    ''' The four Standard_ items (phone, fax, internet, e-mail) carry descriptions without an F_
    ''' prefix, unlike the address items above.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Standard Telefon' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Standard_Phone As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Standard Telefax' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Standard_Fax As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Standard Internet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Standard_Internet As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Standard E-Mail' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Standard_EMail As Text

    ''' <summary>
    ''' The Customer_ properties correspond to the F_Kd_ names. Number and DebitorNumber are
    ''' separate variables, each with its own caption.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Kundennummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Customer_Number As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Debitorennummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Customer_DebitorNumber As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Branche' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Customer_Trade As Text

    ''' <summary>
    ''' Other1 to Other3 match F_Kd_Sonstiges1 to 3. The numbering is the same in the property name
    ''' and the description.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Sonstiges1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Customer_Other1 As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Sonstiges2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Customer_Other2 As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_Sonstiges3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Customer_Other3 As Text

    ''' <summary>
    ''' The three online items (access, password, e-mail) pair with F_Kd_OnlineZugang,
    ''' F_Kd_OnlinePasswort and F_Kd_OnlineEMail. Each property holds only the caption shown for the
    ''' variable.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_OnlineZugang' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Customer_OnlineAccess As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_OnlinePasswort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Customer_OnlinePassword As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Kd_OnlineEMail' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Customer_OnlineEMail As Text

    ''' <summary>
    ''' The BankConnection_ properties map to the F_Bank_ names. This region defines three of them:
    ''' bank name, bank city and BIC.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Bank_BankName' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_BankConnection_BankName As Text

    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Bank_BankOrt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_BankConnection_BankCity As Text

    ''' <summary>
    ''' This is the last variable caption in the region. It follows the same three-attribute
    ''' pattern, so it stays in the MailTemplate grid group next to the others.
    ''' </summary>
    <Category("MailTemplate"),
    Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - F_Bank_BIC' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_BankConnection_BIC As Text

#End Region

End Class
