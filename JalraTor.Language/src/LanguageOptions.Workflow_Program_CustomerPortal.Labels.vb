' Declares a group of overridable, auto-implemented properties of type Text inside
' LanguageOptions, one per caption of a customer-portal workflow settings label. The captions
' cover ticket types and reports, mail templates and copy recipients, document display,
' agreements, partner access and ordering. Every property carries the same three attributes, so a
' PropertyGrid lists them together under one category with a German help text, and the form
' designer serializes the contents of each Text object rather than the reference. None of these
' properties has an Implements clause, so none of them maps a member of iLanguage_KanBan. No
' member holds logic or shared state, each property stays Nothing until something assigns it, and
' no call order is required.
Imports System.ComponentModel
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Wokflow - Vorgaben"
    ''' <summary>
    ''' The Category string has to be spelled exactly the same on every property here, because a
    ''' PropertyGrid groups by the literal string and a variant spelling would open a second node.
    ''' Description fills the grid's help pane for the selected entry.
    ''' DesignerSerializationVisibility.Content tells the designer's code serializer to write out
    ''' the settable members of the Text instance held by the property instead of generating an
    ''' assignment of the property itself. This first label names the ticket type used for a claim
    ''' against a document position.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Ticket-Art - Belegposition-Reklamation' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_TicketType_Claim_DocumentPosition As Text

    ''' <summary>
    ''' A PropertyGrid sorts entries alphabetically inside a category by default, so display order
    ''' follows the property names and not the declaration order in this file. Renaming a property
    ''' therefore moves it in the grid and also changes the name that designer-generated code uses
    ''' to set it.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Report - Beleg-Retoure' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_Report_Retoure As Text

    ''' <summary>
    ''' Sister label to the document-return report caption above. Its description names the text
    ''' return report, although the property name leaves out the Report segment that the description
    ''' path contains.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Report - Text-Retoure' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_Text_Retoure As Text

    ''' <summary>
    ''' Headline of the mail template block. The seven labels that follow split by ticket event
    ''' (opened, worked, worked with text, closed, closed automatically) and, for opening and for
    ''' working with text, also by internal versus external origin.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlagen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailTemplate_Headline As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Eröffnet von Intern' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailTemplate_OpenIntern As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Eröffnet von Extern' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailTemplate_OpenExtern As Text

    ''' <summary>
    ''' Plain ticket-work template caption. Unlike the two worked-with-text labels after it, it has
    ''' no separate internal and external variant.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Bearbeitung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailTemplate_Work As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Bearbeitung von Intern mit Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailTemplate_WorkWithTextIntern As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Bearbeitung von Extern mit Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailTemplate_WorkWithTextExtern As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Geschlossen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailTemplate_Close As Text

    ''' <summary>
    ''' Caption for the template used when a ticket is closed automatically. It is kept apart from
    ''' the manual close caption just above, so the two can be worded differently.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Mailvorlage für Ticket-Automatisch Geschlossen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailTemplate_AutoClose As Text

    ''' <summary>
    ''' Headline for the recipient addresses that receive copies. The next two properties are its
    ''' sub-labels, separating messages sent to the customer from messages received from the
    ''' customer.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Empfänger Mail-Adresse für Kopien von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailCopyHeadline As Text

    ''' <summary>
    ''' The spelling Costumer in this name and the next is part of the member name.
    ''' Designer-generated code and any caller that binds by name must use it exactly as written.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Empfänger Mail-Adresse für Kopien von - Nachricht an Kunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailCopyToCostumer As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Ticket - Empfänger Mail-Adresse für Kopien von - Nachricht vom Kunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Ticket_MailCopyFromCostumer As Text

    ''' <summary>
    ''' Start of the document display block: one caption for each document kind (offers, orders,
    ''' delivery notes, bills, credits), followed by the payments caption.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Belege - Anzeige der Angebote' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Document_ShowOffering As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Belege - Anzeige der Aufträge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Document_ShowOrder As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Belege - Anzeige der Lieferscheine' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Document_ShowDelivery As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Belege - Anzeige der Rechnungen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Document_ShowBill As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Belege - Anzeige der Gutschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Document_ShowCredit As Text

    ''' <summary>
    ''' According to its description, this payments caption applies only to bills and credits, the
    ''' two document kinds just above, and not to offers, orders or delivery notes.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Belege - Anzeige der Zahlungen (bei Rechnungen und Gutschriften)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Document_ShowIncomingPayments As Text

    ''' <summary>
    ''' Agreement block with two captions: one for showing the agreement data and one for allowing
    ''' termination.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Verträge - Anzeige der Vertragsdaten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Agreement_Show As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Verträge - Kündigung zulassen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Agreement_AllowTermination As Text

    ''' <summary>
    ''' Caption for switching partner access on. It is followed by two sub-groups, partner type and
    ''' communication type, each opening with its own headline caption.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Aktivieren von Partnerzugriffen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Access As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Partner-Art - Überschrift' ein")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Access_CPType_Headline As Text

    ''' <summary>
    ''' Active and inactive partner captions form the two options under the partner type headline
    ''' declared just above.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Partner-Art - Aktive Partner' ein")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Access_CPType_Active As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Partner-Art - Deaktive Partner' ein")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Access_CPType_InActive As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Kommunikations-Art - Überschrift' ein")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Access_CommunicationType_Headline As Text

    ''' <summary>
    ''' Per its description, the phone caption refers to a direct extension number. The mail caption
    ''' after it is the second communication type option.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Kommunikations-Art - Telefon (Durchwahl)' ein")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Access_CommunicationType_Phone As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Partnerzugriff - Kommunikations-Art - E-Mail' ein")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Access_CommunicationType_Mail As Text

    ''' <summary>
    ''' Caption for activating ordering. The article display group that follows has a headline and
    ''' six field captions: article number, distributor article number, article code and three
    ''' numbered descriptions.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Aktivieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Order_Activate As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_Headline As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikelnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_ArticleNumber As Text

    ''' <summary>
    ''' Per its description, this caption refers to the supplier's article number, as opposed to the
    ''' article number caption declared just before it.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Lieferant Artikel-Anzeige - Artikelnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_DistributorArticleNumber As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Code' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_ArticleCode As Text

    ''' <summary>
    ''' The three numbered description captions match the numbers 1 to 3 in their help texts, so
    ''' each property lines up with the description field of the same index.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Bezeichnung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_Description1 As Text

    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Bezeichnung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_Description2 As Text

    ''' <summary>
    ''' Last property in the category. Being Overridable, it can be overridden in a derived class,
    ''' and calls made through a LanguageOptions reference then dispatch to that override at run
    ''' time, as with every other property in this file.
    ''' </summary>
    <Category("Workflow_Program_CustomerPortal")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Bestellungen - Artikel-Anzeige - Artikel-Bezeichnung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Order_ArticleShow_Description3 As Text

#End Region

End Class
