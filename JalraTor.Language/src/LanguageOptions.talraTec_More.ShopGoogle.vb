Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "WorkflowProgramm_Sortiment"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Google - Konto-ID' ein.
    ''' </summary>
    ''' <value>The lbl_ workflow_ program Shop google_ account identifier.</value>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Google - Konto-ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopGoogle_AccountId As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Google - Automatische Übertragung' ein.
    ''' </summary>
    ''' <value>The lbl_ workflow_ program Shop google_ automatic.</value>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Google - Automatische Übertragung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopGoogle_Automatic As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Google - Meta-Key' ein.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Google - Meta-Key' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopGoogle_MetaKey As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - E-Mail Adresse' ein.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - E-Mail Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopGoogle_EMail As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - Passwort' ein.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopGoogle_Password As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - Shop-Name' ein.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - Shop-Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopGoogle_ShopName As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - Konto-Id' ein.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - Konto-Id' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopGoogle_AccountId As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - Meta-Key' ein.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Google - Meta-Key' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopGoogle_MetaKey As Text

#End Region

#Region "talraTec_More"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'MORE' ein.
    ''' </summary>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MORE' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_talraTec_More_ViewVisit_Close As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'MORE' ein.
    ''' </summary>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MORE' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_talraTec_More_VisitList_Close As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'MORE' ein.
    ''' </summary>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MORE' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_talraTec_More_VisitList_Refresh As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'MORE' ein.
    ''' </summary>
    ''' <value>The button_000 3299_ wolf_ more.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MORE' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_talraTec_More As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'MORE - Sortimentzuordnung' ein.
    ''' </summary>
    ''' <value>The button_000 3299_ wolf_ more_ distributor assortment.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MORE - Sortimentzuordnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_talraTec_More_DistributorAssortment As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'MORE - Texte' ein.
    ''' </summary>
    ''' <value>The button_000 3299_ wolf_ more_ text.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MORE - Texte' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_talraTec_More_Text As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'MORE - Flächenerfassung' ein.
    ''' </summary>
    ''' <value>The button_000 3299_ wolf_ more_ area.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MORE - Flächenerfassung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_talraTec_More_Area As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Label 'MORE Besuchsbericht' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Label 'MORE Besuchsbericht' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Headline_VisitList As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Datum' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ visit list_ date.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_VisitList_Date As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Label 'MORE Besuchsbericht' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Label 'MORE Besuchsbericht' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Headline_ViewVisit As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Datum' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ visit control_ date.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_ViewVisit_Date As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Vertreter' ein.
    ''' </summary>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_ViewVisit_Agent As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Kunde' ein.
    ''' </summary>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Kunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_ViewVisit_Customer As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Lieferant' ein.
    ''' </summary>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_ViewVisit_Delivery As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Kein Bild vorhanden' ein.
    ''' </summary>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Kein Bild vorhanden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_ViewVisit_NoPhotos As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - E-Mail gesendet?' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ view visit_ has send mail.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - E-Mail gesendet?' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_ViewVisit_HasSendMail As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Überschrift' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Überschrift' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Register_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Sortimente - Überschrift' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ distributor assortment_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Sortimente - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DistributorAssortment_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Sortimente - Überschrift' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ distributor assortment_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Sortimente - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DistributorAssortment_Register_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Sortimente - Sortiment' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ assortment.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Sortimente - Sortiment' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DistributorAssortment_Assortment As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Texte - Überschrift' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ distributor texts_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Texte - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DistributorText_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Texte - Überschrift' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ distributor texts_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Zuordnung der Texte - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DistributorText_Register_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Flächenerfassung - Überschrift' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ distributor area_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Flächenerfassung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DistributorArea_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Flächenerfassung - Überschrift' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ distributor area_ headline.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Flächenerfassung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DistributorArea_Register_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Verband' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ association.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Verband' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Association As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Termin-Art' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ event type.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Termin-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_EventType As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Service-Art' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ dispatch.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Service-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Dispatch As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Aktiv' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ active.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Active As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Text' ein.
    ''' </summary>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Text As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Flächenerfassung - Turnus' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ distributor area_ cycle.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Flächenerfassung - Turnus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DistributorArea_Cycle As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Mailversand Aktiv' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ mail active.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Mailversand Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_MailActive As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Mailversand aktiv ab' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ mail active from_ title.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Mailversand aktiv ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_MailActiveFrom As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Mailversand aktiv bis ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ mail active to_ title.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Mailversand aktiv bis ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_MailActiveTo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Mailversand an Mailadresse' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ mail address_ title.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Mailversand an Mailadresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_MailAddress As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Checkbox-Beschriftung' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ checkbox description.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Checkbox-Beschriftung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_CheckBoxDescription As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Eingabezwang' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ entry forced.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Eingabezwang' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_EntryForced As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'MORE - Dropdown-Einträge' ein.
    ''' </summary>
    ''' <value>The lbl_000 3299_ wolf_ more_ dropdown entry.</value>
    <Category("talraTec_More")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Dropdown-Einträge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DropdownEntry As Text

#End Region

End Class
