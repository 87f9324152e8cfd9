' Supplies the English instance of LanguageOptions through overriding, auto-implemented
' properties. They hold captions for the main-menu entries under System, the additional
' applications, help and end, for the export-format menu and the EDIFACT export menu, and headings
' for five scale labels. No logic runs here: each property stores whatever is assigned to it and
' returns it, and it reads as Nothing until then. The attributes only shape how a designer or
' property grid shows and serializes the values, grouping them under Global_Menu and Global_Scale
' with German help text. Menu entries are typed Menu, export-format entries String and scale
' labels Text, so readers must handle each type accordingly.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Global_Menu_System (Hauptmenü - System)"

    ''' <summary>
    ''' Every declaration here follows one pattern. Description supplies the help text a property
    ''' grid shows for the selected entry, and Category decides which group it is listed under.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
    ''' members of the assigned object rather than a reference to it. Because the property is
    ''' Overrides, its name and its type Menu must match an Overridable or MustOverride declaration
    ''' in LanguageOptions, or the project will not compile.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_DataAdministration_SetCostAllocation() As Menu
    ''' <summary>
    ''' An auto-implemented property gets a hidden backing field, and each instance has its own.
    ''' Assigning a caption on this English instance therefore changes only this object's field, not
    ''' the field of any other LanguageOptions instance.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Bankverbindung - IBAN und BIC nachpflegen sofern keine eingetragen wurde' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_DataAdministration_SetIbanBic() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Löschen aller Angebote, Aufträge, Lieferscheine, Rechnungen und Gutschriften, welche keinen Bezug zu einem vorhandenen Kunde haben' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_DataAdministration_DeleteDocumentWithoutConnectToCustomer() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_DataAdministration_DeleteDoubleWorkflowEntrys() As Menu

    ''' <summary>
    ''' This entry lacks the DataAdministration part of the name and is grouped with the
    ''' data-maintenance items only by where it sits. Region blocks just fold code in the editor and
    ''' have no effect on the compiled type or on property-grid grouping, which comes only from
    ''' Category.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_RestoreDataset() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_DataAdministration_SetArticlePictureAsStandard() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_DataAdministration_ScaleArticlePicture() As Menu
    ''' <summary>
    ''' The caption is all this class holds for the entry; the action behind it is decided by
    ''' whatever code reads the property. Renaming the property means changing it in LanguageOptions
    ''' and in any subclass that overrides it, because Overrides binds by exact name.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Daten aus temporären Pfad entfernen' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_DeleteTempPath() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Textbausteine aufrufen' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_BoilerPlate() As Menu

    ''' <summary>
    ''' The four SingleUserLicense entries and the RemoteLicense entry below share the same generic
    ''' description text. In a property grid they are therefore told apart only by property name
    ''' within the Global_Menu category.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_SingleUserLicenseBackup() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_SingleUserLicenseRestore() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_SingleUserLicenseShrink() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_SingleUserLicenseUpdate() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_System_RemoteLicenseBackup() As Menu

#End Region

#Region "Global_Menu_AdditionalApplication (Hauptmenü - Andere Anwendungen)"

    ''' <summary>
    ''' mnu_AdditionalApplication reads as the parent caption and CashRegister as its child, but
    ''' that hierarchy exists only in the names and descriptions. The properties are independent,
    ''' and nothing here links one Menu to another.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Zusatzanwendungen' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_AdditionalApplication() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Zusatzanwendungen - Kasse' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_AdditionalApplication_CashRegister() As Menu

#End Region

#Region "Global_Menu_Help (Hauptmenü - Info/ Service)"

    ''' <summary>
    ''' The help group follows the same parent-and-children naming. A caption that was never
    ''' assigned reads as Nothing, so code that builds the menu from these values needs a value set
    ''' for every entry it touches.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Help() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Über CS OfficePortale.net' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Help_Info() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Versionshistorie' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Help_Versioninfo() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Teamviewer' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Help_Support() As Menu

#End Region

#Region "Global_Menu_End (Hauptmenü - Beenden)"

    ''' <summary>
    ''' mnu_End stands alone in its region and, like the other entries, holds only the caption;
    ''' nothing in this class decides what choosing that entry does.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Beenden' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_End() As Menu

#End Region

#Region "Global_Menu_Export (Export - Format)"

    ''' <summary>
    ''' From here on the export-format captions are typed String rather than Menu. A caller gets the
    ''' caption text directly instead of reading it from a Menu object, and a type change here would
    ''' have to match the base declaration.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export() As String
    ''' <summary>
    ''' Source order does not set menu order. A property grid using its default sort lists entries
    ''' alphabetically within a category, so Preview appears wherever its name sorts rather than at
    ''' the top.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Vorschau' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_Preview() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Adobe PDF Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_PDF() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - XHTML/CSS Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_XHTML() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Multi-Mime HTML Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_MultiMimeHTML() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Microsoft Excel Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_XLS() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Microsoft Word Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_DOC() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Rich Text Format (RTF)' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_RTF() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Microsort XPS Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_XPS() As String
    ''' <summary>
    ''' MultiTIFF and TIFF are two separate captions with two separate properties, so each can carry
    ''' its own text and neither falls back to the other when left unassigned.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Multi-TIFF-Grafik' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_MultiTIFF() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - TIFF-Grafik' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_TIFF() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - PNG-Grafik' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_PNG() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - JPEG-Grafik' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_JPEG() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Bitmap-Grafik (BMP)' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_BMP() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Metafile-Grafik (EMF)' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_EMF() As String
    ''' <summary>
    ''' Like every export entry, this one returns only a String, so whatever chooses the format must
    ''' map the selected caption or property to an action on its own; nothing here ties them
    ''' together.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Datei' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_Dat() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - HTML Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_HTML() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - HTML jQuery Mobile Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_HTMLMobile() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Nadeldrucker (TTY)' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_TTY() As String
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Text Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_TXT() As String
    ''' <summary>
    ''' This is the last export-format caption; adding a format means declaring a matching property
    ''' in LanguageOptions first, then overriding it here with the same String type.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - XML Format' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Export_XML() As String

#End Region

#Region "Global_Menu_Interface_EDIFACT_Export (EDIFACT - EXPORT)"

    ''' <summary>
    ''' The EDIFACT export captions return Menu again, unlike the String export-format entries
    ''' above. They are listed under Global_Menu even though their region is separate, because the
    ''' Category attribute alone sets the grid group.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das Menü 'EDIFACT - Import - Rechnung (INVOIC)' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Interface_EDI_Export_Bill() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'EDIFACT - Import - Lieferschein (DESADV)' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Interface_EDI_Export_Delivery() As Menu
    <Description("Hier geben Sie die Beschriftung für das Menü 'EDIFACT - Import - Auftragsbestätigung' an."), Category("Global_Menu"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property mnu_Interface_EDI_Export_OrderAcceptance() As Menu

#End Region

#Region "Global_Scale (Staffel)"

    ''' <summary>
    ''' The five scale labels use type Text and the Global_Scale category, so a property grid shows
    ''' them apart from the menu captions. Code that maps a scale tier number to a label must stay
    ''' within 1 to 5: for tier 3 it reads lbl_Global_Scale3, and there is no sixth property to fall
    ''' back on.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 1' ein."), Category("Global_Scale"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Global_Scale1() As Text
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 2' ein."), Category("Global_Scale"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Global_Scale2() As Text
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 3' ein."), Category("Global_Scale"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Global_Scale3() As Text
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 4' ein."), Category("Global_Scale"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Global_Scale4() As Text
    ''' <summary>
    ''' This is the last tier label. Adding a sixth tier means declaring the property in
    ''' LanguageOptions first, then overriding it here. If the base declares it MustOverride, every
    ''' non-abstract subclass must also supply it.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 5' ein."), Category("Global_Scale"), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Global_Scale5() As Text

#End Region

End Class
