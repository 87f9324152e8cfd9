Partial Public Class LanguageOptions
    Implements JalraTor.Language.iLanguage_KanBan
#Region "Info Main-Customer-Info"
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kundensperre' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_CustomerLock As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sperr-Information' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_CustomerLockInfo As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kontaktsperre' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_CustomerContactLock As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kontaktsperr-Information' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_CustomerContactLockInfo As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sonstige Info' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Other1 As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sonstige Info' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Other2 As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sonstige Info' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Other3 As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Referenz' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Reference As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kundenbetreuer' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_BackofficeUser As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Beleg-Kopftext' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_DocumentTextHeader As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Beleg-Fußtext' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_DocumentTextFooter As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Online-Überschrift' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_OnlineHeadline As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Online-Zugang' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_OnlineAccess As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Online-Passwort' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_OnlinePassword As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Online-Zugang' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_OnlineEMail As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Benutzerrechte' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_OnlineUserAuthorisation As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Überschrift' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_EDIHeadline As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Kennung' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_EDIIdentifier As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Version INVOIC' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_EDIVersionINVOIC As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Version ORDERS' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_EDIVersionOrders As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Version ORDERSP' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_EDIVersionOrdersP As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Ebay-Überschrift' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_EbayHeadline As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Ebay-Käufer-ID' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_EbayBuyerId As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - X-Rechnung - Überschrift' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_XBill_Headline As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - X-Rechnung - Leitweg-ID' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_XBillWayId As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Veränderte Preise aus Belege als Sonderkondition übernehmen/abändern' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_SetSpecialConditionFromDocumentPrice As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Zustimmung zur Weitergabe an dritte (Versender) über Schop gegeben' ein." & vbNewLine &
                                          "Platzhalter #datum# - für Datum der ZUstimmung"),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_PrivacyConsens As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Info für Shop-Gastzugang' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_OnlyShopVisitor As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Eröffnungsdatum' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_OpeningDate As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Verkaufsfläche-Überdacht' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_SalesAeraCovered As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sonstige Fläche 1' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_SalesAeraOther1 As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sonstige Fläche 2' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_SalesAeraOther2 As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Übermittlung' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_EDITransfer As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Übermittlung per Mail - E-Mail Empfänger' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_EDITransferMailAddress As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Key-Account' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_KeyAccount As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunden-Nummer' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_CustomerNumber As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Debitoren-Nummer' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_DebitorNumber As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kategorie' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_Category As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunden-Art' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_CustomerType As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunde seit' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_CustomerSince As Text

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunden-Gruppe' ein."),
       System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_Group As Text
#End Region

End Class
