' Stores the display texts for start-up and shut-down progress events, login message boxes, the
' error dialog and general notices as string properties on the partial LanguageOptions class. Each
' property only passes through to its own backing field, so a read returns exactly what was last
' assigned, with no trimming, null check or token replacement. The System.ComponentModel
' attributes decide how a property grid presents the texts: Category groups them, Description
' gives the editor its help text and lists any placeholder tokens, and
' DesignerSerializationVisibility changes how a designer persists some of them. No property
' depends on another, so they can be set and read in any order.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    ' No language class overrides these properties, so they are not Overridable: Mono gives a class at most 32,768 virtual slots.
#Region "Meldungen Ereignis Programm Anfang / Ende "
    ''' <summary>
    ''' The four Login-event texts in this group carry DesignerSerializationVisibility.Content,
    ''' which tells a designer to write out the value's contents rather than the value as one item.
    ''' The LogOut texts that follow have no such attribute and keep the default handling, so
    ''' copying a property from one group to the other should keep or drop this attribute on
    ''' purpose.
    ''' </summary>
    <Category("Login")>
    <Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Instanz Warenzugang-Beleg laden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_Login_Event_SetProgramInstance_DocumentInwardGoodsMovement As String
        Get
            ' The getter has no fallback. If nothing has been assigned, it returns whatever the
            ' backing field starts with.
            Return _msg_Login_Event_SetProgramInstance_DocumentInwardGoodsMovement
        End Get
        Set(value As String)
            ' Any value is accepted, including Nothing or an empty string, and no change event is
            ' raised. A caller that has already read the text keeps its old copy until it reads
            ' the property again.
            _msg_Login_Event_SetProgramInstance_DocumentInwardGoodsMovement = value
        End Set
    End Property

    <Category("Login")>
    <Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Instanz Handelsvertreter-Beleg laden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_Login_Event_SetProgramInstance_DocumentCommercialAgency As String
        Get
            Return _msg_Login_Event_SetProgramInstance_DocumentCommercialAgency
        End Get
        Set(value As String)
            _msg_Login_Event_SetProgramInstance_DocumentCommercialAgency = value
        End Set
    End Property

    <Category("Login")>
    <Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Instanz Such-Inlay laden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_Login_Event_SetProgramInstance_SearchInlay As String
        Get
            Return _msg_Login_Event_SetProgramInstance_SearchInlay
        End Get
        Set(value As String)
            _msg_Login_Event_SetProgramInstance_SearchInlay = value
        End Set
    End Property

    ''' <summary>
    ''' It shares the Login category with the three instance-loading texts above, so all four appear
    ''' under one heading in the grid. Only the name and the Description tell them apart.
    ''' </summary>
    <Category("Login")>
    <Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Temp-Ordner löschen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_Login_Event_DeleteTempPath As String
        Get
            Return _msg_Login_Event_DeleteTempPath
        End Get
        Set(value As String)
            _msg_Login_Event_DeleteTempPath = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of the save-on-exit texts. Each one is a plain pass-through pair with no
    ''' serialization attribute, so the grid lists it under LogOut and persists it in the default
    ''' way for a string property.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Mitarbeitereinstellung - Anzeige der Forms' ein.")>
    Public Property EventMessageProgramEndSaveUserWorkflowFormShow As String
        Get
            ' The backing field uses the _Private suffix, while the Login texts above use a
            ' leading underscore. When you add a property, match the field name to the naming
            ' style of its group.
            Return EventMessageProgramEndSaveUserWorkflowFormShow_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveUserWorkflowFormShow_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is paired with the FormShow text above: one describes saving form display settings,
    ''' this one saving control display settings. The matching load texts further down follow the
    ''' same split.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Mitarbeitereinstellung - Anzeige der Controls' ein.")>
    Public Property EventMessageProgramEndSaveUserWorkflowCtrlShow As String
        Get
            Return EventMessageProgramEndSaveUserWorkflowCtrlShow_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveUserWorkflowCtrlShow_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Mitarbeitereinstellung - Suche' ein.")>
    Public Property EventMessageProgramEndSaveUserWorkflowSearch As String
        Get
            Return EventMessageProgramEndSaveUserWorkflowSearch_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveUserWorkflowSearch_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Mitarbeitereinstellung - Suchfilter' ein.")>
    Public Property EventMessageProgramEndSaveUserWorkflowSearchFilter As String
        Get
            Return EventMessageProgramEndSaveUserWorkflowSearchFilter_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveUserWorkflowSearchFilter_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Mitarbeitereinstellung - Allgemein' ein.")>
    Public Property EventMessageProgramEndSaveUserWorkflowGeneral As String
        Get
            Return EventMessageProgramEndSaveUserWorkflowGeneral_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveUserWorkflowGeneral_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The save and load texts appear in pairs whose names differ only in the ProgramEndSave /
    ''' ProgramBeginLoad part. Keep a new entry symmetrical with its partner so that translators
    ''' find both halves.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Mitarbeitereinstellung - Suche der Reports' ein.")>
    Public Property EventMessageProgramEndSaveUserWorkflowSearchReport As String
        Get
            Return EventMessageProgramEndSaveUserWorkflowSearchReport_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveUserWorkflowSearchReport_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description is word for word the same as the one on
    ''' EventMessageProgramEndSaveUserWorkflowSearchReport. In the grid's help pane the two can
    ''' therefore only be told apart by property name, so a translator must rely on the name here.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Mitarbeitereinstellung - Suche der Reports' ein.")>
    Public Property EventMessageProgramEndSaveUserSubShowWorkflow As String
        Get
            Return EventMessageProgramEndSaveUserSubShowWorkflow_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveUserSubShowWorkflow_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the save-side counterpart to EventMessageProgramBeginLoadUserWorkflowStatisticShow
    ''' further down. The names differ in more than the save/load part, so searching for one will
    ''' not find the other.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Mitarbeitereinstellung - Einstellung der Statistik-Anzeige' ein.")>
    Public Property EventMessageProgramEndSaveUserStatisticWorkflow As String
        Get
            Return EventMessageProgramEndSaveUserStatisticWorkflow_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveUserStatisticWorkflow_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This pairs with EventMessageProgramBeginLoadUserWorkflowDashboard below. Together they
    ''' describe the save and load of the user's dashboard setting.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Mitarbeitereinstellung - Dashboard' ein.")>
    Public Property EventMessageProgramEndSaveDashboard As String
        Get
            Return EventMessageProgramEndSaveDashboard_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveDashboard_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only save-on-exit text for computer-level rather than per-user settings. On the
    ''' load side, EventMessageComputerBegin_LoadComputerData is the matching entry.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Speicher Computereinstellung' ein.")>
    Public Property EventMessageProgramEndSaveComputerWorkflow As String
        Get
            Return EventMessageProgramEndSaveComputerWorkflow_Private
        End Get
        Set(value As String)
            EventMessageProgramEndSaveComputerWorkflow_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Start-up (ProgramBegin) texts begin here but are still tagged with Category "LogOut". The
    ''' category string alone decides the grid heading, so they appear mixed in with the shut-down
    ''' texts.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeitereinstellung - Anzeige der Forms' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowFormShow As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowFormShow_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowFormShow_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeitereinstellung - Anzeige der Controls' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowCtrlShow As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowCtrlShow_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowCtrlShow_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeitereinstellung - Suche' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowSearch As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowSearch_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowSearch_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeitereinstellung - Suchfilter' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowSearchFilter As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowSearchFilter_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowSearchFilter_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeitereinstellung - Allgemein' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowGeneral As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowGeneral_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowGeneral_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeitereinstellung - Report' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowReport As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowReport_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowReport_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The load of permissions has no save counterpart in this file. It appears only on the
    ''' start-up side.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeiter-Berechtigungen' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowAuthority As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowAuthority_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowAuthority_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The text quoted in the Description stops mid-phrase. The property itself stores whatever
    ''' string is assigned, with no dependence on that help text.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeiter-Information zur ' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowStatisticShow As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowStatisticShow_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowStatisticShow_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeiter-Information Dashboard' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowDashboard As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowDashboard_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowDashboard_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Like the SubShow pair on the save side, this property and
    ''' EventMessageProgramBeginLoadUserSubShowWorkflow below share an identical Description. Use
    ''' the property names to keep them apart.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeitereinstellung - Suche der Reports' ein.")>
    Public Property EventMessageProgramBeginLoadUserWorkflowSearchReport As String
        Get
            Return EventMessageProgramBeginLoadUserWorkflowSearchReport_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserWorkflowSearchReport_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is a start-up message for launching a background process rather than for loading
    ''' settings. It is stored and exposed the same way as the surrounding load texts.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Starte Hintergrundprozesse - Outlook' ein.")>
    Public Property EventMessageProgramBeginLoadStartOutlook As String
        Get
            Return EventMessageProgramBeginLoadStartOutlook_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadStartOutlook_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Lade Mitarbeitereinstellung - Suche der Reports' ein.")>
    Public Property EventMessageProgramBeginLoadUserSubShowWorkflow As String
        Get
            Return EventMessageProgramBeginLoadUserSubShowWorkflow_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadUserSubShowWorkflow_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description string has no closing quote mark or trailing "ein.", so the grid shows the
    ''' help text as written. The stored message is not affected.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Ausführung Versionspflegen")>
    Public Property EventMessageProgramBeginLoadVersionSupportExecute As String
        Get
            Return EventMessageProgramBeginLoadVersionSupportExecute_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginLoadVersionSupportExecute_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This, the remoting, program-data and computer-data texts below are also start-up steps under
    ''' Category "LogOut". Grid ordering by category will place them together with the save-on-exit
    ''' entries.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Hole Computer-Name' ein.")>
    Public Property EventMessageProgramBeginGetComputerName As String
        Get
            Return EventMessageProgramBeginGetComputerName_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginGetComputerName_Private = value
        End Set
    End Property

    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'Initialisiere Remoting' ein.")>
    Public Property EventMessageProgramBeginInitRemote As String
        Get
            Return EventMessageProgramBeginInitRemote_Private
        End Get
        Set(value As String)
            EventMessageProgramBeginInitRemote_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The underscore before LoadProgramData is part of the public name. Any code or persisted
    ''' settings that look the property up by name must use that exact spelling.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'lade Programmeinstellungen' ein.")>
    Public Property EventMessageProgramBegin_LoadProgramData As String
        Get
            Return EventMessageProgramBegin_LoadProgramData_Private
        End Get
        Set(value As String)
            EventMessageProgramBegin_LoadProgramData_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The name starts with EventMessageComputerBegin instead of EventMessageProgramBegin. Code
    ''' that finds these texts by name prefix would miss this one.
    ''' </summary>
    <Category("LogOut")>
    <Description("Hier geben Sie die Nachricht des LogOut-Ereignisses 'lade Computereinstellungen' ein.")>
    Public Property EventMessageComputerBegin_LoadComputerData As String
        Get
            Return EventMessageComputerBegin_LoadComputerData_Private
        End Get
        Set(value As String)
            EventMessageComputerBegin_LoadComputerData_Private = value
        End Set
    End Property
#End Region

#Region "Meldungen Login"
    ''' <summary>
    ''' This region holds message-box texts for the login screen. Unlike the event texts above, it
    ''' carries no DesignerSerializationVisibility attribute and no placeholder tokens in its
    ''' Description, so the string is meant to be shown as stored.
    ''' </summary>
    <Category("Login")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für den fehlgeschlagenen Verbindungsaufbau zum angegebenen Server ein.")>
    Public Property MessageErrorServerConnectionFailed As String
        Get
            Return MessageErrorServerConnectionFailed_Private
        End Get
        Set(value As String)
            MessageErrorServerConnectionFailed_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description ties this to a licence folder that exists but contains no database. The
    ''' property only holds the wording and makes no check of its own.
    ''' </summary>
    <Category("Login")>
    <Description("Hier geben Sie die Nachricht einer Info-Message-Box für das Fehlen einer Datenbank in einem vorhandenen Lizenzordner ein.")>
    Public Property MessageInfoNoDB As String
        Get
            Return MessageInfoNoDB_Private
        End Get
        Set(value As String)
            MessageInfoNoDB_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is used as an info text when an entered IP address already exists. Any duplicate
    ''' detection is done by the caller, since this property only stores the wording.
    ''' </summary>
    <Category("Login")>
    <Description("Hier geben Sie die Nachricht einer Info-Message-Box für die Eingabe einer bereits vorhandenen IP-Adresse.")>
    Public Property MessageInfoIpExisting As String
        Get
            Return MessageInfoIpExisting_Private
        End Get
        Set(value As String)
            MessageInfoIpExisting_Private = value
        End Set
    End Property
#End Region

#Region "Fehlermeldung"
    ''' <summary>
    ''' The error-dialog texts come in pairs, _1Normal for a label caption and _3ToolTipNormal for
    ''' that label's tooltip. Keeping the numeric infix consistent lets the pairs sort next to each
    ''' other in the grid.
    ''' </summary>
    <Category("ErrorMessage")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Fehlermeldung' an.")>
    Public Property LabelHeadlineError_1Normal As String
        Get
            Return LabelHeadlineError_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineError_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip partner of LabelHeadlineError_1Normal. Setting one does not change the
    ''' other, so a language file needs both filled in.
    ''' </summary>
    <Category("ErrorMessage")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Fehlermeldung' an.")>
    Public Property LabelHeadlineError_3ToolTipNormal As String
        Get
            Return LabelHeadlineError_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineError_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description and that of the tooltip variant below differ only by a trailing letter. Both
    ''' still describe the general error description label.
    ''' </summary>
    <Category("ErrorMessage")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Allgemeine Beschreibung der Fehlermeldung' an.")>
    Public Property LabelErrorText_1Normal As String
        Get
            Return LabelErrorText_1Normal_Private
        End Get
        Set(value As String)
            LabelErrorText_1Normal_Private = value
        End Set
    End Property

    <Category("ErrorMessage")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Allgemeine Beschreibung der Fehlermeldungs' an.")>
    Public Property LabelErrorText_3ToolTipNormal As String
        Get
            Return LabelErrorText_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelErrorText_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for where an error came from. Like its neighbours it is a bare string
    ''' with no formatting applied on read.
    ''' </summary>
    <Category("ErrorMessage")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Herkunft des Fehlers' an.")>
    Public Property LabelErrorModule_1Normal As String
        Get
            Return LabelErrorModule_1Normal_Private
        End Get
        Set(value As String)
            LabelErrorModule_1Normal_Private = value
        End Set
    End Property

    <Category("ErrorMessage")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Herkunft des Fehlers' an.")>
    Public Property LabelErrorModule_3ToolTipNormal As String
        Get
            Return LabelErrorModule_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelErrorModule_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the error number label. The number itself is not part of this text,
    ''' and nothing here formats or inserts it.
    ''' </summary>
    <Category("ErrorMessage")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fehlernummer' an.")>
    Public Property LabelErrorNumber_1Normal As String
        Get
            Return LabelErrorNumber_1Normal_Private
        End Get
        Set(value As String)
            LabelErrorNumber_1Normal_Private = value
        End Set
    End Property

    <Category("ErrorMessage")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Fehlernummer' an.")>
    Public Property LabelErrorNumber_3ToolTipNormal As String
        Get
            Return LabelErrorNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelErrorNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    <Category("ErrorMessage")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fehlerbeschreibung' an.")>
    Public Property LabelErrorMessage_1Normal As String
        Get
            Return LabelErrorMessage_1Normal_Private
        End Get
        Set(value As String)
            LabelErrorMessage_1Normal_Private = value
        End Set
    End Property

    <Category("ErrorMessage")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Fehlerbeschreibung' an.")>
    Public Property LabelErrorMessage_3ToolTipNormal As String
        Get
            Return LabelErrorMessage_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelErrorMessage_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The last caption/tooltip pair in the error dialog group. After it the region switches to two
    ''' Text-typed properties.
    ''' </summary>
    <Category("ErrorMessage")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fehlerinfo' an.")>
    Public Property LabelErrorInfo_1Normal As String
        Get
            Return LabelErrorInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelErrorInfo_1Normal_Private = value
        End Set
    End Property

    <Category("ErrorMessage")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Fehlerinfo' an.")>
    Public Property LabelErrorInfo_3ToolTipNormal As String
        Get
            Return LabelErrorInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelErrorInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike every other property in this file, this one and the next are typed Text rather than
    ''' String. Content serialization means a designer persists the members of the assigned object
    ''' instead of the object reference.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Fehlermeldung - Datenschutzinformation' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property lbl_ErrorCustomerInfo As Text
        Get
            ' The getter returns the stored object itself, so changes a caller makes to its
            ' members act on the object held here.
            Return _lbl_ErrorCustomerInfo
        End Get
        Set(value As Text)
            _lbl_ErrorCustomerInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description is identical to lbl_ErrorCustomerInfo's, so in the grid the two are told
    ''' apart only by name. Each still has its own backing field and can hold a different object.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Fehlermeldung - Datenschutzinformation' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property lbl_ErrorDataProtectionInfo As Text
        Get
            Return _lbl_ErrorDataProtectionInfo
        End Get
        Set(value As Text)
            _lbl_ErrorDataProtectionInfo = value
        End Set
    End Property
#End Region

#Region "Globale Nachrichten"
    ''' <summary>
    ''' The Description tells translators that #return# may appear in the text. The getter returns
    ''' it unchanged; for example, assigning "A#return#B" and reading it back gives the
    ''' ten-character "A#return#B", not two lines, so any replacement with a line break is left to
    ''' the code that shows the message.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Nachricht für 'Allgemein - Zusatzinfo - Keine Lizenz für den Programmpunkt' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_Global_NoLicenseAddOn As String
        Get
            Return _msg_Global_NoLicenseAddOn
        End Get
        Set(value As String)
            _msg_Global_NoLicenseAddOn = value
        End Set
    End Property

    ''' <summary>
    ''' This is a plausibility-check text for enabling cash and/or card sales on a cash system. Only
    ''' the wording is kept here, and the check itself is made by the caller.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Nachricht für 'Allgemein - Plausibilitätsprüfung - Kassensystem - Aktivierung für Bar- und/oder EC-Verkauf' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_Global_CashSystem_PlausibilityCheckForCashAndEc As String
        Get
            Return _msg_Global_CashSystem_PlausibilityCheckForCashAndEc
        End Get
        Set(value As String)
            _msg_Global_CashSystem_PlausibilityCheckForCashAndEc = value
        End Set
    End Property

    ''' <summary>
    ''' Besides #return#, this text may contain #anzahl# for a record count. Since the property does
    ''' no substitution, a stored "#anzahl# records" reads back literally until the caller replaces
    ''' the token with a number, for example 12.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Nachricht für 'Datenpflege - Erfolgsmeldung' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #anzahl# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_DataAdministration_Ok As String
        Get
            Return _msg_DataAdministration_Ok
        End Get
        Set(value As String)
            _msg_DataAdministration_Ok = value
        End Set
    End Property

    ''' <summary>
    ''' This is the data-maintenance text for when no records to process were found. It lists the
    ''' same #return# and #anzahl# tokens as the success text, so a caller formatting both can use
    ''' one replacement routine.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Nachricht für 'Datenpflege - Meldung-Keine zu bearbeitenden Datensätze gefunden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #anzahl# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_DataAdministration_Cancel As String
        Get
            Return _msg_DataAdministration_Cancel
        End Get
        Set(value As String)
            _msg_DataAdministration_Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description is identical to msg_DataAdministration_Ok's, so the grid distinguishes this
    ''' global variant from the non-global one only by name.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Nachricht für 'Datenpflege - Erfolgsmeldung' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #anzahl# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_DataAdministrationGlobal_Ok As String
        Get
            Return _msg_DataAdministrationGlobal_Ok
        End Get
        Set(value As String)
            _msg_DataAdministrationGlobal_Ok = value
        End Set
    End Property

    ''' <summary>
    ''' Only #return# is listed as a token for this text. No record count is expected in it.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Nachricht für 'Funktion nicht verfügbar' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_FunctionNotAvailable As String
        Get
            Return _msg_FunctionNotAvailable
        End Get
        Set(value As String)
            _msg_FunctionNotAvailable = value
        End Set
    End Property

    ''' <summary>
    ''' This is the success text for deletions, kept apart from msg_DataAdministration_Ok so that
    ''' delete and update runs can be worded differently. It uses the same #return# and #anzahl#
    ''' tokens.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Nachricht für 'Datenpflege - Erfolgsmeldung für Löschung' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #anzahl# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_DataAdministration_DeleteOk As String
        Get
            Return _msg_DataAdministration_DeleteOk
        End Get
        Set(value As String)
            _msg_DataAdministration_DeleteOk = value
        End Set
    End Property

    ''' <summary>
    ''' This is the deletion counterpart of msg_DataAdministration_Cancel, used when nothing was
    ''' found to delete. It has the same token list.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Nachricht für 'Datenpflege - Meldung-Keine zu löschenden Datensätze gefunden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #anzahl# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_DataAdministration_DeleteCancel As String
        Get
            Return _msg_DataAdministration_DeleteCancel
        End Get
        Set(value As String)
            _msg_DataAdministration_DeleteCancel = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description lists #anzahl# even for the restart-required notice. Whether a count is ever
    ''' inserted depends on the caller, because the text is stored and returned unchanged.
    ''' </summary>
    <Category("Global")>
    <Description("Hier geben Sie die Nachricht für 'Datenpflege - Neustart erforderlich' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #anzahl# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_DataAdministration_StartNew As String
        Get
            Return _msg_DataAdministration_StartNew
        End Get
        Set(value As String)
            _msg_DataAdministration_StartNew = value
        End Set
    End Property
#End Region

#Region "Meldungen"
    ''' <summary>
    ''' This text may use four tokens: #return#, #dbsize#, #maxdbsize# and #percent#. They are
    ''' returned literally; a stored "#dbsize# / #maxdbsize# (#percent#%)" stays exactly that until
    ''' a caller replaces each token, so all four must be spelled exactly as listed for that
    ''' replacement to find them.
    ''' </summary>
    <Category("Messages")>
    <Description("Hier geben Sie die Frage für 'Haupt - Datenbankgröße kritisch' ein." & vbCrLf & "Platzhalter #return# - für Umbruch | #dbsize# - für Datenbankgröße | #maxdbsize# - für maximale Datenbankgröße | #percent# - für Größe in Prozent erreicht")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_Main_DBSizeCritical As String
        Get
            Return _msg_Main_DBSizeCritical
        End Get
        Set(value As String)
            _msg_Main_DBSizeCritical = value
        End Set
    End Property

    ''' <summary>
    ''' This text may use #return# and #date#, the date the import file was last updated. Like the
    ''' other token texts it is held verbatim, and any date formatting is up to the code that fills
    ''' it in.
    ''' </summary>
    <Category("Messages")>
    <Description("Hier geben Sie die Frage für 'Haupt - Neuer Kreditinstitut-Import verfügbar' ein." & vbCrLf & "Platzhalter #return# - für Umbruch | #date# - für Datum - Stand der Datei")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_Main_Admin_NewBankImport As String
        Get
            Return _msg_Main_Admin_NewBankImport
        End Get
        Set(value As String)
            _msg_Main_Admin_NewBankImport = value
        End Set
    End Property
#End Region

End Class
