' Holds the user-editable message texts and combo-box captions of LanguageOptions as string
' properties, each reading and writing one backing field with nothing done in between. Every
' property carries a CategoryAttribute and a Description, which a PropertyGrid uses to group the
' entries and to show a German help text for the selected one. Callers write a property when a
' language set is loaded or edited, and read it when the text is needed. The accessors never trim,
' default or substitute, so placeholders such as #return#, #Feldname# or #Rubrik# stay in the
' stored text until the reading code replaces them.
Imports System.ComponentModel

Partial Public Class LanguageOptions : Implements iLanguage_KanBan


#Region "Message"

#Region "Properties"


    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageDeactive.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'deaktiv' ein.")>
    Public Overridable Property MessageDeactive As String
        Get
            ' Returns the field exactly as stored. A String field that was never assigned holds
            ' Nothing, so code that shows this text before a language set is loaded should cope
            ' with a null string.
            Return MessageDeactive_Private
        End Get
        Set(value As String)
            ' There is no validation here: Nothing, empty text and a text identical to another
            ' message are all accepted. A later assignment simply replaces the earlier one.
            MessageDeactive_Private = value
        End Set
    End Property
#End Region
#End Region

#Region "Message_Info"

#Region "Properties"


    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageSalesCharacterNone.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für Verkaufs-Art: keine Angabe ein.")>
    Public Overridable Property MessageSalesCharacterNone As String
        Get
            ' There is no fallback branch, so an empty stored value yields an empty caption for
            ' the "no sales character" case rather than some default wording.
            Return MessageSalesCharacterNone_Private
        End Get
        Set(value As String)
            ' The three MessageSalesCharacter properties use separate fields, so assigning this
            ' one leaves the provision-ware and for-sale texts untouched.
            MessageSalesCharacterNone_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageSalesCharacterProvisionWare.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für Verkaufs-Art Provisions-Ware ein.")>
    Public Overridable Property MessageSalesCharacterProvisionWare As String
        Get
            ' Returned unchanged, so whatever casing or spacing the language set supplied is what
            ' appears wherever the provision-ware sales character is shown.
            Return MessageSalesCharacterProvisionWare_Private
        End Get
        Set(value As String)
            ' Overwrites only the provision-ware text. Being Overridable, a derived class can
            ' replace this setter, for example to ignore edits.
            MessageSalesCharacterProvisionWare_Private = value
        End Set
    End Property


    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageSalesCharacterArticleForSale.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für Verkaufs-Art: Verkaufs-Ware ein.")>
    Public Overridable Property MessageSalesCharacterArticleForSale As String
        Get
            ' Gives the caption for the for-sale sales character. As with its two siblings, no
            ' check ensures the three captions differ from each other.
            Return MessageSalesCharacterArticleForSale_Private
        End Get
        Set(value As String)
            ' Stores the for-sale caption as given. A Nothing value is kept as Nothing and is not
            ' turned into an empty string.
            MessageSalesCharacterArticleForSale_Private = value
        End Set
    End Property


#End Region
#End Region

#Region "Messages"

#Region "Properties"

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageFolderNotExist.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für einen nicht existenten Pfad ein.")>
    Public Overridable Property MessageFolderNotExist As String
        Get
            ' Gives the text for a folder path that does not exist. The getter adds no path to it,
            ' so any folder name in the message has to be combined in by the caller.
            Return MessageFolderNotExist_Private
        End Get
        Set(value As String)
            ' Accepts any string. Because the getter returns it verbatim, a caller that appends
            ' the folder name sees exactly this prefix.
            MessageFolderNotExist_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageFileNotExist.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für eine nicht existente Datei ein.")>
    Public Overridable Property MessageFileNotExist As String
        Get
            ' Counterpart to MessageFolderNotExist for a missing file. It is kept in its own
            ' field, so the two texts can be worded independently.
            Return MessageFileNotExist_Private
        End Get
        Set(value As String)
            ' Replaces the stored missing-file text. There is no change notification, so a control
            ' already showing the old text is not updated by this assignment.
            MessageFileNotExist_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The category string is compared exactly, so "Messages" puts this entry in the same
    ''' PropertyGrid group as the documented properties above it.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht ein für notwendige fehlende Computer-Workflow.")>
    Public Overridable Property MessageMissingComputerWorkflow As String
        Get
            ' Returns the text for a required but missing computer workflow setting, with no
            ' placeholder processing.
            Return MessageMissingComputerWorkflow_Private
        End Get
        Set(value As String)
            ' Stores the computer-workflow text. It is independent of MessageMissingUserWorkflow,
            ' even though the two describe parallel situations.
            MessageMissingComputerWorkflow_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The Description is a single constant string, so the help text for this entry shows no
    ''' placeholder hint line.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht ein für notwendige fehlende Mitarbeiter-Workflow.")>
    Public Overridable Property MessageMissingUserWorkflow As String
        Get
            ' Returns the text for a required but missing employee workflow setting, unchanged.
            Return MessageMissingUserWorkflow_Private
        End Get
        Set(value As String)
            ' Overwrites the stored employee-workflow text. No merging takes place, so the last
            ' value written wins.
            MessageMissingUserWorkflow_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The Description says this text is meant for selecting an invalid internet address. The
    ''' property itself does not look at or validate any address.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für die Anwahl einer ungültigen Internetadresse ein.")>
    Public Overridable Property MessageInvalidInternetAddress As String
        Get
            ' Returns the stored text. Any address the caller wants to show must be added by the
            ' caller, since nothing is inserted here.
            Return MessageInvalidInternetAddress_Private
        End Get
        Set(value As String)
            ' Stores the invalid-address text without checking its content.
            MessageInvalidInternetAddress_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description joins two constant strings with vbNewLine. An attribute argument may do this
    ''' because constant concatenation is evaluated at compile time, and the PropertyGrid help then
    ''' shows the placeholder hint on a second line.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das Fehlen der Einstellung eines temporären Pfades im Bereich Computer-Workflow." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
    Public Overridable Property MessageMissingComputerWorkflowTempPath As String
        Get
            ' The text may contain #return#. It comes back literally, so turning it into a line
            ' break is left to the code that displays the message.
            Return MessageMissingComputerWorkflowTempPath_Private
        End Get
        Set(value As String)
            ' Stores the missing-temp-path text. A #return# typed by the editor is kept as the
            ' literal marker and is not converted on write.
            MessageMissingComputerWorkflowTempPath_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Uses the same two-line Description layout as the temp-path entry, so this entry also
    ''' advertises the #return# placeholder.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das Fehlen der Einstellung eines DTAUSorären Pfades im Bereich Computer-Workflow." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
    Public Overridable Property MessageWrongComputerWorkflowDTAUSPath As String
        Get
            ' Returned verbatim, including any #return# markers.
            Return MessageWrongComputerWorkflowDTAUSPath_Private
        End Get
        Set(value As String)
            ' Replaces the stored text for the computer-workflow DTAUS path case.
            MessageWrongComputerWorkflowDTAUSPath_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The category here is "Message", in the singular, which the PropertyGrid lists as its own
    ''' group apart from "Messages". The extra DesignerSerializationVisibility attribute only
    ''' affects how a designer serializer handles the property and has no effect on these accessors.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das Fehlen der Einstellung von Standard-Druckvorlagen im Bereich Benutzer-Workflow." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
                                      System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MissingStandardReport As String
        Get
            ' Returns the text shown when standard print templates are not set in the user
            ' workflow. Any #return# markers are still in it.
            Return _msg_MissingStandardReport
        End Get
        Set(value As String)
            ' Stores the missing-standard-report text in the underscore-prefixed field used by
            ' this whole msg_ group.
            _msg_MissingStandardReport = value
        End Set
    End Property

    ''' <summary>
    ''' This entry sits in the "Message" group with the other msg_ properties and carries the same
    ''' serialization attribute.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das Fehlen von eigenen Druckvorlagen im Bereich der ausgewählten Report-Rubrik." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
                                      System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MissingOwnReports As String
        Get
            ' Returns the text for a selected report section that has no print templates of its
            ' own.
            Return _msg_MissingOwnReports
        End Get
        Set(value As String)
            ' Stores the missing-own-reports text. It is kept apart from
            ' msg_MissingTemplateReports, so the two cases can be worded differently.
            _msg_MissingOwnReports = value
        End Set
    End Property

    ''' <summary>
    ''' Describes the case where the selected report section has no print templates at all, as
    ''' opposed to having no templates of the user's own.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das Fehlen von Druckvorlagen im Bereich der ausgewählten Report-Rubrik." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MissingTemplateReports As String
        Get
            ' Returns the missing-template text unchanged.
            Return _msg_MissingTemplateReports
        End Get
        Set(value As String)
            ' Replaces the missing-template text, with no check for an empty value.
            _msg_MissingTemplateReports = value
        End Set
    End Property

    ''' <summary>
    ''' The help text ties this entry to an active program lock. The property only carries the
    ''' wording and does not detect or set any lock.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für eine vorliegende Programmsperre ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ProgramLock As String
        Get
            ' Returns the program-lock text. A #return# marker in it still needs converting by the
            ' display code.
            Return _msg_ProgramLock
        End Get
        Set(value As String)
            ' Stores the program-lock text.
            _msg_ProgramLock = value
        End Set
    End Property

    ''' <summary>
    ''' This text is shown when a limited agent login is signed in. The five
    ''' msg_AgentWithLimitedLogin_ properties that follow each cover one action that such a login
    ''' may not perform.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für die Anmeldung eines eingeschränkten Vertreterzugangs ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_AgentWithLimitedLogin As String
        Get
            ' Returns the general limited-agent-login text, unchanged.
            Return _msg_AgentWithLimitedLogin
        End Get
        Set(value As String)
            ' Stores the general limited-agent-login text independently of the action-specific
            ' variants.
            _msg_AgentWithLimitedLogin = value
        End Set
    End Property

    ''' <summary>
    ''' This variant covers browsing through records under a limited agent login.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das nicht erlaubte Durchblättern der Datensätze bei Anmeldung eines eingeschränkten Vertreterzugangs ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_AgentWithLimitedLogin_Search As String
        Get
            ' Returns the no-browsing text for limited agents.
            Return _msg_AgentWithLimitedLogin_Search
        End Get
        Set(value As String)
            ' Stores the no-browsing text for limited agents.
            _msg_AgentWithLimitedLogin_Search = value
        End Set
    End Property

    ''' <summary>
    ''' This variant covers viewing another agent's statistics.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das nicht erlaubte Einsehen der Statistik eines anderen Vertreters ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_AgentWithLimitedLogin_AgentStatistic As String
        Get
            ' Returns the statistics-denied text, with any #return# markers left as they are.
            Return _msg_AgentWithLimitedLogin_AgentStatistic
        End Get
        Set(value As String)
            ' Stores the statistics-denied text.
            _msg_AgentWithLimitedLogin_AgentStatistic = value
        End Set
    End Property


    ''' <summary>
    ''' This variant covers viewing another agent's customer listings.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das nicht erlaubte Einsehen der Kundenlistungen eines anderen Vertreters ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_AgentWithLimitedLogin_AgentCustomerList As String
        Get
            ' Returns the customer-list-denied text.
            Return _msg_AgentWithLimitedLogin_AgentCustomerList
        End Get
        Set(value As String)
            ' Stores the customer-list-denied text.
            _msg_AgentWithLimitedLogin_AgentCustomerList = value
        End Set
    End Property


    ''' <summary>
    ''' This variant covers viewing another agent's commission.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das nicht erlaubte Einsehen der Provision eines anderen Vertreters ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_AgentWithLimitedLogin_AgentProvision As String
        Get
            ' Returns the commission-denied text.
            Return _msg_AgentWithLimitedLogin_AgentProvision
        End Get
        Set(value As String)
            ' Stores the commission-denied text.
            _msg_AgentWithLimitedLogin_AgentProvision = value
        End Set
    End Property


    ''' <summary>
    ''' This variant covers viewing another agent's briefcase.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das nicht erlaubte Einsehen des Aktenkoffers eines anderen Vertreters ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_AgentWithLimitedLogin_AgentBriefCase As String
        Get
            ' Returns the briefcase-denied text.
            Return _msg_AgentWithLimitedLogin_AgentBriefCase
        End Get
        Set(value As String)
            ' Stores the briefcase-denied text.
            _msg_AgentWithLimitedLogin_AgentBriefCase = value
        End Set
    End Property


    ''' <summary>
    ''' This variant covers changing access data under a limited agent login.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das nicht erlaubte Verändern von ZugriffsDaten ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_AgentWithLimitedLogin_AgentEditAuthority As String
        Get
            ' Returns the edit-authority-denied text.
            Return _msg_AgentWithLimitedLogin_AgentEditAuthority
        End Get
        Set(value As String)
            ' Stores the edit-authority-denied text.
            _msg_AgentWithLimitedLogin_AgentEditAuthority = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of UserWithLimitedLogin_Search.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das nicht erlaubte Durchblättern der Datensätze bei Anmeldung eines eingeschränkten Mitarbeiterzugangs ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_UserWithLimitedLogin_Search As String
        Get
            ' This is the employee counterpart of msg_AgentWithLimitedLogin_Search. It is held in
            ' a separate field, so agent and employee logins can get different wording.
            Return _msg_UserWithLimitedLogin_Search
        End Get
        Set(value As String)
            ' Stores the no-browsing text for limited employee logins.
            _msg_UserWithLimitedLogin_Search = value
        End Set
    End Property


    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of UserWithLimitedLogin_Show.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für den nicht erlaubte Zugriff auf Mitarbeiter bei Anmeldung eines eingeschränkten Mitarbeiterzugangs ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_UserWithLimitedLogin_Show As String
        Get
            ' Returns the text for a limited employee login that tries to access employee records.
            Return _msg_UserWithLimitedLogin_Show
        End Get
        Set(value As String)
            ' Stores that text as given.
            _msg_UserWithLimitedLogin_Show = value
        End Set
    End Property

    ''' <summary>
    ''' The help text refers to a possibly missing Microsoft Office installation. Only the wording
    ''' lives here, and no installation check is made.
    ''' </summary>
    <CategoryAttribute("Message"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für das evt. Fehlen einer Microsoft Office-Installation." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_OfficeFailed As String
        Get
            ' Returns the Office-failure text, with any #return# markers left for the display code
            ' to convert.
            Return _msg_OfficeFailed
        End Get
        Set(value As String)
            ' Stores the Office-failure text.
            _msg_OfficeFailed = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageTemplateFaxFileNotExist.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für eine nicht existente Fax-Vorlage Datei ein.")>
    Public Overridable Property MessageTemplateFaxFileNotExist As String
        Get
            ' Returns the text for a missing fax template file. No file name is inserted, so the
            ' caller appends it if needed.
            Return MessageTemplateFaxFileNotExist_Private
        End Get
        Set(value As String)
            ' Stores the missing-fax-template text, separate from the letter-template text.
            MessageTemplateFaxFileNotExist_Private = value
        End Set
    End Property


    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageTemplateLetterFileNotExist.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für eine nicht existente Brief-Vorlage Datei ein.")>
    Public Overridable Property MessageTemplateLetterFileNotExist As String
        Get
            ' Returns the text for a missing letter template file.
            Return MessageTemplateLetterFileNotExist_Private
        End Get
        Set(value As String)
            ' Stores the missing-letter-template text.
            MessageTemplateLetterFileNotExist_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageComputerWorkflowNotChangeable.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für nicht änderbare Computer-Workflow ein.")>
    Public Overridable Property MessageComputerWorkflowNotChangeable As String
        Get
            ' Returns the text shown when the computer workflow cannot be changed.
            Return MessageComputerWorkflowNotChangeable_Private
        End Get
        Set(value As String)
            ' Stores that text without checking it.
            MessageComputerWorkflowNotChangeable_Private = value
        End Set
    End Property


    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageInexistentAddressNotice.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'nicht vorhandene Adress-Notiz' ein.")>
    Public Overridable Property MessageInexistentAddressNotice As String
        Get
            ' Returns the text for an address that has no notice.
            Return MessageInexistentAddressNotice_Private
        End Get
        Set(value As String)
            ' Stores the missing-address-notice text.
            MessageInexistentAddressNotice_Private = value
        End Set
    End Property


    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageInexistentAddressInfo.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'nicht vorhandene Adress-Informationen' ein.")>
    Public Overridable Property MessageInexistentAddressInfo As String
        Get
            ' Returns the text for an address that has no information entry.
            Return MessageInexistentAddressInfo_Private
        End Get
        Set(value As String)
            ' Stores the missing-address-info text.
            MessageInexistentAddressInfo_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageInexistentAddressImage.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'nicht vorhandenes Bild' ein.")>
    Public Overridable Property MessageInexistentAddressImage As String
        Get
            ' Returns the text for an address that has no image.
            Return MessageInexistentAddressImage_Private
        End Get
        Set(value As String)
            ' Stores the missing-image text.
            MessageInexistentAddressImage_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageInexistentCustomerSubDistributorInfoNotice.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'nicht vorhandene Kunden-Lieferant Notiz' ein.")>
    Public Overridable Property MessageInexistentCustomerSubDistributorInfoNotice As String
        Get
            ' Returns the text for a customer-supplier link that has no notice.
            Return MessageInexistentCustomerSubDistributorInfoNotice_Private
        End Get
        Set(value As String)
            ' Stores that text.
            MessageInexistentCustomerSubDistributorInfoNotice_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageInexistentCustomerSubDistributorInfoInfo.
    ''' </summary>
    <CategoryAttribute("Messages"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'nicht vorhandene Kunden-Lieferant Informationen' ein.")>
    Public Overridable Property MessageInexistentCustomerSubDistributorInfoInfo As String
        Get
            ' Returns the text for a customer-supplier link that has no information entry.
            Return MessageInexistentCustomerSubDistributorInfoInfo_Private
        End Get
        Set(value As String)
            ' Stores that text.
            MessageInexistentCustomerSubDistributorInfoInfo_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.Message_NotActiveSoftwareUser.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Auswahl eines nicht aktiven Software-Benutzers' ein.")>
    Public Overridable Property Message_NotActiveSoftwareUser As String
        Get
            ' Returns the text shown when an inactive software user is selected. It is kept apart
            ' from Message_NotActiveUser.
            Return Message_NotActiveSoftwareUser_Private
        End Get
        Set(value As String)
            ' Stores the inactive-software-user text.
            Message_NotActiveSoftwareUser_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.Message_NotActiveUser.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Auswahl eines nicht aktiven Benutzers' ein.")>
    Public Overridable Property Message_NotActiveUser As String
        Get
            ' Returns the text shown when an inactive user is selected.
            Return Message_NotActiveUser_Private
        End Get
        Set(value As String)
            ' Stores the inactive-user text.
            Message_NotActiveUser_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.Message_FalseAuthoritySelection.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Falsche Aktivierungsreihenfolge der Berechtigung' ein.")>
    Public Overridable Property Message_FalseAuthoritySelection As String
        Get
            ' Returns the text for permissions that were activated in the wrong order.
            Return Message_FalseAuthoritySelection_Private
        End Get
        Set(value As String)
            ' Stores that text.
            Message_FalseAuthoritySelection_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.Message_FalseAuthorityPlausibility.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Falsche Aktivierungsreihenfolge der Berechtigung' ein.")>
    Public Overridable Property Message_FalseAuthorityPlausibility As String
        Get
            ' Returns the plausibility text for permissions. It is independent of
            ' Message_FalseAuthoritySelection even though the two share a help text.
            Return Message_FalseAuthorityPlausibility_Private
        End Get
        Set(value As String)
            ' Stores the permission-plausibility text.
            Message_FalseAuthorityPlausibility_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The Description says this entry stands in for an unknown deletion date, so the reading code
    ''' shows it in place of a date value.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht ein für 'Löschdatum unbekannt'")>
    Public Overridable Property MessageUnknownDeleteDate As String
        Get
            ' Returns the unknown-deletion-date wording.
            Return MessageUnknownDeleteDate_Private
        End Get
        Set(value As String)
            ' Stores that wording.
            MessageUnknownDeleteDate_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This entry stands in for the unknown name of the user responsible for a deletion.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht ein für 'Name des Benutzers unbekannt, der für den Lösch-Vorgang verantwortlich ist'")>
    Public Overridable Property MessageUnknownDeleteUser As String
        Get
            ' Returns the unknown-deleting-user wording.
            Return MessageUnknownDeleteUser_Private
        End Get
        Set(value As String)
            ' Stores that wording.
            MessageUnknownDeleteUser_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageBoxControlIsEmptyNotAllowedError.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht einer " &
                                       "Message-Box für einen 'Eingabezwang' in diesem Feld. " &
                                       "(#return# für Umbruch, " &
                                       "#Feldname# für das leere Feld, " &
                                       "#Rubrik# (Optional) für die Rubrik in dem sich das Feld befindet")>
    Public Overridable Property MessageBoxControlIsEmptyNotAllowedError As String
        Get
            ' The returned template may contain #return#, #Feldname# and, optionally, #Rubrik#.
            ' For example, a stored text containing "#Feldname#" comes back unchanged, and the
            ' reader must replace it with the empty field's name, and #Rubrik# with its section if
            ' one is given, before showing the message box.
            Return MessageBoxControlIsEmptyNotAllowedError_Private
        End Get
        Set(value As String)
            ' Stores the required-field template. Nothing checks that #Feldname# is present, so a
            ' text without it simply names no field.
            MessageBoxControlIsEmptyNotAllowedError_Private = value
        End Set
    End Property


    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageNotAnyAvailableLicenceInput.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht einer " &
                                      "Message-Box für eine 'Ungültige Lizenzeingabe' " &
                                      "in diesem Feld.")>
    Public Overridable Property MessageNotAnyAvailableLicenceInput As String
        Get
            ' Returns the message-box text for an invalid licence entry. Unlike
            ' MessageLicenceNotFound, its help mentions no #return# placeholder.
            Return MessageNotAnyAvailableLicenceInput_Private
        End Get
        Set(value As String)
            ' Stores the invalid-licence-entry text.
            MessageNotAnyAvailableLicenceInput_Private = value
        End Set
    End Property

    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageLicenceNotFound.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht einer " &
                                      "Message-Box für eine 'Ungültige Lizenzeingabe' " &
                                      "in diesem Feld. (#return# für Umbruch)")>
    Public Overridable Property MessageLicenceNotFound As String
        Get
            ' Returns the licence-not-found text, with any #return# markers still in place.
            Return MessageLicenceNotFound_Private
        End Get
        Set(value As String)
            ' Stores the licence-not-found text.
            MessageLicenceNotFound_Private = value
        End Set
    End Property


    ''' <summary>
    ''' [Language of LanguageOptions]  Gets or sets the text of Messages.MessageLicenceAlreadyLicenced.
    ''' </summary>
    <CategoryAttribute("Messages"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht einer " &
                                      "Message-Box für eine 'Lizenz wurde bereits lizenziert' " &
                                      "in diesem Feld. (#return# für Umbruch)")>
    Public Overridable Property MessageLicenceAlreadyLicenced As String
        Get
            ' Returns the text for a licence that has already been licensed.
            Return MessageLicenceAlreadyLicenced_Private
        End Get
        Set(value As String)
            ' Stores the already-licensed text.
            MessageLicenceAlreadyLicenced_Private = value
        End Set
    End Property


    ''' <summary>
    ''' These three plausibility texts form their own "Main_Distributor_SubAllowance" group in the
    ''' PropertyGrid, apart from the message groups.
    ''' </summary>
    <CategoryAttribute("Main_Distributor_SubAllowance"),
        System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Plausibilitätsanzeige - wirksam' ein."),
        System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Plausibility_Scale_True As String
        Get
            ' Returns the label for a plausibility check that takes effect.
            Return _msg_Plausibility_Scale_True
        End Get
        Set(value As String)
            ' Stores the "takes effect" label.
            _msg_Plausibility_Scale_True = value
        End Set
    End Property

    ''' <summary>
    ''' This entry is the negative counterpart of msg_Plausibility_Scale_True.
    ''' </summary>
    <CategoryAttribute("Main_Distributor_SubAllowance"),
        System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Plausibilitätsanzeige - unwirksam' ein."),
        System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Plausibility_Scale_False As String
        Get
            ' Returns the label for a plausibility check that does not take effect.
            Return _msg_Plausibility_Scale_False
        End Get
        Set(value As String)
            ' Stores the "no effect" label.
            _msg_Plausibility_Scale_False = value
        End Set
    End Property

    ''' <summary>
    ''' Per its help text, this label is for a scale step that is not larger than the one before it.
    ''' The property only stores the wording and compares no values.
    ''' </summary>
    <CategoryAttribute("Main_Distributor_SubAllowance"),
        System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Plausibilitätsanzeige - unwirksam (Staffel muss grösser als vorherige sein)' ein."),
        System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Plausibility_Scale_ProportionFalse As String
        Get
            ' Returns the proportion-failure label unchanged.
            Return _msg_Plausibility_Scale_ProportionFalse
        End Get
        Set(value As String)
            ' Stores the proportion-failure label.
            _msg_Plausibility_Scale_ProportionFalse = value
        End Set
    End Property

    ''' <summary>
    ''' The general no-permission text lives in the "Message" group, unlike the permission-order
    ''' texts, which are in "Messages".
    ''' </summary>
    <CategoryAttribute("Message"),
        System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Keine Berechtigung' ein" & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
        System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_NoAuthority As String
        Get
            ' Returns the no-permission text, with any #return# markers left as they are.
            Return _msg_NoAuthority
        End Get
        Set(value As String)
            ' Stores the no-permission text.
            _msg_NoAuthority = value
        End Set
    End Property

#End Region

#End Region

#Region "ComboBoxItem"

#Region "Properties"

    ''' <summary>
    ''' From here on, each string is the caption for one entry of a report-type combo box. The
    ''' "ComboBoxItem" category keeps these captions apart from the message texts in the property
    ''' grid.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Stammdaten-Listen (Artikel)' an.")>
    Public Overridable Property ComboBoxItemReportMainArticle_1Normal As String
        Get
            ' Returns the caption for master-data lists of articles.
            Return _ComboBoxItemReportMainArticle_1Normal
        End Get
        Set(value As String)
            ' Stores that caption. Duplicate captions across entries are not rejected, so two
            ' combo-box entries could read the same.
            _ComboBoxItemReportMainArticle_1Normal = value
        End Set
    End Property

    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Artikel-Seriennummer Listen' an.")>
    Public Overridable Property ComboBoxItemReportMainArticleSerialNumber_1Normal As String
        Get
            ' Returns the caption for article serial-number lists.
            Return _ComboBoxItemReportMainArticleSerialNumber_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportMainArticleSerialNumber_1Normal = value
        End Set
    End Property


    ''' <summary>
    ''' The list caption for address master data, paired with the label caption
    ''' ComboBoxItemReportLabelMainAddress_1Normal further down.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Stammdaten-Listen (Adressen)' an.")>
    Public Overridable Property ComboBoxItemReportMainAddress_1Normal As String
        Get
            ' Returns the address master-data list caption.
            Return _ComboBoxItemReportMainAddress_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportMainAddress_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The caption for address lists, as distinct from address master-data lists.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Adress-Listen' an.")>
    Public Overridable Property ComboBoxItemReportAddress_1Normal As String
        Get
            ' Returns the address-list caption.
            Return _ComboBoxItemReportAddress_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportAddress_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The caption for contact-person lists.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Ansprechpartner-Listen' an.")>
    Public Overridable Property ComboBoxItemReportContactPerson_1Normal As String
        Get
            ' Returns the contact-person-list caption.
            Return _ComboBoxItemReportContactPerson_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportContactPerson_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The list caption for vouchers. The matching label caption is
    ''' ComboBoxItemReportLabelConstantBonus_1Normal.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Gutschein-Listen (Gutschein)' an.")>
    Public Overridable Property ComboBoxItemReportConstantBonus_1Normal As String
        Get
            ' Returns the voucher-list caption.
            Return _ComboBoxItemReportConstantBonus_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportConstantBonus_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The label caption for constant voucher labels.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Konstanten-Etiketten (Gutschein)' an.")>
    Public Overridable Property ComboBoxItemReportLabelConstantBonus_1Normal As String
        Get
            ' Returns the voucher-label caption.
            Return _ComboBoxItemReportLabelConstantBonus_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportLabelConstantBonus_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The list caption for stock. The matching label caption is
    ''' ComboBoxItemReportLabelConstantStock_1Normal.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Gutschein-Listen (Lager)' an.")>
    Public Overridable Property ComboBoxItemReportConstantStock_1Normal As String
        Get
            ' Returns the stock-list caption.
            Return _ComboBoxItemReportConstantStock_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportConstantStock_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The label caption for constant stock labels.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Konstanten-Etiketten (Lager)' an.")>
    Public Overridable Property ComboBoxItemReportLabelConstantStock_1Normal As String
        Get
            ' Returns the stock-label caption.
            Return _ComboBoxItemReportLabelConstantStock_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportLabelConstantStock_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The label caption for article master-data labels.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Stammdaten-Etiketten (Artikel)' an.")>
    Public Overridable Property ComboBoxItemReportLabelMainArticle_1Normal As String
        Get
            ' Returns that caption unchanged.
            Return _ComboBoxItemReportLabelMainArticle_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportLabelMainArticle_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The label caption for article serial-number labels.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Artikel-Seriennummer Etiketten' an.")>
    Public Overridable Property ComboBoxItemReportLabelMainArticleSerialNumber_1Normal As String
        Get
            ' Returns that caption.
            Return _ComboBoxItemReportLabelMainArticleSerialNumber_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportLabelMainArticleSerialNumber_1Normal = value
        End Set
    End Property


    ''' <summary>
    ''' The label caption for address master-data labels.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Stammdaten-Etiketten (Adressen)' an.")>
    Public Overridable Property ComboBoxItemReportLabelMainAddress_1Normal As String
        Get
            ' Returns that caption.
            Return _ComboBoxItemReportLabelMainAddress_1Normal
        End Get
        Set(value As String)
            ' Stores that caption.
            _ComboBoxItemReportLabelMainAddress_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The label caption for address labels, the last entry of the combo-box captions.
    ''' </summary>
    <CategoryAttribute("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Adress-Etiketten' an.")>
    Public Overridable Property ComboBoxItemReportLabelAddress_1Normal As String
        Get
            ' Returns the address-label caption unchanged.
            Return _ComboBoxItemReportLabelAddress_1Normal
        End Get
        Set(value As String)
            ' Stores the address-label caption. As with every setter here, any string, including
            ' Nothing, is accepted as is.
            _ComboBoxItemReportLabelAddress_1Normal = value
        End Set
    End Property


#End Region

#End Region

End Class
