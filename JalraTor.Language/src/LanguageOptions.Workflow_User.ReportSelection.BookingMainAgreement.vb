Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Labels"

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Mail-Druckvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Mail-Druckvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_Mail As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Mail-Textvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Mail-Textvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_MailTemplate As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Druckdatum automatisch bei Erstdruck erstellen - Überschrift'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Druckdatum automatisch bei Erstdruck erstellen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_setPrintDatHeadline As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Druckdatum automatisch bei Erstdruck erstellen'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Druckdatum automatisch bei Erstdruck erstellen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_setPrintDatFirst As Text

    '''  <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Druckdatum automatisch bei Folgedruck erstellen'
    '''  </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Druckdatum automatisch bei Folgedruck erstellen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_setPrintDatNext As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Überschrift für Automatisch den Etiketten-Druck einleiten wenn Seriennummern in Position vorhanden sind'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Überschrift für Automatisch den Etiketten-Druck einleiten wenn Seriennummern in Position vorhanden sind' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_PositionSerialAutomatic_Headline As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Automatisch den Etiketten-Druck einleiten wenn Seriennummern in Position vorhanden sind'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Automatisch den Etiketten-Druck einleiten wenn Seriennummern in Position vorhanden sind' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_PositionSerialAutomatic As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Vorlage für Etiketten-Druck bei Seriennummern in Position'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Vorlage für Etiketten-Druck bei Seriennummern in Position' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_PositionSerialAutomaticReport As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste - KEINE Mail-Druckvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste - KEINE Mail-Druckvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_NoneMailReport As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Abfrage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Abfrage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Query As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - VertragsDaten - Überschrift'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - VertragsDaten - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_MainAgreement_Headline As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Vertrags-Listen'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Vertrags-Listen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_MainAgreement As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Vertrags-Listen - Mail-Druckvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Vertrags-Listen - Mail-Druckvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_MainAgreement_Mail As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Vertrags-Listen - Mail-Textvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Vertrags-Listen - Mail-Textvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_MainAgreement_MailTemplate As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Ereignis - Kunde - Überschrift'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Ereignis - Kunde - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Customer_Headline As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Customer As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Druckvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Druckvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Customer_Mail As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Customer_MailTemplate As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Ereignis - Lieferant - Überschrift'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Ereignis - Lieferant - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Distributor_Headline As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Druckvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Druckvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Distributor_Mail As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Distributor_MailTemplate As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Ereignis - Vertreter - Überschrift'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Ereignis - Vertreter - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Agent_Headline As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Druckvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Druckvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Agent_Mail As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_Agent_MailTemplate As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Ereignis - Ansprechpartner - Überschrift'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Ereignis - Ansprechpartner - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_CP_Headline As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Druckvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Druckvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_CP_Mail As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Event_CP_MailTemplate As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Mahnung - Vorselektion'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Mahnung - Vorselektion' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Dunning_AdditionalSelection As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Mahnung - Druck der Mahnung mit Rechnungskopie'
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Mahnung - Druck der Mahnung mit Rechnungskopie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Dunning_WithDocumentCopy As Text


#End Region
#Region "TextFelder"

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Artikel'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Article As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Artikel-Seriennummern'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Artikel-Seriennummern' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_ArticleSerialNumber As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Stammsatz'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Stammsatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Main As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Adress'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Adress' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Address As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ansprechpartner'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ansprechpartner' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_ContactPerson As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation)'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBilling As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Kopie'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Kopie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBilling_Copy As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Mail'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Mail' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBilling_Mail As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Mail-Textvorlage'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Mail-Textvorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBilling_MailTemplate As Text

    ''' <summary>
    ''' Beinhaltet die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Vorlage für Etiketten-Druck bei Seriennummern in Position'.
    ''' </summary>
    <Category("Workflow_User")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Vorlage für Etiketten-Druck bei Seriennummern in Position' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBilling_PositionSerialAutomaticReport As Text

#End Region

End Class
