' Holds the localizable captions, tooltips and status messages for the context menus and the login
' window, as designer-editable properties of the partial LanguageOptions class. Each String
' property is a pass-through: the getter returns the matching ..._Private field and the setter
' overwrites it, with no validation, trimming or change notification, so whatever a loader or the
' designer assigns is exactly what a reader gets back. Properties typed Text are auto-properties
' whose contents the designer serializes member by member. Category and Description only steer how
' a property grid groups and explains each entry and have no effect at runtime. None of these
' properties carries an Implements clause, so none of them is mapped to an iLanguage_KanBan member
' here.
Imports System.ComponentModel


Partial Public Class LanguageOptions
    Inherits Object
    Implements iLanguage_KanBan


#Region "Landspezifische MainNavigation"

#Region "Bereich Common Bereich"

#Region "Bereich Common Datensatz"

#Region "Bereich ContextMenu"

#Region "Bereich Copy"
    ''' <summary>
    ''' Auto-property with a compiler-generated backing field.
    ''' DesignerSerializationVisibility.Content makes the designer write out the members of the Text
    ''' object instead of assigning a new reference, so an object has to be present for that
    ''' serialized code to fill. Being Overridable, a derived class can return a different Text.
    ''' </summary>
    <Category("ContextMenu"),
   Description("Hier geben Sie die Beschriftung eines Menü für 'Menü - Daten mit Haupt-Datensatz als Text kopieren' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_CopyTxtAll As Text

#End Region

#Region "Bereich Copy"
    ''' <summary>
    ''' Sibling of mnu_CopyTxtAll. That one labels copying the data together with the main record,
    ''' while this one labels copying the data alone, so the two must be worded so users can tell
    ''' the entries apart.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung eines Menü für 'Menü - Daten als Text kopieren' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_CopyTxt As Text

#End Region

#Region "Bereich CutAndCopy"

    ''' <summary>
    ''' Caption for moving a contact person to another main record. The doubled CutAndCopy in the
    ''' name is part of the identifier and has to be written exactly like this wherever the property
    ''' is referenced.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung eines Menü für 'Menü - Ansprechpartner einem anderen Haupt-Datensatz zuordnen' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_CutAndCopy_CutAndCopy_ContactPerson As Text

    ''' <summary>
    ''' The suffix _1Normal marks the visible caption and _3ToolTipNormal the tooltip of the same
    ''' entry, so each caption pairs with the tooltip property that shares its stem. Here the pair
    ''' labels the entry that shows the stored articles.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Anzeige der hinterlegten Artikel' an.")>
    Public Overridable Property ContextMenuShowDepositedArticle_1Normal() As String
        Get
            ' No fallback text is substituted: an empty or Nothing value reaches the caller
            ' unchanged.
            Return ContextMenuShowDepositedArticle_1Normal_Private
        End Get
        Set(value As String)
            ' No change event is raised, so a consumer sees the new text only when it reads the
            ' property again.
            ContextMenuShowDepositedArticle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip half of the stored-articles pair; it is read and written through its own field,
    ''' independently of the caption.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Anzeige der hinterlegten Artikel' an.")>
    Public Overridable Property ContextMenuShowDepositedArticle_3ToolTipNormal() As String
        Get
            Return ContextMenuShowDepositedArticle_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuShowDepositedArticle_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for starting a fax. It has its own field, separate from the selection variant below,
    ''' so the two entries can be worded independently.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Faxvorgang starten' an.")>
    Public Overridable Property ContextMenuConnectionFax_1Normal() As String
        Get
            Return ContextMenuConnectionFax_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionFax_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the plain fax entry; changing it leaves ContextMenuConnectionFax_1Normal
    ''' untouched.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Faxvorgang starten' an.")>
    Public Overridable Property ContextMenuConnectionFax_3ToolTipNormal() As String
        Get
            Return ContextMenuConnectionFax_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionFax_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Selection variant of the fax entry, for starting a fax with a choice to make first. It is
    ''' stored apart from ContextMenuConnectionFax_1Normal.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Faxvorgang (Auswahl) starten' an.")>
    Public Overridable Property ContextMenuConnectionFaxSelection_1Normal() As String
        Get
            Return ContextMenuConnectionFaxSelection_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionFaxSelection_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Tooltip of the fax-with-selection entry, paired with
    ''' ContextMenuConnectionFaxSelection_1Normal by the shared stem.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Faxvorgang (Auswahl) starten' an.")>
    Public Overridable Property ContextMenuConnectionFaxSelection_3ToolTipNormal() As String
        Get
            Return ContextMenuConnectionFaxSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionFaxSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for placing a phone call. Its tooltip is ContextMenuConnectionPhone_3ToolTipNormal,
    ''' declared further down after the Over pair.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Verbindungsaufbau (Telefonieren)' an.")>
    Public Overridable Property ContextMenuConnectionPhone_1Normal() As String
        Get
            Return ContextMenuConnectionPhone_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionPhone_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' _1Over is a second caption for the phone action, labelling a connection made through
    ''' something, per its description. It has its own field and its own tooltip,
    ''' ContextMenuConnectionPhone_3ToolTipOver.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Verbindungsaufbau über (Telefonieren)' an.")>
    Public Overridable Property ContextMenuConnectionPhone_1Over() As String
        Get
            Return ContextMenuConnectionPhone_1Over_Private
        End Get
        Set(value As String)
            ContextMenuConnectionPhone_1Over_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the Over caption. Declaration order does not decide where it appears, because a
    ''' property grid sorts entries alphabetically within a category by default.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Verbindungsaufbau über (Telefonieren)' an.")>
    Public Overridable Property ContextMenuConnectionPhone_3ToolTipOver() As String
        Get
            Return ContextMenuConnectionPhone_3ToolTipOver_Private
        End Get
        Set(value As String)
            ContextMenuConnectionPhone_3ToolTipOver_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the plain phone caption. It is declared after the Over pair, which has no effect
    ''' on how it is read or shown.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Verbindungsaufbau (Telefonieren)' an.")>
    Public Overridable Property ContextMenuConnectionPhone_3ToolTipNormal() As String
        Get
            Return ContextMenuConnectionPhone_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionPhone_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for starting an e-mail. Like the other connection entries, it comes with a tooltip
    ''' property of the same stem.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'E-Mail-Vorgang starten' an.")>
    Public Overridable Property ContextMenuConnectionMail_1Normal() As String
        Get
            Return ContextMenuConnectionMail_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionMail_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip paired with ContextMenuConnectionMail_1Normal, stored in its own field.
    ''' </summary>
    <Category("ContextMenu"),
     Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'E-Mail - Vorgang starten' an.")>
    Public Overridable Property ContextMenuConnectionMail_3ToolTipNormal() As String
        Get
            Return ContextMenuConnectionMail_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionMail_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Selection variant of the e-mail entry, for starting a mail with a choice of address. It is
    ''' kept apart from the plain mail caption.
    ''' </summary>
    <Category("ContextMenu"),
     Description("Hier geben Sie die Beschriftung für das Popup-Menü 'E-Mail - Vorgang mit Mail-Auswahl starten' an.")>
    Public Overridable Property ContextMenuConnectionMailSelection_1Normal() As String
        Get
            Return ContextMenuConnectionMailSelection_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionMailSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the mail-with-selection entry; the getter and setter touch only
    ''' ContextMenuConnectionMailSelection_3ToolTipNormal_Private.
    ''' </summary>
    <Category("ContextMenu"),
     Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'E-Mail - Vorgang mit Mail-Auswahl starten' an.")>
    Public Overridable Property ContextMenuConnectionMailSelection_3ToolTipNormal() As String
        Get
            Return ContextMenuConnectionMailSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionMailSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening an internet connection, paired with the tooltip property below.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Internet-Verbindung aufbauen' an.")>
    Public Overridable Property ContextMenuConnectionInternet_1Normal() As String
        Get
            Return ContextMenuConnectionInternet_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionInternet_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the internet entry, returned exactly as last assigned.
    ''' </summary>
    <Category("ContextMenu"),
     Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Internet-Verbindung aufbauen' an.")>
    Public Overridable Property ContextMenuConnectionInternet_3ToolTipNormal() As String
        Get
            Return ContextMenuConnectionInternet_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuConnectionInternet_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the Edit entry. It is generic, so the same text serves wherever this property is
    ''' read.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Bearbeiten' an.")>
    Public Overridable Property ContextMenuEdit_1Normal() As String
        Get
            Return ContextMenuEdit_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuEdit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the Edit entry.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Bearbeiten' an.")>
    Public Overridable Property ContextMenuEdit_3ToolTipNormal() As String
        Get
            Return ContextMenuEdit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuEdit_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for marking an address as the standard one. No tooltip property with this stem is
    ''' declared alongside it.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Als Standard-Adresse definieren' an.")>
    Public Overridable Property ContextMenuStandardAddress_1Normal() As String
        Get
            Return ContextMenuStandardAddress_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuStandardAddress_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for marking a bank connection as the current one. It is stored separately from the
    ''' checked and unchecked labels that follow.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Als Aktuelle-Bankverbindung definieren' an.")>
    Public Overridable Property ContextMenuCurrentBankConnection_1Normal() As String
        Get
            Return ContextMenuCurrentBankConnection_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuCurrentBankConnection_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Text auto-property for the checked state of a bank connection; it is serialized by content
    ''' like the copy entries.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung eines Menü für 'Menü - Bankverbindung - geprüft' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BankConnection_Checked As Text

    ''' <summary>
    ''' Counterpart of mnu_BankConnection_Checked for the unchecked state; being separate
    ''' properties, the two states can carry different labels.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung eines Menü für 'Menü - Bankverbindung - nicht geprüft' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BankConnection_UnChecked As Text

    ''' <summary>
    ''' Caption for making a statistic the standard one; ContextMenuNoCurrentStatistic_1Normal is
    ''' the reset counterpart.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Als Standard-Statistik definieren' an.")>
    Public Overridable Property ContextMenuCurrentStatistic_1Normal() As String
        Get
            Return ContextMenuCurrentStatistic_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuCurrentStatistic_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for resetting the standard statistic, the reverse of
    ''' ContextMenuCurrentStatistic_1Normal.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Standard-Statistik zurücksetzen' an.")>
    Public Overridable Property ContextMenuNoCurrentStatistic_1Normal() As String
        Get
            Return ContextMenuNoCurrentStatistic_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuNoCurrentStatistic_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for showing all statistics at once. Its name has no underscores, unlike
    ''' ContextMenu_Statistic_FadeIn_1Normal, so a search by name has to cover both spellings.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Statistik - Einblenden - alle einblenden' an.")>
    Public Overridable Property ContextMenuStatisticFadeInAll_1Normal() As String
        Get
            Return ContextMenuStatisticFadeInAll_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuStatisticFadeInAll_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for marking an image as the standard one.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Als Standard-Bild definieren' an.")>
    Public Overridable Property ContextMenuStandardImage_1Normal() As String
        Get
            Return ContextMenuStandardImage_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuStandardImage_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for marking a material group as the standard one.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Als Standard-Warengruppe definieren' an.")>
    Public Overridable Property ContextMenuStandardMaterialGroup_1Normal() As String
        Get
            Return ContextMenuStandardMaterialGroup_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuStandardMaterialGroup_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for marking a distributor as the standard one.
    ''' ContextMenuNoneStandardDistributor_1Normal removes that mark.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Als Standard-Lieferant definieren' an.")>
    Public Overridable Property ContextMenuStandardDistributor_1Normal() As String
        Get
            Return ContextMenuStandardDistributor_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuStandardDistributor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Its description matches the agent and association removal entries, but each has its own
    ''' field, so the wording can differ for each list.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Standard-Kennung entfernen' an.")>
    Public Overridable Property ContextMenuNoneStandardDistributor_1Normal() As String
        Get
            Return ContextMenuNoneStandardDistributor_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuNoneStandardDistributor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for marking an agent as the standard one; paired with
    ''' ContextMenuNoneStandardAgent_1Normal.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Als Standard-Vertreter definieren' an.")>
    Public Overridable Property ContextMenuStandardAgent_1Normal() As String
        Get
            Return ContextMenuStandardAgent_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuStandardAgent_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Removal caption for the agent list, independent of the distributor and association removal
    ''' texts.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Standard-Kennung entfernen' an.")>
    Public Overridable Property ContextMenuNoneStandardAgent_1Normal() As String
        Get
            Return ContextMenuNoneStandardAgent_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuNoneStandardAgent_1Normal_Private = value
        End Set
    End Property
#End Region

#End Region


#Region "Bereich Icon"
    ''' <summary>
    ''' Although this sits in a region named Bereich Icon, regions only fold code in the editor. The
    ''' grid category stays ContextMenu as set by the attribute.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Als Standard-Verband definieren' an.")>
    Public Overridable Property ContextMenuStandardAssociation_1Normal() As String
        Get
            Return ContextMenuStandardAssociation_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuStandardAssociation_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Removal caption for the association list, paired with
    ''' ContextMenuStandardAssociation_1Normal.
    ''' </summary>
    <Category("ContextMenu"),
    Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Standard-Kennung entfernen' an.")>
    Public Overridable Property ContextMenuNoneStandardAssociation_1Normal() As String
        Get
            Return ContextMenuNoneStandardAssociation_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuNoneStandardAssociation_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "Bereich Icon"

    ''' <summary>
    ''' Caption for hiding a statistic; ContextMenu_Statistic_FadeIn_1Normal is the matching show
    ''' entry.
    ''' </summary>
    <Category("ContextMenu"),
     Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Statistik - ausblenden' an.")>
    Public Overridable Property ContextMenu_Statistic_FadeOut_1Normal() As String
        Get
            Return ContextMenu_Statistic_FadeOut_1Normal_Private
        End Get
        Set(value As String)
            ContextMenu_Statistic_FadeOut_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for showing a single statistic. It differs from
    ''' ContextMenuStatisticFadeInAll_1Normal, which covers all statistics at once.
    ''' </summary>
    <Category("ContextMenu"),
     Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Statistik - einblenden' an.")>
    Public Overridable Property ContextMenu_Statistic_FadeIn_1Normal() As String
        Get
            Return ContextMenu_Statistic_FadeIn_1Normal_Private
        End Get
        Set(value As String)
            ContextMenu_Statistic_FadeIn_1Normal_Private = value
        End Set
    End Property
#End Region


#End Region

#End Region

#End Region

#Region "Landspezifische Logon-Fenster MainNavigation"

#Region "Bereich Controls"

    ''' <summary>
    ''' The category switches to Login here, so this entry and the ones after it form a separate
    ''' group in a property grid. Caption for the server label.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Server' an.")>
    Public Overridable Property LabelServer_1Normal() As String
        Get
            Return LabelServer_1Normal_Private
        End Get
        Set(value As String)
            LabelServer_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the server label, following the same _1Normal and _3ToolTipNormal pairing as the
    ''' menu entries.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Server' an.")>
    Public Overridable Property LabelServer_3ToolTipNormal() As String
        Get
            Return LabelServer_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelServer_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the port label.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Port' an.")>
    Public Overridable Property LabelPort_1Normal() As String
        Get
            Return LabelPort_1Normal_Private
        End Get
        Set(value As String)
            LabelPort_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the port label.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Port' an.")>
    Public Overridable Property LabelPort_3ToolTipNormal() As String
        Get
            Return LabelPort_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelPort_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the licence label. The German spelling Lizenz in the identifier has to be kept
    ''' when referring to it.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Lizenz' an.")>
    Public Overridable Property LabelLizenz_1Normal() As String
        Get
            Return LabelLizenz_1Normal_Private
        End Get
        Set(value As String)
            LabelLizenz_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the licence label.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Lizenz' an.")>
    Public Overridable Property LabelLizenz_3ToolTipNormal() As String
        Get
            Return LabelLizenz_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelLizenz_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the employee label, despite the User stem in its name.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Mitarbeiter' an.")>
    Public Overridable Property LabelUser_1Normal() As String
        Get
            Return LabelUser_1Normal_Private
        End Get
        Set(value As String)
            LabelUser_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the employee label.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Mitarbeiter' an.")>
    Public Overridable Property LabelUser_3ToolTipNormal() As String
        Get
            Return LabelUser_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelUser_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the password label. Note the capital W in PassWord when referencing it.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Passwort' an.")>
    Public Overridable Property LabelPassWord_1Normal() As String
        Get
            Return LabelPassWord_1Normal_Private
        End Get
        Set(value As String)
            LabelPassWord_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the password label.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Passwort' an.")>
    Public Overridable Property LabelPassWord_3ToolTipNormal() As String
        Get
            Return LabelPassWord_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelPassWord_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the headline above the manual server input.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Manuelle Server-Eingabe' an.")>
    Public Overridable Property LabelHeadlineServerInput_1Normal() As String
        Get
            Return LabelHeadlineServerInput_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineServerInput_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the headline of the manual server input.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Manuelle Server-Eingabe' an.")>
    Public Overridable Property LabelHeadlineServerInput_3ToolTipNormal() As String
        Get
            Return LabelHeadlineServerInput_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineServerInput_3ToolTipNormal_Private = value
        End Set
    End Property


#End Region

#End Region


#Region "Landspezifische Login Ereignis Liste"

#Region "Bereich Nachrichten"

    ''' <summary>
    ''' The EventMessage properties hold the status texts for steps of the login sequence. The
    ''' declaration order loosely follows the steps described, but nothing here enforces an order.
    ''' This one covers loading the style.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Laden des Styles' ein.")>
    Public Overridable Property EventMessageLoadOptik() As String
        Get
            Return EventMessageLoadOptik_Private
        End Get
        Set(value As String)
            EventMessageLoadOptik_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Status text for loading the language.
    ''' </summary>
    <Category("Login"),
     Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Laden der Sprache' ein.")>
    Public Overridable Property EventMessageLoadLanguage() As String
        Get
            Return EventMessageLoadLanguage_Private
        End Get
        Set(value As String)
            EventMessageLoadLanguage_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for searching for a server.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Suche Server' ein.")>
    Public Overridable Property EventMessageSearchServer() As String
        Get
            Return EventMessageSearchServer_Private
        End Get
        Set(value As String)
            EventMessageSearchServer_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for determining the licence list. Licence is spelled with a c here but with z in
    ''' EventMessageSetLizenzDefaultValue.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Bestimme Lizenzliste' ein.")>
    Public Overridable Property EventMessageGetLicence() As String
        Get
            Return EventMessageGetLicence_Private
        End Get
        Set(value As String)
            EventMessageGetLicence_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for searching the registry.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Suche Registry' ein.")>
    Public Overridable Property EventMessageSearchRegistry() As String
        Get
            Return EventMessageSearchRegistry_Private
        End Get
        Set(value As String)
            EventMessageSearchRegistry_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text shown while waiting for the server.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Warte auf Server' ein.")>
    Public Overridable Property EventMessageWaitForServer() As String
        Get
            Return EventMessageWaitForServer_Private
        End Get
        Set(value As String)
            EventMessageWaitForServer_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for connecting to the server. EventMessageServerConnectionFailed covers the
    ''' failure case.
    ''' </summary>
    <Category("Login"),
     Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Verbindungsaufbau mit Server' ein.")>
    Public Overridable Property EventMessageConnectionToServer() As String
        Get
            Return EventMessageConnectionToServer_Private
        End Get
        Set(value As String)
            EventMessageConnectionToServer_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for checking for new servers.
    ''' </summary>
    <Category("Login"),
     Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Prüfung auf neue Server' ein.")>
    Public Overridable Property EventMessageCheckingNewServer() As String
        Get
            Return EventMessageCheckingNewServer_Private
        End Get
        Set(value As String)
            EventMessageCheckingNewServer_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for setting the server default values. It is one of three default-value
    ''' messages, one each for server, licence and employee.
    ''' </summary>
    <Category("Login"),
     Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Setze Server Default-Werte' ein.")>
    Public Overridable Property EventMessageSetServerDefaultValue() As String
        Get
            Return EventMessageSetServerDefaultValue_Private
        End Get
        Set(value As String)
            EventMessageSetServerDefaultValue_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for setting the licence default values.
    ''' </summary>
    <Category("Login"),
     Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Setze Lizenz Default-Werte' ein.")>
    Public Overridable Property EventMessageSetLizenzDefaultValue() As String
        Get
            Return EventMessageSetLizenzDefaultValue_Private
        End Get
        Set(value As String)
            EventMessageSetLizenzDefaultValue_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for setting the employee default values.
    ''' </summary>
    <Category("Login"),
     Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Setze Mitarbeiter Default-Werte' ein.")>
    Public Overridable Property EventMessageSetUserDefaultValue() As String
        Get
            Return EventMessageSetUserDefaultValue_Private
        End Get
        Set(value As String)
            EventMessageSetUserDefaultValue_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Status text for program end.
    ''' </summary>
    <Category("Login"),
     Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Program Ende' ein.")>
    Public Overridable Property EventMessageProgramEnd() As String
        Get
            Return EventMessageProgramEnd_Private
        End Get
        Set(value As String)
            EventMessageProgramEnd_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for a failed connection to the server, separate from the connecting message
    ''' above.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Verbindungsaufbau zum Server fehlgeschlagen' ein.")>
    Public Overridable Property EventMessageServerConnectionFailed() As String
        Get
            Return EventMessageServerConnectionFailed_Private
        End Get
        Set(value As String)
            EventMessageServerConnectionFailed_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for the password check.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Passwort-Prüfung' ein.")>
    Public Overridable Property EventMessagePasswordCheck() As String
        Get
            Return EventMessagePasswordCheck_Private
        End Get
        Set(value As String)
            EventMessagePasswordCheck_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for the update check.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Updates-Prüfung' ein.")>
    Public Overridable Property EventMessageUpdateCheck() As String
        Get
            Return EventMessageUpdateCheck_Private
        End Get
        Set(value As String)
            EventMessageUpdateCheck_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text while the program is being activated; EventMessageProgramActivated follows once
    ''' it is active.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Programm wird aktiviert' ein.")>
    Public Overridable Property EventMessageSetProgramActiv() As String
        Get
            Return EventMessageSetProgramActiv_Private
        End Get
        Set(value As String)
            EventMessageSetProgramActiv_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Status text stating that the program is active.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Programm ist aktiv' ein.")>
    Public Overridable Property EventMessageProgramActivated() As String
        Get
            Return EventMessageProgramActivated_Private
        End Get
        Set(value As String)
            EventMessageProgramActivated_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the EventMessage properties above, this is an auto-property. The compiler supplies
    ''' the backing field, so no ..._Private field has to be kept in step, and an override replaces
    ''' both accessors.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Instanzen laden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Login_Event_SetProgramInstance As String


    ''' <summary>
    ''' Status text for loading the billing document instance, one of the sub-steps of
    ''' msg_Login_Event_SetProgramInstance.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Instanz Faktura-Beleg laden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Login_Event_SetProgramInstance_DocumentBilling As String


    ''' <summary>
    ''' Status text for loading the incoming-payments document instance.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Instanz Zahlungseingangs-Beleg laden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Login_Event_SetProgramInstance_DocumentIncomingPayments As String


    ''' <summary>
    ''' Status text for loading the order document instance.
    ''' </summary>
    <Category("Login"),
    Description("Hier geben Sie die Nachricht des Login-Ereignisses 'Instanz Bestell-Beleg laden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Login_Event_SetProgramInstance_DocumentBooking As String

#End Region

#End Region

End Class
