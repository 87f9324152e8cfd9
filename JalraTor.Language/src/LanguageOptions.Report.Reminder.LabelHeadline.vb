
Partial Public Class LanguageOptions
    ' No language class overrides these properties, so they are not Overridable: Mono gives a class at most 32,768 virtual slots.
    Implements Language.iLanguage_KanBan


#Region "Public Properties"

    ''' <summary>
    ''' This part of LanguageOptions only stores captions. Each property reads and writes its own
    ''' backing field with no further logic, and none of the members here is tied to a member of
    ''' iLanguage_KanBan by an Implements clause.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - Bearbeiter' ein.")>
    Property lbl_Reminder_Editor As Text
        Get
            ' The getter only reads the backing field. A caption that was assigned through the
            ' setter, or by designer-generated code, comes back unchanged, and this accessor
            ' builds no fallback text.
            Return _lbl_Reminder_Editor
        End Get
        Set(ByVal value As Text)
            ' The setter stores whatever it receives, with no check for Nothing. A getter called
            ' afterwards returns exactly that value.
            _lbl_Reminder_Editor = value
        End Set
    End Property

    ''' <summary>
    ''' Like every Text caption in the Reminder group, Priority carries Content visibility. Designer
    ''' serialization therefore writes the contents of the Text object rather than one reference to
    ''' it.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - Priorität' ein.")>
    Property lbl_Reminder_Priority As Text
        Get
            ' Getter and setter must name the same backing field. If one of them pointed at
            ' another caption's field, two grid entries would read or write a single value.
            Return _lbl_Reminder_Priority
        End Get
        Set(ByVal value As Text)
            ' Assigning replaces the previous caption outright. Nothing merges the old value with
            ' the new one, and nothing checks it.
            _lbl_Reminder_Priority = value
        End Set
    End Property

    ''' <summary>
    ''' The description names 'Ereignis-Art', the same subject as txt_Reminder_EventType further
    ''' down. The two entries share the Reminder category and differ only in their lbl_ and txt_
    ''' prefixes.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - Ereignis-Art' ein.")>
    Property lbl_Reminder_EventType As Text
        Get
            ' The value comes from its own field, so EventType is independent of every other
            ' Reminder caption.
            Return _lbl_Reminder_EventType
        End Get
        Set(ByVal value As Text)
            _lbl_Reminder_EventType = value
        End Set
    End Property

    ''' <summary>
    ''' Title and the following Text label have txt_ partners below. The grid files them under
    ''' Reminder because of the Category string, not because of where they sit in the class.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - Titel' ein.")>
    Property lbl_Reminder_Title As Text
        Get
            Return _lbl_Reminder_Title
        End Get
        Set(ByVal value As Text)
            _lbl_Reminder_Title = value
        End Set
    End Property

    ''' <summary>
    ''' The description repeats the word 'Text', which is also the property's type. The help pane
    ''' text comes from this attribute alone.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - Text' ein.")>
    Property lbl_Reminder_Text As Text
        Get
            Return _lbl_Reminder_Text
        End Get
        Set(ByVal value As Text)
            _lbl_Reminder_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Done is the one lbl_ caption here whose subject has no txt_ property in the group below.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - erledigt' ein.")>
    Property lbl_Reminder_Done As Text
        Get
            Return _lbl_Reminder_Done
        End Get
        Set(ByVal value As Text)
            ' The setter keeps the value exactly as passed, so the Done caption reads back just as
            ' it was stored.
            _lbl_Reminder_Done = value
        End Set
    End Property

    ''' <summary>
    ''' The txt_ entries repeat the lbl_ subjects (editor, priority, event type, title, text) for
    ''' the matching text boxes. Adding a field to one group usually means adding its partner to the
    ''' other.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Textbox für 'Wiedervorlage - Datum' ein.")>
    Property txt_Reminder_Date As Text
        Get
            ' None of the lbl_ properties above covers a date or a time. The Date and Time
            ' captions therefore come only from the two txt_ properties that start this group.
            Return _txt_Reminder_Date
        End Get
        Set(ByVal value As Text)
            _txt_Reminder_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Time is a separate Text from Date. A translation has to set each of the two on its own.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Textbox für 'Wiedervorlage - Uhrzeit' ein.")>
    Property txt_Reminder_Time As Text
        Get
            Return _txt_Reminder_Time
        End Get
        Set(ByVal value As Text)
            _txt_Reminder_Time = value
        End Set
    End Property

    ''' <summary>
    ''' lbl_Reminder_Editor and txt_Reminder_Editor have separate fields. Setting one leaves the
    ''' other untouched.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Textbox für 'Wiedervorlage - Bearbeiter' ein.")>
    Property txt_Reminder_Editor As Text
        Get
            Return _txt_Reminder_Editor
        End Get
        Set(ByVal value As Text)
            _txt_Reminder_Editor = value
        End Set
    End Property

    ''' <summary>
    ''' Designer-generated code refers to these properties by name. Renaming one therefore means
    ''' renaming every assignment that uses it.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Textbox für 'Wiedervorlage - Priorität' ein.")>
    Property txt_Reminder_Priority As Text
        Get
            Return _txt_Reminder_Priority
        End Get
        Set(ByVal value As Text)
            _txt_Reminder_Priority = value
        End Set
    End Property

    ''' <summary>
    ''' The description matches lbl_Reminder_EventType's wording except for 'Textbox' versus
    ''' 'Labels'. That word is the only hint in the help pane about which control the caption
    ''' belongs to.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Textbox für 'Wiedervorlage - Ereignis-Art' ein.")>
    Property txt_Reminder_EventType As Text
        Get
            Return _txt_Reminder_EventType
        End Get
        Set(ByVal value As Text)
            _txt_Reminder_EventType = value
        End Set
    End Property

    ''' <summary>
    ''' Title's caption for the text box is stored apart from lbl_Reminder_Title, even though both
    ''' describe the same subject.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Textbox für 'Wiedervorlage - Titel' ein.")>
    Property txt_Reminder_Title As Text
        Get
            Return _txt_Reminder_Title
        End Get
        Set(ByVal value As Text)
            _txt_Reminder_Title = value
        End Set
    End Property

    ''' <summary>
    ''' Text closes the txt_ group. Like the other txt_ captions, it is a Text value serialized by
    ''' content.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Textbox für 'Wiedervorlage - Text' ein.")>
    Property txt_Reminder_Text As Text
        Get
            Return _txt_Reminder_Text
        End Get
        Set(ByVal value As Text)
            _txt_Reminder_Text = value
        End Set
    End Property

    ''' <summary>
    ''' The two search check boxes are separate captions. Open and completed reminders are labelled
    ''' independently, so both must be translated.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer CheckBox für 'Wiedervorlage - Suchfilter - Offene Wiedervorlagen' ein.")>
    Property chk_Reminder_Search_Open As Text
        Get
            ' The property holds the check box caption only and plays no part in how the search
            ' selects reminders.
            Return _chk_Reminder_Search_Open
        End Get
        Set(ByVal value As Text)
            _chk_Reminder_Search_Open = value
        End Set
    End Property

    ''' <summary>
    ''' The description calls these reminders 'Erledigte', while the property name ends in Complete.
    ''' The grid shows the name, and the help pane shows the description.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer CheckBox für 'Wiedervorlage - Suchfilter - Erledigte Wiedervorlagen' ein.")>
    Property chk_Reminder_Search_Complete As Text
        Get
            Return _chk_Reminder_Search_Complete
        End Get
        Set(ByVal value As Text)
            _chk_Reminder_Search_Complete = value
        End Set
    End Property

    ''' <summary>
    ''' The menu entries are typed Menu rather than Text, but they are serialized by content in the
    ''' same way as the labels above.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Wiedervorlage - gehe zu - Ereignis' an.")>
    Property mnu_Reminder_Goto_Event As Menu
        Get
            ' Goto_Event and Goto_Document are two menu captions with fields of their own, so a
            ' translation must set both.
            Return _mnu_Reminder_Goto_Event
        End Get
        Set(ByVal value As Menu)
            _mnu_Reminder_Goto_Event = value
        End Set
    End Property

    ''' <summary>
    ''' Both menu descriptions end in 'an' where the labels end in 'ein'. That changes only the help
    ''' pane wording, not how the property behaves.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Wiedervorlage - gehe zu - Beleg' an.")>
    Property mnu_Reminder_Goto_Document As Menu
        Get
            Return _mnu_Reminder_Goto_Document
        End Get
        Set(ByVal value As Menu)
            _mnu_Reminder_Goto_Document = value
        End Set
    End Property


    ''' <summary>
    ''' Unlike the Text properties above, the message strings carry no
    ''' DesignerSerializationVisibility attribute. The designer therefore writes them as plain
    ''' values under the default visibility.
    ''' </summary>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen von Kommentar(en) ein.")>
    Property Message_ReminderDelete() As String
        Get
            ' This message's field uses a _Private suffix, not the leading underscore of the
            ' caption fields. Getter and setter must both spell it exactly that way.
            Return Message_ReminderDelete_Private
        End Get
        Set(value As String)
            ' The setter has no explicit ByVal, but VB passes the value by value anyway. It
            ' therefore behaves like the ByVal setters of the Text captions.
            Message_ReminderDelete_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The description is two string constants joined by vbNewLine. That is a constant expression,
    ''' so it is allowed as an attribute argument, and the property grid shows it on two lines.
    ''' </summary>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Property Message_ReminderRecordKilled() As String
        Get
            ' The getter returns the message with #return#, #Zeit# and #Benutzer# still in it as
            ' literal tokens. Nothing in this property replaces them.
            Return Message_ReminderRecordKilled_Private
        End Get
        Set(value As String)
            ' The setter stores whatever tokens the editor typed, without checking them against
            ' the list in the description.
            Message_ReminderRecordKilled_Private = value
        End Set
    End Property

#Region "Public Properties - Report"

    ''' <summary>
    ''' Category "Report" puts every itm_Report_Design entry under one heading in the property grid.
    ''' Changing the string moves the entry to a different group.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Zusatz-Text eines Itmes zur für einen nicht änderbaren Zustand des Items an.")>
    Property itm_Report_Design_NoneChangeable() As String
        Get
            ' The description calls this text an addition ('Zusatz') to an item's text for a state
            ' that cannot be changed. Unlike the Main entries, it is not a complete item caption.
            Return _itm_Report_Design_NoneChangeable
        End Get
        Set(value As String)
            _itm_Report_Design_NoneChangeable = value
        End Set
    End Property


    ''' <summary>
    ''' Each itm_Report_Design_Main property holds the text of one selectable data source. The
    ''' suffix names the record kind, for example Address, ContactPerson or Bank.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Haupt-Datensätzen an.")>
    Property itm_Report_Design_Main() As String
        Get
            ' Main is the base entry. The suffixed properties that follow are separate strings and
            ' are not built from it, so changing Main alters no other caption.
            Return _itm_Report_Design_Main
        End Get
        Set(value As String)
            _itm_Report_Design_Main = value
        End Set
    End Property

    ''' <summary>
    ''' Address, like all the Report strings, has no DesignerSerializationVisibility attribute, so
    ''' its value is serialized under the default visibility.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Adress-Datensätzen an.")>
    Property itm_Report_Design_Main_Address() As String
        Get
            Return _itm_Report_Design_Main_Address
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Address = value
        End Set
    End Property

    ''' <summary>
    ''' ContactPerson has its own selection text. It is not derived from the Address caption.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Ansprechpartner-Datensätzen an.")>
    Property itm_Report_Design_Main_ContactPerson() As String
        Get
            Return _itm_Report_Design_Main_ContactPerson
        End Get
        Set(value As String)
            _itm_Report_Design_Main_ContactPerson = value
        End Set
    End Property

    ''' <summary>
    ''' The description names bank data ('BankDaten') instead of the 'Datensätzen' wording of
    ''' Address and ContactPerson. The property behaves the same either way.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von BankDaten an.")>
    Property itm_Report_Design_Main_Bank() As String
        Get
            Return _itm_Report_Design_Main_Bank
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Bank = value
        End Set
    End Property

    ''' <summary>
    ''' Customer, Distributor, Agent and Association each select one partner kind. The Customer...
    ''' entries further down cover data that is combined with a customer.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Kunden an.")>
    Property itm_Report_Design_Main_Customer() As String
        Get
            Return _itm_Report_Design_Main_Customer
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Customer = value
        End Set
    End Property

    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Lieferanten an.")>
    Property itm_Report_Design_Main_Distributor() As String
        Get
            Return _itm_Report_Design_Main_Distributor
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' The description calls this the 'Vertreter' selection. It is a separate caption from the
    ''' combined CustomerAgentInfo entry below.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Vertreter an.")>
    Property itm_Report_Design_Main_Agent() As String
        Get
            Return _itm_Report_Design_Main_Agent
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Agent = value
        End Set
    End Property

    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Verband an.")>
    Property itm_Report_Design_Main_Association() As String
        Get
            Return _itm_Report_Design_Main_Association
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Association = value
        End Set
    End Property

    ''' <summary>
    ''' The property name says User, while the description names employees ('Mitarbeiter'). The grid
    ''' shows the name, and the help pane shows the description.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Mitarbeiter an.")>
    Property itm_Report_Design_Main_User() As String
        Get
            Return _itm_Report_Design_Main_User
        End Get
        Set(value As String)
            _itm_Report_Design_Main_User = value
        End Set
    End Property


    ''' <summary>
    ''' Producer and Object are single record kinds like the ones above. Each reads and writes only
    ''' its own field.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Hersteller an.")>
    Property itm_Report_Design_Main_Producer() As String
        Get
            Return _itm_Report_Design_Main_Producer
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Producer = value
        End Set
    End Property

    ''' <summary>
    ''' Object is separate from CustomerObject further down, so translating one leaves the other as
    ''' it was.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Objekt an.")>
    Property itm_Report_Design_Main_Object() As String
        Get
            Return _itm_Report_Design_Main_Object
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Object = value
        End Set
    End Property


    ''' <summary>
    ''' The CustomerDistributorInfo, CustomerAgentInfo, CustomerAssociationInfo and CustomerObject
    ''' entries pair a customer with a second record kind. Each pairing has its own caption rather
    ''' than joining two single captions.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Kunden-Lieferantinfo an.")>
    Property itm_Report_Design_Main_CustomerDistributorInfo() As String
        Get
            Return _itm_Report_Design_Main_CustomerDistributorInfo
        End Get
        Set(value As String)
            _itm_Report_Design_Main_CustomerDistributorInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The description names customer agent info ('Kunden-Vertreterinfo'), matching the Agent kind
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Kunden-Vertreterinfo an.")>
    Property itm_Report_Design_Main_CustomerAgentInfo() As String
        Get
            Return _itm_Report_Design_Main_CustomerAgentInfo
        End Get
        Set(value As String)
            _itm_Report_Design_Main_CustomerAgentInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The association pairing follows the same pattern: its own field and the same Report
    ''' category.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Kunden-Verbandinfo an.")>
    Property itm_Report_Design_Main_CustomerAssociationInfo() As String
        Get
            Return _itm_Report_Design_Main_CustomerAssociationInfo
        End Get
        Set(value As String)
            _itm_Report_Design_Main_CustomerAssociationInfo = value
        End Set
    End Property

    ''' <summary>
    ''' CustomerObject's description uses the plural 'Kunden-Objekte', but the property still holds
    ''' one selection text.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Kunden-Objekte an.")>
    Property itm_Report_Design_Main_CustomerObject() As String
        Get
            Return _itm_Report_Design_Main_CustomerObject
        End Get
        Set(value As String)
            _itm_Report_Design_Main_CustomerObject = value
        End Set
    End Property

    ''' <summary>
    ''' The description names customer contract data ('Kunden-VertragsDaten'), which the name
    ''' shortens to Agreement.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Kunden-VertragsDaten an.")>
    Property itm_Report_Design_Main_CustomerAgreement() As String
        Get
            Return _itm_Report_Design_Main_CustomerAgreement
        End Get
        Set(value As String)
            _itm_Report_Design_Main_CustomerAgreement = value
        End Set
    End Property

    ''' <summary>
    ''' Event stands on its own and is not tied to a customer, unlike the entries around it.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Ereignisse an.")>
    Property itm_Report_Design_Main_Event() As String
        Get
            Return _itm_Report_Design_Main_Event
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Event = value
        End Set
    End Property

    ''' <summary>
    ''' The special-condition caption belongs to the customer pairings, although it is listed after
    ''' Event.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Kunden-Sonderkondition an.")>
    Property itm_Report_Design_Main_CustomerSpecialCondition() As String
        Get
            Return _itm_Report_Design_Main_CustomerSpecialCondition
        End Get
        Set(value As String)
            _itm_Report_Design_Main_CustomerSpecialCondition = value
        End Set
    End Property


    ''' <summary>
    ''' Communication and Selection describe their targets as records ('Datensätzen'), like Address
    ''' and ContactPerson.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Kommunikation-Datensätzen an.")>
    Property itm_Report_Design_Main_Communication() As String
        Get
            Return _itm_Report_Design_Main_Communication
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Communication = value
        End Set
    End Property

    ''' <summary>
    ''' Selection is a plain String caption like its neighbours. It holds the text of one selection
    ''' item and nothing else.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Selektion-Datensätzen an.")>
    Property itm_Report_Design_Main_Selection() As String
        Get
            Return _itm_Report_Design_Main_Selection
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Selection = value
        End Set
    End Property


    ''' <summary>
    ''' The Statistic entries share the plain Statistic item as their common prefix. The _CA and _B
    ''' variants are told apart only by their descriptions, so name and description have to stay
    ''' together when either is edited.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Statistik-Datensätzen an.")>
    Property itm_Report_Design_Main_Statistic() As String
        Get
            Return _itm_Report_Design_Main_Statistic
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Statistic = value
        End Set
    End Property

    ''' <summary>
    ''' The _CA description names trade agency ('Handelsvertretung'), and _B, next, names invoicing
    ''' ('Fakturation'). Nothing else separates the two.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Statistik-Datensätzen Handelsvertretung an.")>
    Property itm_Report_Design_Main_Statistic_CA() As String
        Get
            Return _itm_Report_Design_Main_Statistic_CA
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Statistic_CA = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns only the _B caption. The plain Statistic and _CA entries keep their own
    ''' values.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Statistik-Datensätzen Fakturation an.")>
    Property itm_Report_Design_Main_Statistic_B() As String
        Get
            Return _itm_Report_Design_Main_Statistic_B
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Statistic_B = value
        End Set
    End Property

    ''' <summary>
    ''' The Offering, Order, Delivery, Billing and Credit variants each label statistic values for
    ''' one document kind. Their descriptions name the kind.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Statistik-Datensätzen Angebot-Werte an.")>
    Property itm_Report_Design_Main_Statistic_Offering() As String
        Get
            ' Offering is described as offer values ('Angebot-Werte').
            Return _itm_Report_Design_Main_Statistic_Offering
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Statistic_Offering = value
        End Set
    End Property

    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Statistik-Datensätzen Auftrag-Werte an.")>
    Property itm_Report_Design_Main_Statistic_Order() As String
        Get
            ' The Order caption comes from its own field, independent of the Offering and Delivery
            ' captions.
            Return _itm_Report_Design_Main_Statistic_Order
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Statistic_Order = value
        End Set
    End Property

    ''' <summary>
    ''' The description names delivery note values ('Lieferschein-Werte').
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Statistik-Datensätzen Lieferschein-Werte an.")>
    Property itm_Report_Design_Main_Statistic_Delivery() As String
        Get
            Return _itm_Report_Design_Main_Statistic_Delivery
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Statistic_Delivery = value
        End Set
    End Property

    ''' <summary>
    ''' The description names invoice values ('Rechnung-Werte').
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Statistik-Datensätzen Rechnung-Werte an.")>
    Property itm_Report_Design_Main_Statistic_Billing() As String
        Get
            Return _itm_Report_Design_Main_Statistic_Billing
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Statistic_Billing = value
        End Set
    End Property

    ''' <summary>
    ''' The description names credit note values ('Gutschrift-Werte'), which closes the list of
    ''' document kinds.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Itmes zur Auswahl von Statistik-Datensätzen Gutschrift-Werte an.")>
    Property itm_Report_Design_Main_Statistic_Credit() As String
        Get
            Return _itm_Report_Design_Main_Statistic_Credit
        End Get
        Set(value As String)
            _itm_Report_Design_Main_Statistic_Credit = value
        End Set
    End Property

#End Region

#Region "Public Properties - LabelHeadline"

    ''' <summary>
    ''' Headlines come in pairs: a _1Normal caption and a _3ToolTipNormal tooltip for the same
    ''' heading. A new report headline should get both.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Stammdaten-Listen' an.")>
    Public Property LabelHeadline_ReportMain_1Normal() As String
        Get
            ' This getter reads a _Private-suffixed field, like the message properties. The
            ' underscore-prefixed fields belong to the Text and report captions.
            Return LabelHeadline_ReportMain_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportMain_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip text is stored apart from the caption. A headline whose tooltip was never set
    ''' shows nothing from its caption here.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Stammdaten-Listen' an.")>
    Public Property LabelHeadline_ReportMain_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportMain_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportMain_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The ReportLabelMain names differ from ReportMain only by the word Label. Their descriptions
    ''' say 'Etiketten' (labels) where the ReportMain ones say 'Listen' (lists).
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Stammdaten-Etiketten' an.")>
    Public Property LabelHeadline_ReportLabelMain_1Normal() As String
        Get
            Return LabelHeadline_ReportLabelMain_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelMain_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of ReportLabelMain_1Normal. The two names must match apart from their last
    ''' part for the pair to stay recognisable.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Stammdaten-Etiketten' an.")>
    Public Property LabelHeadline_ReportLabelMain_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportLabelMain_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelMain_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike its neighbours in this category, which are String, this headline is a Text. It is
    ''' therefore serialized by content, like the reminder labels, and not as a plain value.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg-Etiketten - Überschrift' ein.")>
    Property lbl_ReportLabelDocument_Headline As Text
        Get
            ' This property omits Public, but a VB class member without an access modifier is
            ' Public by default. Its accessibility is therefore the same as that of its explicitly
            ' Public neighbours.
            Return _lbl_ReportLabelDocument_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_ReportLabelDocument_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' ReportConstant starts the caption and tooltip pair for constants. Its field is independent
    ''' of the ReportMain pair.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Stammdaten-Listen' an.")>
    Public Property LabelHeadline_ReportConstant_1Normal() As String
        Get
            Return LabelHeadline_ReportConstant_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportConstant_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip description names 'Konstanten-Listen' (constant lists).
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Konstanten-Listen' an.")>
    Public Property LabelHeadline_ReportConstant_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportConstant_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportConstant_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The ReportLabelConstant pair relates to ReportConstant as ReportLabelMain relates to
    ''' ReportMain.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Konstanten-Etiketten' an.")>
    Public Property LabelHeadline_ReportLabelConstant_1Normal() As String
        Get
            Return LabelHeadline_ReportLabelConstant_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelConstant_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of ReportLabelConstant_1Normal, kept in its own _Private field.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Konstanten-Etiketten' an.")>
    Public Property LabelHeadline_ReportLabelConstant_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportLabelConstant_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelConstant_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The article headline captions carry Register in their names. This caption's description adds
    ''' 'Angelegte' to the wording of its tooltip partner.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Stammdaten-Listen (Artikel)' an.")>
    Public Property LabelHeadline_ReportArticleRegister_1Normal() As String
        Get
            Return LabelHeadline_ReportArticleRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportArticleRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the article register heading. It is stored separately from the caption.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Stammdaten-Listen (Artikel)' an.")>
    Public Property LabelHeadline_ReportArticleRegister_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportArticleRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportArticleRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The serial-number register caption is the last headline property here. Its description adds
    ''' 'Artikel-Seriennummer' to the article register wording.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Stammdaten-Listen (Artikel-Seriennummer)' an.")>
    Public Property LabelHeadline_ReportArticleSerialNumberRegister_1Normal() As String
        Get
            Return LabelHeadline_ReportArticleSerialNumberRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportArticleSerialNumberRegister_1Normal_Private = value
        End Set
    End Property

#End Region


#End Region


End Class
