' Declares part of the LanguageOptions class: localizable captions for the customer portal
' settings screen, as Overridable auto-properties of type Text. According to each German
' Description string, each property captions one label, text field, checkbox or radio button. The
' Category, Description and DesignerSerializationVisibility attributes come from
' System.ComponentModel. They let a PropertyGrid or designer group every property under one
' heading, show the German help text and serialize the Text object's contents. No methods, fields
' or shared state are declared here; values move only through the property getters and setters.
' None of the properties has an Implements clause, so none of them fulfils a member of
' iLanguage_KanBan by itself.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Workflow_Program_CustomerPortal"

    ''' <summary>
    ''' Category uses the same string as the region name on every property here, so a categorized
    ''' PropertyGrid shows all of them in one group. Content visibility makes the designer
    ''' serializer write out the members of the Text object instead of assigning a new instance to
    ''' the property.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Bezeichnung 4' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_Description4 As Text

    ''' <summary>
    ''' The auto-property has no initializer, so its backing field holds Nothing until something
    ''' assigns it. The same holds for every property in this part.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Bezeichnung 5' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_Description5 As Text


    ''' <summary>
    ''' Longtext, CatalogText and OfferText caption three different article text kinds in the
    ''' order's article view. Each is an independent property, so changing one translation leaves
    ''' the others untouched.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Langtext' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_Longtext As Text

    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Katalogtext' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_CatalogText As Text

    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Angebotstext' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_OfferText As Text


    ''' <summary>
    ''' Overridable lets a derived language class replace this getter and setter. An Overrides
    ''' declaration there must keep the same name and the Text type, or it no longer overrides this
    ''' member.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Produktinfo' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_ProductInfo As Text

    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Detailinfo' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_DetailInfo As Text

    ''' <summary>
    ''' Captions the popup-info entry of the article view; the property stores wording only and
    ''' holds no popup content.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel Popup-Info' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_PopUpInfo As Text

    ''' <summary>
    ''' Captions the stock-level entry of the article view; it is a caption only and carries no
    ''' inventory figure.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel Lagerbestand' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_Inventory As Text

    ''' <summary>
    ''' Headline and the plain DocumentNote entry below are separate captions. The Descriptions
    ''' present one as the heading of the document-type area and the other as its label.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Beleg-Art - Überschrift' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_DocumentNote_Headline As Text

    ''' <summary>
    ''' Its Description string is identical to the one on
    ''' txt_Workflow_Program_CustomerPortal_Order_DocumentNote. In a PropertyGrid both therefore
    ''' show the same help text, and only the lbl_ or txt_ prefix of the name tells them apart.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Beleg-Art' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_CustomerPortal_Order_DocumentNote As Text

    ''' <summary>
    ''' From here on, the Description strings speak of a text field instead of a label, and the txt_
    ''' prefix marks that switch. The property type stays Text, so callers handle both kinds the
    ''' same way.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Allgemein - Mailvorlagen - Passwort vergessen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_General_MailTemplate_PasswordForgotten As Text

    ''' <summary>
    ''' Holds the caption of the portal URL field, not the URL itself. Changing this value changes
    ''' only the displayed wording.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Allgemein - URL' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_General_URL As Text

    ''' <summary>
    ''' The Description names a send interval in seconds, yet this property holds only caption text,
    ''' like its neighbours. No number is parsed or range-checked here, so if users need the unit,
    ''' the translated wording has to carry it.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Sende-Intervall in Sekunden' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_Interval As Text


    ''' <summary>
    ''' AddressChange, Claim_Document and Claim_DocumentPosition caption three ticket types. They
    ''' are plain peer properties with no ordering or link between them in code.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Ticket-Art - Adress-Änderung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_TicketType_AddressChange As Text

    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Ticket-Art - Beleg-Reklamation' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_TicketType_Claim_Document As Text

    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Ticket-Art - Belegposition-Reklamation' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_TicketType_Claim_DocumentPosition As Text

    ''' <summary>
    ''' Both this Description and the next place their field under 'Ticket - Report'. Only this
    ''' property's name contains Report, so the name, not the help text, separates the two.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Report - Beleg-Retoure' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_Report_Retoure As Text


    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Report - Text-Retoure' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_Text_Retoure As Text


    ''' <summary>
    ''' The mail-template captions from here to AutoClose follow a ticket through opening (internal
    ''' or external), work, work with text from either side, closing and automatic closing. Each is
    ''' its own property with no shared storage.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Eröffnet von Intern' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_MailTemplate_OpenIntern As Text

    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Eröffnet von Entern' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_MailTemplate_OpenExtern As Text

    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Bearbeitung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_MailTemplate_Work As Text

    ''' <summary>
    ''' WorkWithTextIntern and WorkWithTextExtern mirror OpenIntern and OpenExtern, giving one
    ''' caption for each side of the conversation.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Bearbeitung von Intern mit Text' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_MailTemplate_WorkWithTextIntern As Text

    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Bearbeitung von Extern mit Text' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_MailTemplate_WorkWithTextExtern As Text

    ''' <summary>
    ''' Close and AutoClose are kept as separate captions, so the manual and the automatic closing
    ''' template fields can carry different wording.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Geschlossen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_MailTemplate_Close As Text

    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Automatisch Geschlossen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_MailTemplate_AutoClose As Text


    ''' <summary>
    ''' MailCopyToCostumer and MailCopyFromCostumer caption the two copy-recipient address fields:
    ''' one for messages sent to the customer, one for messages received from the customer. Code and
    ''' designer-serialized output that refer to them by name must use the names exactly as written.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Empfänger Mail-Adresse für Kopien von - Nachricht an Kunde' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_MailCopyToCostumer As Text
    ''' <summary>
    ''' This Description differs from the one above only in 'vom' versus 'an', so the two are easy
    ''' to confuse in the property list. The From/To part of the name is the reliable key.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Ticket - Empfänger Mail-Adresse für Kopien von - Nachricht vom Kunde' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Ticket_MailCopyFromCostumer As Text

    ''' <summary>
    ''' Active and InActive caption the two partner-type choices of the partner-access settings.
    ''' They hold wording only and carry no status value.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Partner-Art - Aktive Partner' ein"),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Access_CPType_Active As Text
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Partner-Art - Deaktive Partner' ein"),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Access_CPType_InActive As Text

    ''' <summary>
    ''' Phone and Mail caption the two communication types of partner access; the Phone Description
    ''' specifies the direct-dial number.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Kommunikations-Art - Telefon (Durchwahl)' ein"),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Access_CommunicationType_Phone As Text
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Kommunikations-Art - E-Mail' ein"),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Access_CommunicationType_Mail As Text


    ''' <summary>
    ''' This is the txt_ counterpart of the lbl_ entry with the same Description. Judging by the
    ''' prefixes, one captions the label and this one the text field of the same document-type
    ''' setting.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Bestellungen - Beleg-Art' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_CustomerPortal_Order_DocumentNote As Text

    ''' <summary>
    ''' Company1 to Company3 caption three checkboxes for the company-name lines of the address
    ''' display. They are Text rather than Boolean, so they hold the checkbox wording and not
    ''' whether a box is ticked.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Programm - Voreinstellung - Allgemein - Adress-Anzeige - Firmenbezeichnung 1' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property chk_Workflow_Program_CustomerPortal_General_AddressShow_Company1 As Text
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Programm - Voreinstellung - Allgemein - Adress-Anzeige - Firmenbezeichnung 2' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property chk_Workflow_Program_CustomerPortal_General_AddressShow_Company2 As Text
    <Category("Workflow_Program_CustomerPortal"),
         Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Programm - Voreinstellung - Allgemein - Adress-Anzeige - Firmenbezeichnung 3' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property chk_Workflow_Program_CustomerPortal_General_AddressShow_Company3 As Text


    ''' <summary>
    ''' The only rad_ property here; it captions the no-agreements choice of the agreement display.
    ''' A new option for this group needs the same three attributes so it appears under the same
    ''' category and is serialized the same way.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Voreinstellung - Verträge - Anzeige - keine Verträge' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property rad_Workflow_Program_CustomerPortal_Agreement_Show_None As Text
#End Region

End Class
