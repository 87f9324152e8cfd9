' Holds localisable interface texts for a remote backup dialog, a favourites picker,
' data-maintenance menu entries and shared context-menu items, all as public properties of the
' partial LanguageOptions class. Every property carries System.ComponentModel attributes that a
' property grid or designer reads: Category groups it, Description explains it, and on many of
' them DesignerSerializationVisibility.Content controls how it is written out. Nothing here
' computes a value. Auto-implemented properties hold their value directly, and the explicit ones
' forward Get and Set to a matching _Private field without validation. All members are
' Overridable, so a derived class can supply other text without changing callers.
Imports System.ComponentModel.DataAnnotations
Imports CSDatabaseLayer.Table
Imports CSLanguage.ComboBox
Imports JalraTor.Language.TimeIntervall

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Propertys of the Package 'RemoteBackup'"

    ''' <summary>
    ''' Auto-implemented property of type Text, so the compiler creates a hidden backing field and
    ''' reads or writes have no side effects. DesignerSerializationVisibility.Content tells a
    ''' designer serializer to write out the members of the Text object held here rather than
    ''' assigning a new instance to the property.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RemoteBackup_CaptionFolder As Text
    ''' <summary>
    ''' Follows the same pattern as the folder caption above: a Text object whose contents a
    ''' designer serializes, with no logic inside the property.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RemoteBackup_NoRemoteFolder As Text

    ''' <summary>
    ''' TextType caption for the start button. Like the other Content-serialized properties, the
    ''' designer persists the values inside the object instead of replacing the instance.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Staten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RemoteBackup_Start As TextType

    ''' <summary>
    ''' Cancel-button caption stored as a TextType object. The property only holds the reference, so
    ''' any Nothing check belongs to the code that reads it.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RemoteBackup_Cancel As TextType

    ''' <summary>
    ''' Plain String message for the case where no folder is chosen. A String is immutable, so
    ''' assigning a new value replaces the old one outright rather than editing it.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property MessageBox_RemoteBackup_NoFolderSelected As System.String
    ''' <summary>
    ''' Message text for a finished backup. The value is returned exactly as assigned, with nothing
    ''' substituted or formatted by the property.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property MessageBox_RemoteBackup_BackupComplete As System.String
    ''' <summary>
    ''' Error message text for a failed backup. It is stored as given, including Nothing or an empty
    ''' string.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property MessageBox_RemoteBackup_BackupError As System.String

    ''' <summary>
    ''' First of ten numbered step texts. The zero-padded numbers 01 to 10 keep the steps in
    ''' sequence when a property grid sorts members alphabetically. With single digits,
    ''' "BackupTask10" would sort before "BackupTask2" because the character '1' comes before '2'.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask01_ConnectToDatabase As System.String
    ''' <summary>
    ''' Step 02 text. Like every step property, it is a simple auto-implemented String, linked to
    ''' the other steps only by its name.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask02_GetNameForTempTable As System.String
    ''' <summary>
    ''' Step 03 text. Renumbering a step means renaming the property, which breaks any code or
    ''' serialized settings that use the old name.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask03_SaveInTempFolder As System.String
    ''' <summary>
    ''' Step 04 text. Because the property is Overridable, a derived class may return a different
    ''' text here while callers keep using the base type.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask04_CleanUpTempTable As System.String
    ''' <summary>
    ''' Step 05 text, held as an independent String with the default initial value Nothing unless
    ''' something assigns it.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask05_PrepareTempTable As System.String
    ''' <summary>
    ''' Step 06 text. Its DesignerSerializationVisibility attribute is the same as that of its
    ''' neighbours, so all step texts are persisted the same way.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask06_SaveToTempTable As System.String
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask07_ReadFromTempTable As System.String
    ''' <summary>
    ''' Step 08 text. Each step is a separate property, so there is no collection to loop over; code
    ''' that shows the steps must name each one.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask08_SaveToFile As System.String
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask09_CleanUpConnection As System.String
    ''' <summary>
    ''' Final step text. As number 10, it sorts last under the zero-padded naming.
    ''' </summary>
    <System.ComponentModel.Category("RemoteBackup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_RemoteBackup_BackupTask10_Done As System.String

#End Region

#Region "Propertys of the Package 'PickFavorites'"

    ''' <summary>
    ''' Headline for the favourites picker, held as a Text object and serialized by content like the
    ''' other Text properties.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Favorit entfernen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_PickFavorites As Text

    ''' <summary>
    ''' Column header text for the favourite number column. It has no
    ''' DesignerSerializationVisibility attribute, so the default Visible setting applies and a
    ''' designer writes the String value itself.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Favoriten' an.")>
    Public Overridable Property ListViewHeadlinePickFavoriteNr As String

    ''' <summary>
    ''' Caption column header. Like the number header, it is a plain auto-implemented String with
    ''' default serialization.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Favoriten' an.")>
    Public Overridable Property ListViewHeadlinePickFavoriteCaption As String

    ''' <summary>
    ''' Info column header. It completes the set of three list-view header texts, which the property
    ''' holds independently of one another.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Favoriten' an.")>
    Public Overridable Property ListViewHeadlinePickFavoriteInfo As String

    ''' <summary>
    ''' TextType caption for the button that clears the favourite choice. Content serialization
    ''' writes the object's inner values.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Favorit entfernen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_PickFavorites_None As TextType

    ''' <summary>
    ''' TextType caption for the select button, held without logic. The object it refers to can be
    ''' changed in place without reassigning this property.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Auswählen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_PickFavorites_Select As TextType

    ''' <summary>
    ''' TextType caption for the cancel button of the favourites picker. It is separate from the
    ''' remote backup cancel caption, so the two can differ.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_PickFavorites_Cancel As TextType

    ''' <summary>
    ''' Plain String prompt for choosing a favourite. With no serialization attribute, it uses the
    ''' default Visible setting.
    ''' </summary>
    <System.ComponentModel.Category("Favorites")>
    <System.ComponentModel.Description("Hier geben Sie den Text für 'Favorit auswählen' an.")>
    Public Overridable Property other_PickFavorites_SelectFavorite As String

    ''' <summary>
    ''' The Description argument is built with &amp; vbNewLine &amp;. Visual Basic allows this in an
    ''' attribute because both parts are constants, so the compiler folds them into a single string.
    ''' The description names #return# as the line-break marker, and the property stores the message
    ''' with that marker unchanged.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenpflege - Workflow - Entfernen aller doppelten Einträge aus Mitarbeiter und Computer" & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DataAdministration_DeleteDoubleWorkflowEntrys As String

    ''' <summary>
    ''' Message text for the net/gross price conversion. It uses the same #return# convention and
    ''' the same unchanged storage as the duplicate-removal message.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenpflege - Workflow - Brutto- Netto Umrechnung aller Artikelpreise laut Eingabeinformation" & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DataAdministration_NetGrossCalculator As String

    ''' <summary>
    ''' Stores its message as a raw String, #return# markers included, and applies no checks to the
    ''' assigned value.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenpflege - Workflow - Brutto- Netto Umrechnung aller Artikelpreise laut Eingabeinformation" & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DataAdministration_SetAGS As String

    ''' <summary>
    ''' Explicit property rather than an auto-implemented one. Get and Set forward directly to the
    ''' _Private field without checking or converting, so Nothing and empty strings are kept as
    ''' given.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datenpflege - Standard-Mailadresse des Ansprechpartners als Shop-Login' an.")>
    Public Overridable Property MenuDataAdministration_SetMailAddressToShopLogin_1Normal As String
        Get
            ' Returns whatever the field last received. Before any assignment, this is the field's
            ' initial value.
            Return MenuDataAdministration_SetMailAddressToShopLogin_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as it is. A derived class may override the property to add logic
            ' around this assignment.
            MenuDataAdministration_SetMailAddressToShopLogin_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Another explicit pass-through property. Its behaviour matches an auto-implemented one, but
    ''' the named _Private field can also be read directly inside the class.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datenpflege - Artikel-Bild als Standard setzen sofern nur eins hinterlegt wurde' an.")>
    Public Overridable Property MenuDataAdministration_SetArticlePictureAsStandard_1Normal As String
        Get
            Return MenuDataAdministration_SetArticlePictureAsStandard_1Normal_Private
        End Get
        Set(value As String)
            MenuDataAdministration_SetArticlePictureAsStandard_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Pass-through accessor pair for a menu caption. Changing the field name means updating both
    ''' the Get and the Set here.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datenpflege - Warengruppe als Standard setzen sofern nur eine hinterlegt wurde' an.")>
    Public Overridable Property MenuDataAdministration_SetArticleMaterialGroupAsStandard_1Normal As String
        Get
            Return MenuDataAdministration_SetArticleMaterialGroupAsStandard_1Normal_Private
        End Get
        Set(value As String)
            MenuDataAdministration_SetArticleMaterialGroupAsStandard_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same forwarding pattern. The _1Normal suffix matches the other menu captions in
    ''' this class.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datenpflege - Bankverbindung - Bankverbindung als Standard setzen sofern nur eine hinterlegt wurde' an.")>
    Public Overridable Property MenuDataAdministration_SetBankConnectionAsStandard_1Normal As String
        Get
            Return MenuDataAdministration_SetBankConnectionAsStandard_1Normal_Private
        End Get
        Set(value As String)
            MenuDataAdministration_SetBankConnectionAsStandard_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Menu caption only. The property stores the text and performs no image work itself.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datenpflege - Artikel-Bilder skalieren auf 1024x1024 im Format JPG' an.")>
    Public Overridable Property MenuDataAdministration_ScaleArticlePicture_1Normal As String
        Get
            Return MenuDataAdministration_ScaleArticlePicture_1Normal_Private
        End Get
        Set(value As String)
            MenuDataAdministration_ScaleArticlePicture_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Pass-through property, so a value set here is exactly what the getter returns next.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datenpflege - IBAN und BIC nachpflegen' an.")>
    Public Overridable Property MenuDataAdministration_SetIbanBic_1Normal As String
        Get
            Return MenuDataAdministration_SetIbanBic_1Normal_Private
        End Get
        Set(value As String)
            MenuDataAdministration_SetIbanBic_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike its neighbours, this name has no MenuDataAdministration_ prefix, but it follows the
    ''' same _Private forwarding.
    ''' </summary>
    <System.ComponentModel.Category("DataAdministration")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datenpflege - Angebote, Aufträge, Lieferscheine, Rechnungen und Gutschriften, welche keinen Bezug zu einem vorhandenen Kunde haben, löschen' an.")>
    Public Overridable Property DeleteDocumentWithoutConnectToCustomer_1Normal As String
        Get
            Return DeleteDocumentWithoutConnectToCustomer_1Normal_Private
        End Get
        Set(value As String)
            DeleteDocumentWithoutConnectToCustomer_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Propertys of the ContextMenu"

    ''' <summary>
    ''' Context-menu caption that forwards to its _Private field with no validation, like the
    ''' data-maintenance captions.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschreibung für das Kontext-Menü eines List-View Steuerelementes 'Standard Spalteneinstellung wiederherstellen' an.")>
    Public Overridable Property ContextMenu_SetListViewHeaderDefault As String
        Get
            Return ContextMenu_SetListViewHeaderDefault_Private
        End Get
        Set(value As String)
            ContextMenu_SetListViewHeaderDefault_Private = value
        End Set
    End Property


    ''' <summary>
    ''' _1Normal holds the visible caption and _3ToolTipNormal holds the tooltip. The digits place
    ''' the caption before the tooltip when the names are sorted alphabetically.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Hinzufügen' an.")>
    Public Overridable Property ContextMenuNew_1Normal As String
        Get
            Return ContextMenuNew_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuNew_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip counterpart of the add caption. It is stored in its own field, so the caption and
    ''' tooltip can be set independently.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Hinzufügen' an.")>
    Public Overridable Property ContextMenuNew_3ToolTipNormal As String
        Get
            Return ContextMenuNew_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuNew_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Text object for the add-phone submenu, serialized by content. These cmnu_ properties are
    ''' auto-implemented, unlike the explicit ContextMenu properties around them.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Hinzufügen - Kommunikation Telefon' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_New_Phone As Text

    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Hinzufügen - Kommunikation Handy' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_New_Handy As Text

    ''' <summary>
    ''' Submenu caption held as a Text object. Its Category is ContextMenu, so a property grid lists
    ''' it with the other menu texts.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Hinzufügen - Kommunikation Telefax' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_New_Fax As Text

    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Hinzufügen - Kommunikation E-Mail' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_New_Mail As Text

    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Hinzufügen - Kommunikation Internet' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_New_Internet As Text

    ''' <summary>
    ''' Caption for the change entry, forwarding to its _Private field.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Ändern (Bearbeiten)' an.")>
    Public Overridable Property ContextMenuChange_1Normal As String
        Get
            Return ContextMenuChange_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuChange_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the change entry, kept in a separate field from the caption.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Ändern' an.")>
    Public Overridable Property ContextMenuChange_3ToolTipNormal As String
        Get
            Return ContextMenuChange_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuChange_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented, unlike the surrounding ContextMenu properties, so there is no _Private
    ''' field to keep in step with it.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'kopieren' an.")>
    Public Overridable Property contextmnu_Copy As String

    ''' <summary>
    ''' Move-up caption. The Up and Down pairs follow the same caption and tooltip split as the
    ''' other entries.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Popup-Menü 'nach oben verschieben' an.")>
    Public Overridable Property ContextMenuUp_1Normal As String
        Get
            Return ContextMenuUp_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuUp_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'nach oben verschieben' an.")>
    Public Overridable Property ContextMenuUp_3ToolTipNormal As String
        Get
            Return ContextMenuUp_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuUp_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Move-down caption. It forwards to its field exactly as the move-up caption does.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Popup-Menü 'nach unten verschieben' an.")>
    Public Overridable Property ContextMenuDown_1Normal As String
        Get
            Return ContextMenuDown_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuDown_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'nach unten verschieben' an.")>
    Public Overridable Property ContextMenuDown_3ToolTipNormal As String
        Get
            Return ContextMenuDown_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuDown_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Delete caption. The property only holds the label and triggers no action.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Löschen' an.")>
    Public Overridable Property ContextMenuDelete_1Normal As String
        Get
            Return ContextMenuDelete_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuDelete_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Löschen' an.")>
    Public Overridable Property ContextMenuDelete_3ToolTipNormal As String
        Get
            Return ContextMenuDelete_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuDelete_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for defining an entry as the standard. Its tooltip partner follows below.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Als Standard definieren' an.")>
    Public Overridable Property ContextMenuStandard_1Normal As String
        Get
            Return ContextMenuStandard_1Normal_Private
        End Get
        Set(value As String)
            ContextMenuStandard_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Als Standard definieren' an.")>
    Public Overridable Property ContextMenuStandard_3ToolTipNormal As String
        Get
            Return ContextMenuStandard_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ContextMenuStandard_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The empty parentheses after the name declare no parameters. In Visual Basic this property is
    ''' the same as one written without them.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Menü - Mailadresse für Newsletter aktivieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_ChangeMailNewsletter_yes() As Text

    ''' <summary>
    ''' Text object for deactivating the newsletter address, the counterpart of the _yes entry. Both
    ''' are serialized by content.
    ''' </summary>
    <System.ComponentModel.Category("ContextMenu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Menü - Mailadresse für Newsletter deaktivieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_ChangeMailNewsletter_no() As Text

#End Region

End Class
