' Stores the captions and message texts for three screens as overridable auto-implemented
' properties. The first screen is a running deletion of documents, filtered by customer, supplier,
' agent, association, employee, producer or article. The second holds labels and text fields for
' the workflow newsletter presets, and the third holds labels and buttons for the agent listing.
' Nothing here computes, validates or orders calls; each member is plain storage that a derived
' class may override. Each property carries a Category matching its region so a property grid
' groups them, a German Description shown as editing help, and Content serialization visibility.
' The Implements clause covers the whole partial class.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "RunningDelete_Document"


    ''' <summary>
    ''' The seven radio-button captions in this region each name one target group for deleting
    ''' documents. A property grid lists them under one heading only while every Category argument
    ''' is spelled exactly "RunningDelete_Document", because grouping compares the strings. Content
    ''' visibility tells the designer serializer to write the members of the Text object rather than
    ''' replace the object.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Belege - Löschung für Kunden' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Document_SelectionCustomer As Text

    ''' <summary>
    ''' The name says Distributor, while the description speaks of suppliers ('Lieferanten'). Both
    ''' refer to the same radio button, so search by either word when tracing it to the form.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Belege - Löschung für Lieferanten' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Document_SelectionDistributor As Text

    ''' <summary>
    ''' Caption for the deletion option restricted to agents ('Vertreter'), with the same attribute
    ''' set as its neighbours.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Belege - Löschung für Vertreter' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Document_SelectionAgent As Text

    ''' <summary>
    ''' Caption for the deletion option restricted to associations ('Verbände').
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Belege - Löschung für Verbände' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Document_SelectionAssociation As Text

    ''' <summary>
    ''' The property is named User, while the description targets employees ('Mitarbeiter'); both
    ''' denote this one radio button.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Belege - Löschung für Mitarbeiter' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Document_SelectionUser As Text

    ''' <summary>
    ''' Caption for the deletion option restricted to producers ('Hersteller').
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Belege - Löschung für Hersteller' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Document_SelectionProducer As Text

    ''' <summary>
    ''' Article caption, the last of the seven selection options. Nothing in this class enumerates
    ''' them, so another target group needs its own property with the same three attributes.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Belege - Löschung für Artikel' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Document_SelectionArticle As Text

    ''' <summary>
    ''' Unlike the captions above, the message texts are plain String values. The description
    ''' documents two placeholders: #return# for a line break and #ds# for the number of records to
    ''' delete. This property stores only the raw template, so the tokens must stay literally in the
    ''' text. By the description, a template "Delete #ds# records?" with 25 records is meant to read
    ''' "Delete 25 records?". Joining the description with vbNewLine compiles inside an attribute
    ''' because the whole expression is constant.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Belege - Löschungen fortlaufend starten' ein." & vbNewLine &
                                          "Platzhalter #return# - für Umbruch" & vbNewLine &
                                          "Platzhalter #ds# - für Anzahl der zu löschenden Datensätze"),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Document_Start As String

    ''' <summary>
    ''' Confirmation text asked before the deletion is carried out. It documents the same #return#
    ''' and #ds# placeholders, listed on one description line separated by a pipe.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Belege - Abfrage - Löschung vollziehen' ein." & vbNewLine &
                                          "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze"),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Document_Execute As String

    ''' <summary>
    ''' Closing question about saving the running deletions. Only #return# is documented here, so
    ''' the stored text has no record-count placeholder.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Abfrage für 'Löschung fortlaufend - Löschung der Belege - Löschungen fortlaufend - Löschungen speichern' ein." & vbNewLine &
                                          "Platzhalter #return# - für Umbruch"),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Document_QuestionEnd As String

    ''' <summary>
    ''' The property is named Rollback, and the description calls it the message for a cancelled
    ''' ('abgebrochen') running deletion. Only #return# is documented as a placeholder.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Belege - Löschungen fortlaufend - abgebrochen' ein." & vbNewLine &
                                          "Platzhalter #return# - für Umbruch"),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Document_Rollback As String

    ''' <summary>
    ''' Message for a finished running deletion, again with #return# as the only documented
    ''' placeholder.
    ''' </summary>
    <System.ComponentModel.Category("RunningDelete_Document"),
        System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Belege - Löschungen fortlaufend - abgeschlossen' ein." & vbNewLine &
                                          "Platzhalter #return# - für Umbruch"),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Document_End As String

#End Region


#Region "Workflow_Program"

    ''' <summary>
    ''' Start of the workflow newsletter presets, all grouped under Category "Workflow_Program".
    ''' These declarations follow one another without blank lines, which changes nothing for the
    ''' compiler or the grid.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Versand' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_Sending As Text
    ''' <summary>
    ''' Label for the newsletter start time. The text field caption at
    ''' txt_Workflow_Program_DefaultNewsletterInlay_StartTime belongs to the same input.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Startzeit' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_StartTime As Text
    ''' <summary>
    ''' This name lacks the DefaultNewsletterInlay segment that its neighbours carry, although the
    ''' description places it in the same newsletter preset. A search by that segment will miss it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Anzeigename Empfänger' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DisplayNameRecipient As Text
    ''' <summary>
    ''' Headline for the automatic unsubscribe group. The following labels up to the server port all
    ''' sit under this heading according to their descriptions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - Üüberschrift' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_Headline As Text
    ''' <summary>
    ''' Label for the option that offers an unsubscribe link. The next two properties hold the
    ''' wording for its active and not-active states.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - Abmeldelink zur Verfügung stellen' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_Active As Text
    ''' <summary>
    ''' Text for the active state of the unsubscribe-link option labelled just above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - Status für Aktiv' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_Active_Status_Active As Text
    ''' <summary>
    ''' Text for the not-active state of the same unsubscribe-link option. It pairs with the
    ''' active-state property before it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - Status für nicht Aktiv' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_Active_Status_NotActive As Text
    ''' <summary>
    ''' Label for sending a confirmation mail to the person unsubscribing. It follows the same
    ''' pattern of one label plus two state texts.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - Bestätigungsmail zum Abmeldenden' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_ConfirmationActive As Text
    ''' <summary>
    ''' Active-state text for the confirmation-mail option, paired with the not-active text that
    ''' follows.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - Bestätigungsmail zum Abmeldenden - Status für Aktiv' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_ConfirmationActive_Status_Active As Text
    ''' <summary>
    ''' Not-active-state text for the confirmation-mail option.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - Bestätigungsmail zum Abmeldenden - Status für nicht Aktiv' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_ConfirmationActive_Status_NotActive As Text
    ''' <summary>
    ''' Label for the internal notification addresses. The description states they are entered
    ''' separated by semicolons, so the caption can tell the user that format. The text field
    ''' caption with the same suffix is declared further down.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - Mailadressen (Semikolon getrennt) für eine Infomail bei einer Abmeldung' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_ConfirmationInternMailAddress As Text
    ''' <summary>
    ''' Label for the SQL Server IP used by the automatic unsubscribe settings. It pairs with the
    ''' txt_ property ending in ServerIp.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - SQL-Server IP' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_ServerIp As Text
    ''' <summary>
    ''' Label for the SQL Server port, paired with the txt_ property ending in ServerPort.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - SQL-Server Port' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_ServerPort As Text
    ''' <summary>
    ''' From here on the descriptions speak of text field ('Textfeld') captions rather than labels.
    ''' Each shares its suffix with a lbl_ property above: StartTime, ConfirmationInternMailAddress,
    ''' ServerIp, ServerPort.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Newsletter - Startzeit' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultNewsletterInlay_StartTime As Text
    ''' <summary>
    ''' Text field caption for the semicolon-separated notification addresses, matching the label
    ''' with the same suffix.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - Mailadressen (Semikolon getrennt) für eine Infomail bei einer Abmeldung' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_ConfirmationInternMailAddress As Text
    ''' <summary>
    ''' Text field caption for the SQL Server IP.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - SQL-Server IP' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_ServerIp As Text
    ''' <summary>
    ''' Text field caption for the SQL Server port, the last member of the workflow group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Newsletter - Automatische Abmeldung - SQL-Server Port' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultNewsletterInlay_AutoCheckOut_ServerPort As Text
#End Region


#Region "Main_List"


    ''' <summary>
    ''' Start of the agent listing texts, grouped under Category "Main_List". This first label is
    ''' the headline of the listing.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreterlistung - Überschrift der Vertreterlistung' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AgentList_Headline_Register As Text

    ''' <summary>
    ''' The following Status labels hold status texts for the agent listing. This one carries the
    ''' text for the data search step.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreterlistung - Bearbeitungsstatus Suche Daten' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AgentList_Status_Search As Text

    ''' <summary>
    ''' Status text for the selection step of the agent listing.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreterlistung - Bearbeitungsstatus Auswahl' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AgentList_Status_Select As Text

    ''' <summary>
    ''' Status label whose name marks the calculation step of the listing.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreterlistung - Bearbeitungsstatus Suche Daten' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AgentList_Status_Calculate As Text

    ''' <summary>
    ''' Status label whose name marks showing the overall sum.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreterlistung - Bearbeitungsstatus Suche Daten' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AgentList_Status_ShowSumAtAll As Text

    ''' <summary>
    ''' Status label whose name marks adding a range of entries to the list.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreterlistung - Bearbeitungsstatus Suche Daten' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AgentList_Status_AddRangeToList As Text

    ''' <summary>
    ''' The button captions in this region use TextType rather than the Text type of the labels.
    ''' Keep TextType when adding another button caption here, or the assigned values will not match
    ''' the declared type.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Vertreterlistung' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_AgentList As TextType

    ''' <summary>
    ''' Button caption for the agent listing variant whose name points to material groups. It shares
    ''' its description with the plain agent listing button.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Vertreterlistung' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_AgentDiffList_MaterialGroup As TextType

    ''' <summary>
    ''' Button caption for the agent listing variant whose name points to distributors, with the
    ''' same description as the two buttons above.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Vertreterlistung' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_AgentDiffList_Distributor As TextType

    ''' <summary>
    ''' Caption for the button that refreshes the agent listing display, according to its
    ''' description.
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Vertreterlistung - Aktualisierung der Anzeige' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_AgentList_Refresh As TextType

    ''' <summary>
    ''' Caption for the button that stops compiling the listing data ('Abbruch der
    ''' Datenzusammenstellung').
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Vertreterlistung - Abbruch der Datenzusammenstellung' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_AgentList_Cancel As TextType

    ''' <summary>
    ''' This label is a plain String, unlike the Text labels above it, so it carries a single value
    ''' read directly. Its description names a material group that has no assignment ('Nicht
    ''' zugeordnete Warengruppe').
    ''' </summary>
    <System.ComponentModel.Category("Main_List"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Nicht zugeordnete Warengruppe' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AgentList_Status_NoMaterialGroup As String

#End Region


End Class
