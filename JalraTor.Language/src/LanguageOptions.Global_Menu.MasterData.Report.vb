Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "cmnu_Global_FileSystem_FileSaveAs"

    ''' <summary>
    ''' Each caption is a Menu object, not a string, so the property grid shows an expandable
    ''' entry. Category groups it under its heading there. Description is the help text the grid
    ''' shows for the selected row.
    ''' </summary>
    <System.ComponentModel.Category("Global_FileSystem")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei(en) speichern unter' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FileSaveAs As Menu
        Get
            ' The getter hands out the stored reference. A caller that changes the returned
            ' Menu changes the caption held here, since no separate instance is made.
            Return _cmnu_Global_FileSystem_FileSaveAs
        End Get
        Set(value As Menu)
            ' Value binds to the setter parameter value because Visual Basic identifiers are
            ' case-insensitive. The incoming Menu is stored without any check.
            _cmnu_Global_FileSystem_FileSaveAs = Value
        End Set
    End Property

#End Region

#Region "cmnu_Global_FileSystem_FileSendPerMailAttachment"

    ''' <summary>
    ''' This context-menu caption sits in the same "Global_FileSystem" group as the save-as
    ''' entry. The grid lists these entries together, sorted by name when shown alphabetically.
    ''' </summary>
    <System.ComponentModel.Category("Global_FileSystem")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei(en) als Email-Anhang versenden' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FileSendPerMailAttachment As Menu
        Get
            ' The getter has no lazy creation. It returns whatever was last assigned,
            ' including Nothing.
            Return _cmnu_Global_FileSystem_FileSendPerMailAttachment
        End Get
        Set(value As Menu)
            ' The setter raises no change event and keeps no previous value, so any code that read
            ' the earlier Menu still holds that earlier object after this assignment.
            _cmnu_Global_FileSystem_FileSendPerMailAttachment = Value
        End Set
    End Property

#End Region

#Region "cmnu_Global_FileSystem_MailOpen"

    ''' <summary>
    ''' The description path 'Dateisystem - E-Mail Datei öffnen' splits on " - " into two levels.
    ''' The mail-open, redirect and answer captions share that first level, yet each keeps its own
    ''' backing field.
    ''' </summary>
    <System.ComponentModel.Category("Global_FileSystem")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - E-Mail Datei öffnen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_MailOpen As Menu
        Get
            ' Before any assignment this returns Nothing, since the getter creates no Menu.
            ' Dereferencing the result at that point raises a NullReferenceException.
            Return _cmnu_Global_FileSystem_MailOpen
        End Get
        Set(value As Menu)
            ' Assigning one Menu instance both here and to another caption property makes the two
            ' share that object. A change made through either property then shows up in both.
            _cmnu_Global_FileSystem_MailOpen = Value
        End Set
    End Property

#End Region

#Region "cmnu_Global_FileSystem_MailRedirect"

    ''' <summary>
    ''' Content visibility makes the designer serializer write out the members of the Menu held here
    ''' instead of creating and assigning a new Menu. The generated code therefore reaches those
    ''' members through this getter and needs a non-Nothing instance to be present.
    ''' </summary>
    <System.ComponentModel.Category("Global_FileSystem")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - E-Mail weiterleiten' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_MailRedirect As Menu
        Get
            ' Because the property is Overridable, a derived class can return a different Menu.
            ' Code reading through a LanguageOptions reference then gets the derived result and
            ' never touches _cmnu_Global_FileSystem_MailRedirect.
            Return _cmnu_Global_FileSystem_MailRedirect
        End Get
        Set(value As Menu)
            ' Passing Nothing here clears the stored caption, and the next read through the getter
            ' then returns Nothing as well.
            _cmnu_Global_FileSystem_MailRedirect = Value
        End Set
    End Property

#End Region

#Region "cmnu_Global_FileSystem_MailAnswer"

    ''' <summary>
    ''' Redirect and answer both sit under 'Dateisystem - E-Mail' in their descriptions, but each
    ''' has its own field, so replacing the answer caption leaves the redirect caption as it was.
    ''' </summary>
    <System.ComponentModel.Category("Global_FileSystem")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - E-Mail beantworten' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_MailAnswer As Menu
        Get
            ' Returns the field set by the setter below; no other member in this file writes
            ' _cmnu_Global_FileSystem_MailAnswer.
            Return _cmnu_Global_FileSystem_MailAnswer
        End Get
        Set(value As Menu)
            ' The assignment replaces the reference wholesale; members of the previously stored
            ' Menu are not carried over into the new one.
            _cmnu_Global_FileSystem_MailAnswer = Value
        End Set
    End Property

#End Region

#Region "cmnu_Global_FileSystem_AddToArchive"

    ''' <summary>
    ''' The archive entry and the archive-and-send entry are two separate properties. Renaming
    ''' one leaves the other's caption untouched.
    ''' </summary>
    <System.ComponentModel.Category("Global_FileSystem")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Dateien zu einem Archiv zusammenfassen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_AddToArchive As Menu
        Get
            ' The getter returns only _cmnu_Global_FileSystem_AddToArchive, never the
            ' archive-and-send field, even though both descriptions begin with 'Dateien zu einem
            ' Archiv zusammenfassen'.
            Return _cmnu_Global_FileSystem_AddToArchive
        End Get
        Set(value As Menu)
            ' No lock guards this write, so when two threads set this caption at once, the field
            ' holds whichever assignment ran last.
            _cmnu_Global_FileSystem_AddToArchive = Value
        End Set
    End Property

#End Region

#Region "cmnu_Global_FileSystem_AddToArchiveAndSend"

    ''' <summary>
    ''' The description path for this entry has two levels, 'Dateisystem' and the action text. That
    ''' text extends the add-to-archive text by 'und per Mail versenden' inside the same level, not
    ''' as a new " - " segment.
    ''' </summary>
    <System.ComponentModel.Category("Global_FileSystem")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Dateien zu einem Archiv zusammenfassen und per Mail versenden' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_AddToArchiveAndSend As Menu
        Get
            Return _cmnu_Global_FileSystem_AddToArchiveAndSend
        End Get
        Set(value As Menu)
            ' A reference assigned here is kept as is, so later edits the caller makes to that
            ' Menu also change what this property returns.
            _cmnu_Global_FileSystem_AddToArchiveAndSend = Value
        End Set
    End Property

#End Region

#Region "cmnu_Global_FileSystem_Paste"

    ''' <summary>
    ''' The paste entry is the last "Global_FileSystem" caption in this file. The main-menu
    ''' captions that follow use the "Global_Menu" category instead.
    ''' </summary>
    <System.ComponentModel.Category("Global_FileSystem")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Einfügen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_Paste As Menu
        Get
            ' Before any Menu is assigned, the paste caption reads as Nothing, like every other
            ' property in this file, because no getter here creates a default.
            Return _cmnu_Global_FileSystem_Paste
        End Get
        Set(value As Menu)
            _cmnu_Global_FileSystem_Paste = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData"

    ''' <summary>
    ''' This is the top-level master-data entry. Its description path 'Hauptmenü - Stammdaten'
    ''' is the prefix that the descriptions of the following entries extend with " - "
    ''' separators.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData As Menu
        Get
            ' Each level of the menu path has its own property. Setting this caption changes
            ' no sub-entry caption.
            Return _mnu_MasterData
        End Get
        Set(value As Menu)
            ' The setter stores the reference without comparing it to the current one. Assigning
            ' the same Menu again therefore leaves the field effectively unchanged.
            _mnu_MasterData = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Customer"

    ''' <summary>
    ''' From here on the category is 'Global_Menu', so the grid groups these entries under a
    ''' different heading than the 'Global_FileSystem' context-menu captions above. A misspelled
    ''' category string would open a separate group instead.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Kunde' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Customer As Menu
        Get
            ' Returns _mnu_MasterData_Customer without consulting mnu_MasterData, so this caption
            ' can be set while the parent caption is still Nothing.
            Return _mnu_MasterData_Customer
        End Get
        Set(value As Menu)
            _mnu_MasterData_Customer = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Distributor"

    ''' <summary>
    ''' The description path 'Hauptmenü - Stammdaten - Lieferant' has three levels. The property
    ''' suffix Distributor corresponds to the third level, 'Lieferant'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Lieferant' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Distributor As Menu
        Get
            Return _mnu_MasterData_Distributor
        End Get
        Set(value As Menu)
            _mnu_MasterData_Distributor = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Agent"

    ''' <summary>
    ''' Like the customer and supplier entries, this agent caption is a third-level child of
    ''' 'Hauptmenü - Stammdaten' with its own backing field, _mnu_MasterData_Agent.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Vertreter' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Agent As Menu
        Get
            ' The getter does not read mnu_MasterData, so a Nothing parent caption does not make
            ' this child caption Nothing.
            Return _mnu_MasterData_Agent
        End Get
        Set(value As Menu)
            _mnu_MasterData_Agent = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Association"

    ''' <summary>
    ''' Three levels again: 'Hauptmenü', 'Stammdaten', 'Verband'. The help pane shows this German
    ''' description, while the grid row itself is labeled with the property name
    ''' mnu_MasterData_Association.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Verband' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Association As Menu
        Get
            Return _mnu_MasterData_Association
        End Get
        Set(value As Menu)
            ' Stores exactly the reference passed in, with no copy, so the caller and this object
            ' hold the same Menu afterwards.
            _mnu_MasterData_Association = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_User"

    ''' <summary>
    ''' The description names this entry 'Mitarbeiter' although the property suffix is User, so the
    ''' help pane shows 'Mitarbeiter' for the row named mnu_MasterData_User.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Mitarbeiter' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_User As Menu
        Get
            ' Returns _mnu_MasterData_User directly, without any lookup or fallback.
            Return _mnu_MasterData_User
        End Get
        Set(value As Menu)
            _mnu_MasterData_User = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Producer"

    ''' <summary>
    ''' Producer corresponds to 'Hersteller' in the description path, another third-level entry
    ''' under 'Stammdaten'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Hersteller' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Producer As Menu
        Get
            Return _mnu_MasterData_Producer
        End Get
        Set(value As Menu)
            ' A derived class overriding this property may bypass this setter, leaving
            ' _mnu_MasterData_Producer unchanged.
            _mnu_MasterData_Producer = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Object"

    ''' <summary>
    ''' 'Hauptmenü - Stammdaten - Objekt' has three levels, the same depth as the customer,
    ''' supplier, agent, association, employee, producer and article entries.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Objekt' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Object As Menu
        Get
            Return _mnu_MasterData_Object
        End Get
        Set(value As Menu)
            _mnu_MasterData_Object = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Article"

    ''' <summary>
    ''' The article caption is the parent level that the quick-entry caption below extends. The two
    ''' still have separate fields, so each needs its own assignment.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Artikel' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Article As Menu
        Get
            Return _mnu_MasterData_Article
        End Get
        Set(value As Menu)
            _mnu_MasterData_Article = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_ArticleInput"

    ''' <summary>
    ''' The description places the quick-entry caption one level below 'Artikel', while the
    ''' property name only appends "Input" to the article name.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Artikel - Schnellerfassung' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_ArticleInput As Menu
        Get
            ' The quick-entry path 'Hauptmenü - Stammdaten - Artikel - Schnellerfassung' has four
            ' levels, one deeper than any master-data record entry above it.
            Return _mnu_MasterData_ArticleInput
        End Get
        Set(value As Menu)
            ' Storing Nothing here leaves the article caption intact; only
            ' _mnu_MasterData_ArticleInput is cleared.
            _mnu_MasterData_ArticleInput = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Search"

    ''' <summary>
    ''' This caption is the parent entry for the two search captions below. Their descriptions
    ''' repeat this path and add 'Stammsatz-Adresse' or 'Stammsatz-Artikel'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Stammsatz übergreifende Suche' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Search As Menu
        Get
            ' The getter returns the parent search caption only. The two search sub-captions are
            ' read through their own properties.
            Return _mnu_MasterData_Search
        End Get
        Set(value As Menu)
            _mnu_MasterData_Search = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Search_Main"

    ''' <summary>
    ''' The suffix "Main" here matches the description 'Stammsatz-Adresse'. The grid user goes
    ''' by the description text, not the property name.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Stammsatz übergreifende Suche - Stammsatz-Adresse' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Search_Main As Menu
        Get
            ' Returns _mnu_MasterData_Search_Main, the caption whose four-level description path
            ' ends in 'Stammsatz-Adresse'.
            Return _mnu_MasterData_Search_Main
        End Get
        Set(value As Menu)
            _mnu_MasterData_Search_Main = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Search_Article"

    ''' <summary>
    ''' Four levels: 'Hauptmenü', 'Stammdaten', 'Stammsatz übergreifende Suche',
    ''' 'Stammsatz-Artikel'. This makes it the sibling of mnu_MasterData_Search_Main under the same
    ''' search parent.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Stammsatz übergreifende Suche - Stammsatz-Artikel' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Search_Article As Menu
        Get
            Return _mnu_MasterData_Search_Article
        End Get
        Set(value As Menu)
            ' Writing this field does not affect _mnu_MasterData_Article, although both captions
            ' concern articles.
            _mnu_MasterData_Search_Article = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_EventExtern"

    ''' <summary>
    ''' The event-input entry 'Ereigniseingabe' is a third-level item with no sub-captions in this
    ''' file, unlike the document-input entry that follows.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Ereigniseingabe' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_EventExtern As Menu
        Get
            Return _mnu_MasterData_EventExtern
        End Get
        Set(value As Menu)
            _mnu_MasterData_EventExtern = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_DocumentExtern"

    ''' <summary>
    ''' This caption is the parent for the four document-entry captions that follow. Their
    ''' descriptions extend the path 'Stammdaten - Belegeingabe'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_DocumentExtern As Menu
        Get
            ' Returns only the parent document-input caption. Each caption whose description
            ' extends 'Belegeingabe' is read through its own property.
            Return _mnu_MasterData_DocumentExtern
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_DocumentExtern_Booking"

    ''' <summary>
    ''' 'Belegeingabe - Bestellung' sits at the fourth level. The property suffix Booking
    ''' corresponds to 'Bestellung' in the description.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Bestellung' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_DocumentExtern_Booking As Menu
        Get
            ' Returns the order-entry caption field; no default text is produced when it is
            ' Nothing.
            Return _mnu_MasterData_DocumentExtern_Booking
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern_Booking = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_DocumentExtern_Billing"

    ''' <summary>
    ''' Billing corresponds to 'Fakturation' here. It is a four-level sibling of the booking caption
    ''' under 'Belegeingabe'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Fakturation' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_DocumentExtern_Billing As Menu
        Get
            Return _mnu_MasterData_DocumentExtern_Billing
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern_Billing = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_DocumentExtern_CommercialAgency"

    ''' <summary>
    ''' The commercial-agency caption and its without-article variant below share the description
    ''' prefix 'Handelsvertretung' but are two separate stored Menus.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Handelsvertretung' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_DocumentExtern_CommercialAgency As Menu
        Get
            Return _mnu_MasterData_DocumentExtern_CommercialAgency
        End Get
        Set(value As Menu)
            ' Changing this caption does not alter the without-article or batch-processing
            ' captions, even though their property names start with this one's name.
            _mnu_MasterData_DocumentExtern_CommercialAgency = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle"

    ''' <summary>
    ''' The description adds '(ohne Artikel)' to 'Handelsvertretung' and stays at the fourth level
    ''' under 'Belegeingabe'. Adding a level would take another " - " segment.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Handelsvertretung (ohne Artikel)' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle As Menu
        Get
            Return _mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing"

    ''' <summary>
    ''' The description puts batch processing directly under 'Belegeingabe', not under
    ''' 'Handelsvertretung (ohne Artikel)'. The longer property name does not add a menu level.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Stapelverarbeitung Handelsvertretung (ohne Artikel)' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing As Menu
        Get
            ' Returns
            ' _mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing, a
            ' field independent of the without-article caption despite the shared name prefix.
            Return _mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Shop"

    ''' <summary>
    ''' This caption is the parent for the customer-login and shopping-cart captions that
    ''' follow. Both of their descriptions start with 'Stammdaten - Shop'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Shop' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Shop As Menu
        Get
            ' Returns the 'Shop' parent caption only. 'Kunden-Login' and the shopping-cart caption
            ' are reached through the two properties that follow.
            Return _mnu_MasterData_Shop
        End Get
        Set(value As Menu)
            _mnu_MasterData_Shop = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Shop_CustomerLogin"

    ''' <summary>
    ''' The customer-login path 'Hauptmenü - Stammdaten - Shop - Kunden-Login' has four levels. It
    ''' ranks as a child of mnu_MasterData_Shop in the description only; no code here links the two.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Shop - Kunden-Login' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Shop_CustomerLogin As Menu
        Get
            Return _mnu_MasterData_Shop_CustomerLogin
        End Get
        Set(value As Menu)
            _mnu_MasterData_Shop_CustomerLogin = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_Shop_ShoppingCart"

    ''' <summary>
    ''' Property-grid help for this entry shows the description text exactly as written in this
    ''' attribute.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Shop -Warenkorb' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_Shop_ShoppingCart As Menu
        Get
            Return _mnu_MasterData_Shop_ShoppingCart
        End Get
        Set(value As Menu)
            ' Like every setter in this file, this one stores the reference and returns, with no
            ' event, validation or copy.
            _mnu_MasterData_Shop_ShoppingCart = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_VoIP"

    ''' <summary>
    ''' The four telephony captions from here on are siblings directly under 'Stammdaten', each
    ''' with its own property.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - VoIP' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_VoIP As Menu
        Get
            ' Returns _mnu_MasterData_VoIP. The ACD, call-list and dialing captions that follow
            ' sit beside it at the same third level.
            Return _mnu_MasterData_VoIP
        End Get
        Set(value As Menu)
            _mnu_MasterData_VoIP = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_CTI"

    ''' <summary>
    ''' The description text for this property reads 'ACD'. That text is what the property grid
    ''' shows for it.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - ACD' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_CTI As Menu
        Get
            ' The getter and the backing field follow the property name CTI; only the Description
            ' attribute carries 'ACD'.
            Return _mnu_MasterData_CTI
        End Get
        Set(value As Menu)
            _mnu_MasterData_CTI = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_CallList"

    ''' <summary>
    ''' 'Anrufliste' is a three-level path. The call-list caption is independent of the dialing
    ''' caption 'Telefonwahl' below.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Anrufliste' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_CallList As Menu
        Get
            Return _mnu_MasterData_CallList
        End Get
        Set(value As Menu)
            _mnu_MasterData_CallList = Value
        End Set
    End Property

#End Region

#Region "mnu_MasterData_MakeCall"

    ''' <summary>
    ''' 'Telefonwahl' is the last Stammdaten caption in this file. The next block switches the
    ''' description prefix to 'Hauptmenü - Drucken'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Telefonwahl' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MasterData_MakeCall As Menu
        Get
            Return _mnu_MasterData_MakeCall
        End Get
        Set(value As Menu)
            _mnu_MasterData_MakeCall = Value
        End Set
    End Property

#End Region

#Region "mnu_Report"

    ''' <summary>
    ''' This is the top-level print entry. The descriptions of the report captions that follow
    ''' extend the path 'Hauptmenü - Drucken'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report As Menu
        Get
            ' Returns only the top-level print caption. The report sub-captions each keep their
            ' own field and are not reached through this one.
            Return _mnu_Report
        End Get
        Set(value As Menu)
            _mnu_Report = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_Main"

    ''' <summary>
    ''' 'Drucken - Stammdaten-Listen' has three levels. The suffix Main corresponds to
    ''' 'Stammdaten-Listen' here, just as Search_Main corresponds to 'Stammsatz-Adresse' above.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Stammdaten-Listen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_Main As Menu
        Get
            ' Returns the list caption only; the matching label caption is read through
            ' mnu_Report_LabelMain.
            Return _mnu_Report_Main
        End Get
        Set(value As Menu)
            _mnu_Report_Main = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_LabelMain"

    ''' <summary>
    ''' List captions and label captions are separate properties, for example
    ''' 'Stammdaten-Listen' and 'Stammdaten-Etiketten'. Each needs its own translation.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Stammdaten-Etiketten' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_LabelMain As Menu
        Get
            ' Returns _mnu_Report_LabelMain. The Label prefix in the report properties pairs with
            ' '-Etiketten' in the descriptions, for example LabelConstant with
            ' 'Konstanten-Etiketten'.
            Return _mnu_Report_LabelMain
        End Get
        Set(value As Menu)
            _mnu_Report_LabelMain = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_Constant"

    ''' <summary>
    ''' 'Konstanten-Listen' is the constant-list counterpart of the master-data list entry. Both are
    ''' three-level children of 'Hauptmenü - Drucken'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Konstanten-Listen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_Constant As Menu
        Get
            Return _mnu_Report_Constant
        End Get
        Set(value As Menu)
            _mnu_Report_Constant = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_LabelConstant"

    ''' <summary>
    ''' This is the label variant of the constant entry. mnu_Report_Constant and this property are
    ''' independent, so translating one leaves the other unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Konstanten-Etiketten' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_LabelConstant As Menu
        Get
            ' Returns _mnu_Report_LabelConstant; reading it never creates or changes the
            ' constant-list Menu.
            Return _mnu_Report_LabelConstant
        End Get
        Set(value As Menu)
            _mnu_Report_LabelConstant = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_Action"

    ''' <summary>
    ''' 'Aktions-Listen' has no label counterpart among the properties in this file, unlike the
    ''' master-data, constant and document entries.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Aktions-Listen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_Action As Menu
        Get
            Return _mnu_Report_Action
        End Get
        Set(value As Menu)
            _mnu_Report_Action = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_DocumentReport"

    ''' <summary>
    ''' DocumentReport corresponds to 'Beleg-Listen' and Document below corresponds to 'Belege', so
    ''' the property suffix alone does not tell which one is the list entry.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Beleg-Listen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_DocumentReport As Menu
        Get
            Return _mnu_Report_DocumentReport
        End Get
        Set(value As Menu)
            _mnu_Report_DocumentReport = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_Document"

    ''' <summary>
    ''' The captions 'Beleg-Listen', 'Belege' and 'Beleg-Etiketten' are three distinct entries,
    ''' each with its own property.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Belege' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_Document As Menu
        Get
            ' Returns _mnu_Report_Document, the 'Belege' caption, not the list or label caption.
            Return _mnu_Report_Document
        End Get
        Set(value As Menu)
            _mnu_Report_Document = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_LabelDocument"

    ''' <summary>
    ''' 'Beleg-Etiketten' is the third label entry, after the master-data and constant label
    ''' captions. All three sit directly under 'Hauptmenü - Drucken'.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Beleg-Etiketten' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_LabelDocument As Menu
        Get
            ' Returns _mnu_Report_LabelDocument, which is separate from both _mnu_Report_Document
            ' and _mnu_Report_DocumentReport.
            Return _mnu_Report_LabelDocument
        End Get
        Set(value As Menu)
            _mnu_Report_LabelDocument = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_DunningLetter"

    ''' <summary>
    ''' The dunning-letter caption 'Mahnungen' is one more three-level child of 'Hauptmenü -
    ''' Drucken', with no sub-captions here.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Mahnungen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_DunningLetter As Menu
        Get
            Return _mnu_Report_DunningLetter
        End Get
        Set(value As Menu)
            _mnu_Report_DunningLetter = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_ProvisionReport"

    ''' <summary>
    ''' 'Provision-Listen' is reached through mnu_Report_ProvisionReport only. The grid row shows
    ''' this property name and the help pane shows this description.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Provision-Listen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_ProvisionReport As Menu
        Get
            Return _mnu_Report_ProvisionReport
        End Get
        Set(value As Menu)
            _mnu_Report_ProvisionReport = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_MainAgreement"

    ''' <summary>
    ''' MainAgreement corresponds to 'Vertragslisten'. Like the other report entries, its path has
    ''' three levels.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Vertragslisten' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_MainAgreement As Menu
        Get
            Return _mnu_Report_MainAgreement
        End Get
        Set(value As Menu)
            _mnu_Report_MainAgreement = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_Meeting"

    ''' <summary>
    ''' Meeting corresponds to 'Terminlisten'. Assigning it does not affect the neighboring
    ''' agreement or article-booking list captions.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Terminlisten' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_Meeting As Menu
        Get
            Return _mnu_Report_Meeting
        End Get
        Set(value As Menu)
            ' Stores the reference unchanged, so a caller that later edits that Menu changes what
            ' this property returns.
            _mnu_Report_Meeting = Value
        End Set
    End Property

#End Region

#Region "mnu_Report_ArticleBooking"

    ''' <summary>
    ''' The article booking-list caption is the last "Global_Menu" property in this file. Like
    ''' every property here, it is a plain get/set pair around one stored Menu.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Artikel Buchungslisten' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_ArticleBooking As Menu
        Get
            ' Returns _mnu_Report_ArticleBooking. Its description 'Artikel Buchungslisten' joins
            ' two words with a space rather than " - ", so the path stays at three levels.
            Return _mnu_Report_ArticleBooking
        End Get
        Set(value As Menu)
            ' Assigning Nothing clears only this field; mnu_MasterData_Article and the other
            ' article-related captions keep their Menus.
            _mnu_Report_ArticleBooking = Value
        End Set
    End Property

#End Region

End Class
