' Supplies English captions for the article-text transfer choices, the file-system context menu,
' the search form, the mail settings and the master-data main menu. Each caption is an override of
' a property on LanguageOptions, so callers that hold the base type reach these values. Every
' property is a bare get/set pair over an underscore-prefixed field of the same name, with no
' validation, defaulting or change notification. The attributes steer designer and property-grid
' tooling: Category groups entries by the region name, Description supplies German help text, and
' Content visibility makes the serializer write out the members of each object.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Global_ArticleTextTransferSelection"

    ''' <summary>
    ''' Category groups this label with the five radio captions below when the object is shown in a
    ''' PropertyGrid; the string must match exactly, or the entry lands in a separate group. Content
    ''' visibility makes designer serialization emit the members of the Text object instead of
    ''' assigning a new reference.
    ''' </summary>
    <CategoryAttribute("Global_ArticleTextTransferSelection"), DescriptionAttribute("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Im Beleg' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_ArticleTextTransferSelection_Transfer As Text
        Get
            ' Returns the field unchanged. Nothing here substitutes a fallback caption, so the UI
            ' receives exactly what the setter or initialisation last stored.
            Return Me._lbl_Global_ArticleTextTransferSelection_Transfer
        End Get
        Set(ByVal Value As Text)
            ' Stores the incoming object as is, with no check for Nothing or empty content, and
            ' raises no event, so controls that already took this caption keep the old one until
            ' they read it again.
            Me._lbl_Global_ArticleTextTransferSelection_Transfer = Value
        End Set
    End Property
    ''' <summary>
    ''' The rad_ prefix marks radio-button captions. Like the label above, they are typed Text, so
    ''' labels and radio buttons take their wording from the same kind of object.
    ''' </summary>
    <CategoryAttribute("Global_ArticleTextTransferSelection"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Langtext"), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Global_ArticleTextTransferSelection_ArticleLongtext As Text
        Get
            ' Because the property Overrides a base member, a read through a LanguageOptions
            ' reference ends up here whenever the runtime instance is LanguageOptions_English.
            Return Me._rad_Global_ArticleTextTransferSelection_ArticleLongtext
        End Get
        Set(ByVal Value As Text)
            ' Each radio caption has its own field, so rewording one choice never changes the
            ' caption of another.
            Me._rad_Global_ArticleTextTransferSelection_ArticleLongtext = Value
        End Set
    End Property
    ''' <summary>
    ''' The Description string is German help text for the editor only; the caption shown to the
    ''' user comes solely from the backing field.
    ''' </summary>
    <CategoryAttribute("Global_ArticleTextTransferSelection"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Angebotstext"), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Global_ArticleTextTransferSelection_ArticleOfferingText As Text
        Get
            Return Me._rad_Global_ArticleTextTransferSelection_ArticleOfferingText
        End Get
        Set(ByVal Value As Text)
            ' The assignment replaces the whole reference. Any other holder of the previous Text
            ' object still sees that object, not the new one.
            Me._rad_Global_ArticleTextTransferSelection_ArticleOfferingText = Value
        End Set
    End Property
    <CategoryAttribute("Global_ArticleTextTransferSelection"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Detailinfo"), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Global_ArticleTextTransferSelection_ArticleDetailInfo As Text
        Get
            ' The getter does no lazy creation, so a field that was never assigned is returned in
            ' its default state.
            Return Me._rad_Global_ArticleTextTransferSelection_ArticleDetailInfo
        End Get
        Set(ByVal Value As Text)
            Me._rad_Global_ArticleTextTransferSelection_ArticleDetailInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' Product-info caption; it follows the same plain pattern as its siblings, and nothing links
    ''' it to the selection logic that uses it.
    ''' </summary>
    <CategoryAttribute("Global_ArticleTextTransferSelection"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Produktinfo"), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Global_ArticleTextTransferSelection_ArticleProductInfo As Text
        Get
            Return Me._rad_Global_ArticleTextTransferSelection_ArticleProductInfo
        End Get
        Set(ByVal Value As Text)
            ' The setter is public, so a caller can edit any caption in place at run time, not
            ' just a designer or a loader.
            Me._rad_Global_ArticleTextTransferSelection_ArticleProductInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' Last of the five radio captions in this group. Adding a sixth choice means declaring it on
    ''' LanguageOptions first, because Overrides needs a base member of the same name and type.
    ''' </summary>
    <CategoryAttribute("Global_ArticleTextTransferSelection"), DescriptionAttribute("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Artikeltext Übernahme - Katalogbeschreibung"), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Global_ArticleTextTransferSelection_ArticleCatalogDescription As Text
        Get
            Return Me._rad_Global_ArticleTextTransferSelection_ArticleCatalogDescription
        End Get
        Set(ByVal Value As Text)
            ' The value is held by this instance alone. Two LanguageOptions_English objects keep
            ' separate captions, because no field here is Shared.
            Me._rad_Global_ArticleTextTransferSelection_ArticleCatalogDescription = Value
        End Set
    End Property

#End Region
#Region "Global_FileSystem"

    ''' <summary>
    ''' Global_FileSystem entries are typed Menu rather than Text, so each context-menu item is held
    ''' as a Menu object. The accessor pattern is otherwise identical to the Text properties.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Neuer Ordner' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FolderNew As Menu
        Get
            ' Returns the stored Menu reference. Nothing in this class builds or positions the
            ' menu item; it only holds the object that describes it.
            Return Me._cmnu_Global_FileSystem_FolderNew
        End Get
        Set(ByVal Value As Menu)
            ' Assigning a different Menu here affects only reads made afterwards; an already built
            ' context menu is not updated by this setter.
            Me._cmnu_Global_FileSystem_FolderNew = Value
        End Set
    End Property
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Ordner umbenennen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FolderRename As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FolderRename
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FolderRename = Value
        End Set
    End Property
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Ordner löschen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FolderDelete As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FolderDelete
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FolderDelete = Value
        End Set
    End Property
    ''' <summary>
    ''' File-related entries start here. Their declaration order in this file sets no display order,
    ''' since no position or index is stored by these accessors.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei hinzufügen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FileAdd As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FileAdd
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FileAdd = Value
        End Set
    End Property
    ''' <summary>
    ''' The scanner entry is an independent property like its neighbours. Removing or renaming it
    ''' requires the matching change on LanguageOptions, or the Overrides no longer compiles.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei einscannen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FileAddPerScanner As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FileAddPerScanner
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FileAddPerScanner = Value
        End Set
    End Property
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei öffnen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FileOpen As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FileOpen
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FileOpen = Value
        End Set
    End Property
    ''' <summary>
    ''' The Menu type must match the base declaration exactly; changing it to Text here alone breaks
    ''' the override.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Neue Datei' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FileNew As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FileNew
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FileNew = Value
        End Set
    End Property
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei umbenennen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FileRename As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FileRename
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FileRename = Value
        End Set
    End Property
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei löschen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FileDelete As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FileDelete
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FileDelete = Value
        End Set
    End Property
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei speichern unter' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FileSaveAs As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FileSaveAs
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FileSaveAs = Value
        End Set
    End Property
    ''' <summary>
    ''' Mail-attachment caption. The mail-related entries that follow are separate properties, so
    ''' changing one label does not carry over to similar entries.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei als Email-Anhang versenden' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_FileSendPerMailAttachment As Menu
        Get
            Return Me._cmnu_Global_FileSystem_FileSendPerMailAttachment
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_FileSendPerMailAttachment = Value
        End Set
    End Property
    ''' <summary>
    ''' Mail entries share the Global_FileSystem category with the folder and file entries, so the
    ''' editor lists them in one group.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - E-Mail Datei öffnen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_MailOpen As Menu
        Get
            Return Me._cmnu_Global_FileSystem_MailOpen
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_MailOpen = Value
        End Set
    End Property
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - E-Mail weiterleiten' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_MailRedirect As Menu
        Get
            Return Me._cmnu_Global_FileSystem_MailRedirect
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_MailRedirect = Value
        End Set
    End Property
    ''' <summary>
    ''' Answer caption; stored and returned exactly like the other menu entries in this region.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - E-Mail beantworten' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_MailAnswer As Menu
        Get
            Return Me._cmnu_Global_FileSystem_MailAnswer
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_MailAnswer = Value
        End Set
    End Property
    ''' <summary>
    ''' The two archive entries are separate fields; the caption for archive-and-send is not built
    ''' from the archive caption.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Dateien zu einem Archiv zusammenfassen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_AddToArchive As Menu
        Get
            Return Me._cmnu_Global_FileSystem_AddToArchive
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_AddToArchive = Value
        End Set
    End Property
    ''' <summary>
    ''' Its Description text is the longest in this region; it is shown only in the editor's
    ''' description pane and has no effect at run time.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Dateien zu einem Archiv zusammenfassen und per Mail versenden' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_AddToArchiveAndSend As Menu
        Get
            Return Me._cmnu_Global_FileSystem_AddToArchiveAndSend
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_AddToArchiveAndSend = Value
        End Set
    End Property
    ''' <summary>
    ''' Paste is the last file-system entry. It completes the Global_FileSystem category.
    ''' </summary>
    <CategoryAttribute("Global_FileSystem"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Einfügen' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Global_FileSystem_Paste As Menu
        Get
            Return Me._cmnu_Global_FileSystem_Paste
        End Get
        Set(ByVal Value As Menu)
            Me._cmnu_Global_FileSystem_Paste = Value
        End Set
    End Property

#End Region
#Region "Form_Search"

    ''' <summary>
    ''' Form_Search uses its own category string rather than a Global_ one, so these captions appear
    ''' as a separate group in the editor. The text-box caption is typed Text, like the labels.
    ''' </summary>
    <CategoryAttribute("Form_Search"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Formular - Suche - Anzahl der zurückliegenden Tage' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Form_Search_Days As Text
        Get
            Return Me._txt_Form_Search_Days
        End Get
        Set(ByVal Value As Text)
            Me._txt_Form_Search_Days = Value
        End Set
    End Property
    ''' <summary>
    ''' The four rad_ captions of the search form cover the year and day-range choices. Each caption
    ''' is stored independently, and no exclusivity between the buttons is modelled here.
    ''' </summary>
    <CategoryAttribute("Form_Search"), DescriptionAttribute("Hier geben Sie die Beschriftung des Radio-Buttons für 'Formular - Suche - Alle Jahre' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Form_Search_AllYears As Text
        Get
            Return Me._rad_Form_Search_AllYears
        End Get
        Set(ByVal Value As Text)
            Me._rad_Form_Search_AllYears = Value
        End Set
    End Property
    <CategoryAttribute("Form_Search"), DescriptionAttribute("Hier geben Sie die Beschriftung des Radio-Buttons für 'Formular - Suche - Aktuelles Jahr' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Form_Search_CurrentYear As Text
        Get
            Return Me._rad_Form_Search_CurrentYear
        End Get
        Set(ByVal Value As Text)
            Me._rad_Form_Search_CurrentYear = Value
        End Set
    End Property
    ''' <summary>
    ''' The identifier PrevousYear is part of the override contract. Overrides requires the name to
    ''' match the base declaration exactly, so renaming it here alone stops compilation.
    ''' </summary>
    <CategoryAttribute("Form_Search"), DescriptionAttribute("Hier geben Sie die Beschriftung des Radio-Buttons für 'Formular - Suche - Vorjahr' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Form_Search_PrevousYear As Text
        Get
            Return Me._rad_Form_Search_PrevousYear
        End Get
        Set(ByVal Value As Text)
            Me._rad_Form_Search_PrevousYear = Value
        End Set
    End Property
    ''' <summary>
    ''' Last search-form caption. Its getter and setter, like every other accessor in this class,
    ''' hold no logic beyond reading and writing one field.
    ''' </summary>
    <CategoryAttribute("Form_Search"), DescriptionAttribute("Hier geben Sie die Beschriftung des Radio-Buttons für 'Formular - Suche - Älter als (Tage)' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Form_Search_NotOlderThan As Text
        Get
            Return Me._rad_Form_Search_NotOlderThan
        End Get
        Set(ByVal Value As Text)
            Me._rad_Form_Search_NotOlderThan = Value
        End Set
    End Property

#End Region
#Region "Global_MailAdjustment"

    ''' <summary>
    ''' Global_MailAdjustment pairs lbl_ and txt_ properties for the same settings. There are seven
    ''' label captions but six text-box captions, because SSL has only a label here.
    ''' </summary>
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Mailadresse' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_MailAdjustment_SmtpMailAdress As Text
        Get
            ' The identifier SmtpMailAdress is spelled the same way in the lbl_ and txt_
            ' properties, and both must keep that spelling to match their base members.
            Return Me._lbl_Global_MailAdjustment_SmtpMailAdress
        End Get
        Set(ByVal Value As Text)
            Me._lbl_Global_MailAdjustment_SmtpMailAdress = Value
        End Set
    End Property
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Server' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_MailAdjustment_SmtpServer As Text
        Get
            Return Me._lbl_Global_MailAdjustment_SmtpServer
        End Get
        Set(ByVal Value As Text)
            Me._lbl_Global_MailAdjustment_SmtpServer = Value
        End Set
    End Property
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Port' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_MailAdjustment_SmtpPort As Text
        Get
            ' Port caption, typed Text like the other labels. No numeric value or range check is
            ' involved, because only the caption object is stored.
            Return Me._lbl_Global_MailAdjustment_SmtpPort
        End Get
        Set(ByVal Value As Text)
            Me._lbl_Global_MailAdjustment_SmtpPort = Value
        End Set
    End Property
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Anzeigename' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_MailAdjustment_SmtpDisplayName As Text
        Get
            Return Me._lbl_Global_MailAdjustment_SmtpDisplayName
        End Get
        Set(ByVal Value As Text)
            Me._lbl_Global_MailAdjustment_SmtpDisplayName = Value
        End Set
    End Property
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Benutzername' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_MailAdjustment_SmtpUserName As Text
        Get
            Return Me._lbl_Global_MailAdjustment_SmtpUserName
        End Get
        Set(ByVal Value As Text)
            Me._lbl_Global_MailAdjustment_SmtpUserName = Value
        End Set
    End Property
    ''' <summary>
    ''' Holds only the Text object that callers assign for the password field's caption. The
    ''' accessors do not read or touch any mail setting values.
    ''' </summary>
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Passwort' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_MailAdjustment_SmtpPassword As Text
        Get
            Return Me._lbl_Global_MailAdjustment_SmtpPassword
        End Get
        Set(ByVal Value As Text)
            Me._lbl_Global_MailAdjustment_SmtpPassword = Value
        End Set
    End Property
    ''' <summary>
    ''' The SSL label has no txt_ counterpart in this region, so adding one means a new base member
    ''' plus a new override and field here.
    ''' </summary>
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SSL-Verschlüsselung' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_MailAdjustment_SSL As Text
        Get
            Return Me._lbl_Global_MailAdjustment_SSL
        End Get
        Set(ByVal Value As Text)
            Me._lbl_Global_MailAdjustment_SSL = Value
        End Set
    End Property
    ''' <summary>
    ''' The txt_ captions start here, in the same order as the labels above. A missing caption shows
    ''' up in the editor as a gap in that order, not as an error.
    ''' </summary>
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Mailadresse' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Global_MailAdjustment_SmtpMailAdress As Text
        Get
            Return Me._txt_Global_MailAdjustment_SmtpMailAdress
        End Get
        Set(ByVal Value As Text)
            Me._txt_Global_MailAdjustment_SmtpMailAdress = Value
        End Set
    End Property
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Server' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Global_MailAdjustment_SmtpServer As Text
        Get
            Return Me._txt_Global_MailAdjustment_SmtpServer
        End Get
        Set(ByVal Value As Text)
            Me._txt_Global_MailAdjustment_SmtpServer = Value
        End Set
    End Property
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Port' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Global_MailAdjustment_SmtpPort As Text
        Get
            Return Me._txt_Global_MailAdjustment_SmtpPort
        End Get
        Set(ByVal Value As Text)
            Me._txt_Global_MailAdjustment_SmtpPort = Value
        End Set
    End Property
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Anzeigename' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Global_MailAdjustment_SmtpDisplayName As Text
        Get
            Return Me._txt_Global_MailAdjustment_SmtpDisplayName
        End Get
        Set(ByVal Value As Text)
            Me._txt_Global_MailAdjustment_SmtpDisplayName = Value
        End Set
    End Property
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Benutzername' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Global_MailAdjustment_SmtpUserName As Text
        Get
            Return Me._txt_Global_MailAdjustment_SmtpUserName
        End Get
        Set(ByVal Value As Text)
            Me._txt_Global_MailAdjustment_SmtpUserName = Value
        End Set
    End Property
    ''' <summary>
    ''' Last mail caption. Like every other setter here, it stores Nothing without complaint.
    ''' </summary>
    <CategoryAttribute("Global_MailAdjustment"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Mail-Einstellung - SMTP-Passwort' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Global_MailAdjustment_SmtpPassword As Text
        Get
            Return Me._txt_Global_MailAdjustment_SmtpPassword
        End Get
        Set(ByVal Value As Text)
            Me._txt_Global_MailAdjustment_SmtpPassword = Value
        End Set
    End Property

#End Region
#Region "Global_Menu"

    ''' <summary>
    ''' Global_Menu holds main-menu captions as Menu objects. The parent mnu_MasterData and the five
    ''' entries below it are independent properties, and their hierarchy exists only in the names
    ''' and descriptions.
    ''' </summary>
    <CategoryAttribute("Global_Menu"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData As Menu
        Get
            Return Me._mnu_MasterData
        End Get
        Set(ByVal Value As Menu)
            ' Replacing the parent Menu leaves the five child properties untouched, because each
            ' one has its own field.
            Me._mnu_MasterData = Value
        End Set
    End Property
    <CategoryAttribute("Global_Menu"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Kunde' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Customer As Menu
        Get
            Return Me._mnu_MasterData_Customer
        End Get
        Set(ByVal Value As Menu)
            Me._mnu_MasterData_Customer = Value
        End Set
    End Property
    ''' <summary>
    ''' The child entries differ only in field and description, so adding another master-data entry
    ''' follows this same attribute-plus-accessor pattern.
    ''' </summary>
    <CategoryAttribute("Global_Menu"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Lieferant' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Distributor As Menu
        Get
            Return Me._mnu_MasterData_Distributor
        End Get
        Set(ByVal Value As Menu)
            Me._mnu_MasterData_Distributor = Value
        End Set
    End Property
    <CategoryAttribute("Global_Menu"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Vertreter' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Agent As Menu
        Get
            Return Me._mnu_MasterData_Agent
        End Get
        Set(ByVal Value As Menu)
            Me._mnu_MasterData_Agent = Value
        End Set
    End Property
    <CategoryAttribute("Global_Menu"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Verband' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Association As Menu
        Get
            Return Me._mnu_MasterData_Association
        End Get
        Set(ByVal Value As Menu)
            Me._mnu_MasterData_Association = Value
        End Set
    End Property
    ''' <summary>
    ''' Last child entry. Its category Global_Menu matches its siblings so that the editor groups
    ''' all six together.
    ''' </summary>
    <CategoryAttribute("Global_Menu"), DescriptionAttribute("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Mitarbeiter' an."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_User As Menu
        Get
            Return Me._mnu_MasterData_User
        End Get
        Set(ByVal Value As Menu)
            ' Final setter of the class. Values written here persist on this instance only as long
            ' as the object itself, because no storage or save step happens in these accessors.
            Me._mnu_MasterData_User = Value
        End Set
    End Property

#End Region

End Class
