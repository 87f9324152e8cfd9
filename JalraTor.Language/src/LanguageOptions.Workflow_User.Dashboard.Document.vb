Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow_User"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Angebot' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Angebot' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_Offering As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Auftrag' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Auftrag' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_Order As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Lieferschein' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Lieferschein' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_Delivery As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Rechnung' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Rechnung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_Bill As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Gutschrift' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Gutschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_Credit As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Retoure' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Retoure' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_Retoure As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Kasse' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Kasse' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_Cashpoint As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Kasse-Reture' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Kasse-Reture' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_CashpointRetoure As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Anfrage (Lieferant)' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Anfrage (Lieferant)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_Request As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Bestellung (Lieferant)' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Beleg - Faktura - Aktuelle Faktura-Belege - Hintergrundfarbe - Bestellung (Lieferant)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Document_Billing_BgColor_Booking As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Ticket-Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Ticket-Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Nachlauf der Anzeige für abgeschlossene Tickets' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Nachlauf der Anzeige für abgeschlossene Tickets' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_ShowBacklash As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Anzeige Ticket-Art' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Anzeige Ticket-Art' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_TicketType As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Anzeige Ticket-Art - Auswahl' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Anzeige Ticket-Art - Auswahl' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_TicketType_Selection As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Sortierung' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Sortierung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_Sort As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Eröffnet' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Eröffnet' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_BackgroundColor_Open As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Bearbeitung' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Bearbeitung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_BackgroundColor_Work As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Warte-Status' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Warte-Status' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_BackgroundColor_Wait As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Geschlossen' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Geschlossen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_BackgroundColor_Close As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Automatisch Geschlossen' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Ticket - Hintergrundfarbe - Automatisch Geschlossen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Ticket_BackgroundColor_AutoClose As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Sonstige Einstellungen' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Sonstige Einstellungen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_OtherAdjustment_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Anzeige Interval' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Anzeige Interval' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_OtherAdjustment_ShowInterval As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Andock-Verhalten' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Andock-Verhalten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_OtherAdjustment_Dock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Offene Faktura Rechnungen-Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der Offene Faktura Rechnungen-Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_ColorUnpayed As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_ColorPastPaymentTarget As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_ColorAccountStatement As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_ColorDunning1 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_ColorDunning2 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_ColorDunning3 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_UseUnpayed As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_UsePastPaymentTarget As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_UseAccountStatement As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_UseDunning1 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_UseDunning2 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Offene Faktura Rechnungen - Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_UnpayedBillingBills_UseDunning3 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der nicht gelieferten Bestellbeleg-Anzeige' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Einstellungen der nicht gelieferten Bestellbeleg-Anzeige' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_OpenBookingDocument_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - nicht gelieferten Bestellbelege - Anzeige - ohne Liefer-Ziel' ein.
    ''' </summary>
    <ComponentModel.Category("Workflow_User")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - nicht gelieferten Bestellbelege - Anzeige - ohne Liefer-Ziel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_OpenBookingDocument_ColorWithoutDestination As Text

#End Region 'Workflow_User

End Class 'LanguageOptions
