' Stores the captions for the global menu's help guides, explainer videos, exit entry, export
' formats, EDIFACT and XRechnung exports, calendar, KanBan and mail protocol entries, each in a
' private backing field of its own. Each public property only reads or writes its own field, so no
' caption depends on another and they can be assigned in any order. The attributes put every
' property in the "Global_Menu" category of a property grid or designer, show the German
' description as help text, and mark the value for content serialization. Some captions are typed
' as Menu and others as plain String, so callers must assign the matching type.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Global_Menu"

    ''' <summary>
    ''' Backing field for the manual-update guide caption; being Menu-typed, it holds its type's
    ''' default value until the setter runs, and the getter returns that value unchanged.
    ''' </summary>
    Private _mnu_Help_QuickStartGuide_ManualUpdate As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Händisches Update''
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Händisches Update'' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_QuickStartGuide_ManualUpdate() As Menu
        Get
            ' Returns the stored value directly with no fallback, so a caller that reads before
            ' any assignment gets the field's default rather than a default caption.
            Return _mnu_Help_QuickStartGuide_ManualUpdate
        End Get
        Set(ByVal value As Menu)
            ' Stores the incoming value as given: there is no check for Nothing and no change
            ' notification, so a control already showing the old caption is not refreshed by this
            ' assignment alone.
            _mnu_Help_QuickStartGuide_ManualUpdate = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field read and written only by mnu_Help_Help_QuickStartGuide_Newsletter; anything
    ''' that finds this property by reflection or by its name must use the exact spelling with the
    ''' doubled Help.
    ''' </summary>
    Private _mnu_Help_Help_QuickStartGuide_Newsletter As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Newsletter''
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Newsletter'' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_Help_QuickStartGuide_Newsletter() As Menu
        Get
            Return _mnu_Help_Help_QuickStartGuide_Newsletter
        End Get
        Set(ByVal value As Menu)
            _mnu_Help_Help_QuickStartGuide_Newsletter = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the port-activation guide caption; like its siblings it shares no state with any other
    ''' field, so changing it affects only this one menu label.
    ''' </summary>
    Private _mnu_Help_Help_QuickStartGuide_PortActivation As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Port-Freischaltung für externen Zugriff''
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Port-Freischaltung für externen Zugriff'' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_Help_QuickStartGuide_PortActivation() As Menu
        Get
            Return _mnu_Help_Help_QuickStartGuide_PortActivation
        End Get
        Set(ByVal value As Menu)
            _mnu_Help_Help_QuickStartGuide_PortActivation = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the shop-setup guide caption; because the property is Overridable, a derived class may
    ''' replace the accessors, and this field is then used only if the override calls MyBase.
    ''' </summary>
    Private _mnu_Help_Help_QuickStartGuide_Shop As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Shop-Einrichtung''
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Shop-Einrichtung'' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_Help_QuickStartGuide_Shop() As Menu
        Get
            Return _mnu_Help_Help_QuickStartGuide_Shop
        End Get
        Set(ByVal value As Menu)
            _mnu_Help_Help_QuickStartGuide_Shop = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the tax-consultant handover guide; the Category attribute lists this
    ''' property with all the other captions of this class part in the single Global_Menu group of a
    ''' property grid, which sorts entries by property name by default.
    ''' </summary>
    Private _mnu_Help_QuickStartGuide_TaxConsultant As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Übergabe an Steuerberater''
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Übergabe an Steuerberater'' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_QuickStartGuide_TaxConsultant() As Menu
        Get
            Return _mnu_Help_QuickStartGuide_TaxConsultant
        End Get
        Set(ByVal value As Menu)
            _mnu_Help_QuickStartGuide_TaxConsultant = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the caption for the guide on restoring a master data record; the setter accepts any
    ''' Menu value, including Nothing where Menu is a reference type.
    ''' </summary>
    Private _mnu_Help_QuickStartGuide_RestoreDataRecord As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Stammdatensatz wiederherstellen''
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Stammdatensatz wiederherstellen'' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_QuickStartGuide_RestoreDataRecord() As Menu
        Get
            Return _mnu_Help_QuickStartGuide_RestoreDataRecord
        End Get
        Set(ByVal value As Menu)
            _mnu_Help_QuickStartGuide_RestoreDataRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the individual-display guide caption; the German Description text on the
    ''' property is what a property grid shows in its help pane when this entry is selected.
    ''' </summary>
    Private _mnu_Help_QuickStartGuide_IndividualDisplay As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Individualanzeige''
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Individualanzeige'' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_QuickStartGuide_IndividualDisplay() As Menu
        Get
            Return _mnu_Help_QuickStartGuide_IndividualDisplay
        End Get
        Set(ByVal value As Menu)
            _mnu_Help_QuickStartGuide_IndividualDisplay = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the master-record-transfer guide caption in a field of its own, separate from
    ''' _mnu_Help_QuickStartGuide_IndividualDisplay, so the two entries can carry different
    ''' captions.
    ''' </summary>
    Private _mnu_Help_QuickStartGuide_MasterRecordTransfer As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Individualanzeige''
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Individualanzeige'' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_QuickStartGuide_MasterRecordTransfer() As Menu
        Get
            Return _mnu_Help_QuickStartGuide_MasterRecordTransfer
        End Get
        Set(ByVal value As Menu)
            _mnu_Help_QuickStartGuide_MasterRecordTransfer = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the explainer-videos parent entry; the VoIP entry below keeps its own field, so
    ''' setting the parent caption does not change the child caption.
    ''' </summary>
    Private _mnu_Help_ExplainerVideos As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Erklärvideos'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Erklärvideos' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_ExplainerVideos() As Menu
        Get
            Return _mnu_Help_ExplainerVideos
        End Get
        Set(ByVal value As Menu)
            _mnu_Help_ExplainerVideos = value
        End Set
    End Property


    ''' <summary>
    ''' Holds the VoIP explainer-video caption; the type is Menu, matching the other help entries,
    ''' so callers assign a Menu here and not a plain String as for the export and calendar
    ''' captions.
    ''' </summary>
    Private _mnu_Help_ExplainerVideos_VoIP As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Info/Service - Erklärvideos - Erklärvideo für VoIP-Einrichtung'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Erklärvideos - Erklärvideo für VoIP-Einrichtung' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Help_ExplainerVideos_VoIP() As Menu
        Get
            Return _mnu_Help_ExplainerVideos_VoIP
        End Get
        Set(ByVal value As Menu)
            _mnu_Help_ExplainerVideos_VoIP = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the main menu's exit entry; its attribute is written with the full
    ''' DesignerSerializationVisibilityAttribute name, which Visual Basic resolves to the same
    ''' attribute as the short form used above.
    ''' </summary>
    Private _mnu_End As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Beenden'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Beenden' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_End() As Menu
        Get
            ' Returns the exit caption exactly as last stored; reading it has no side effects.
            Return _mnu_End
        End Get
        Set(ByVal value As Menu)
            ' Replaces the exit caption in full; nothing else in the class observes or reacts to
            ' the change.
            _mnu_End = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the export-format parent entry, stored as a plain String rather than a Menu, so
    ''' it carries text only; the format entries that follow are Strings as well.
    ''' </summary>
    Private _mnu_Export As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export() As String
        Get
            ' Returns the export parent caption; being a String, the value holds no sub-entries,
            ' which live in their own properties below.
            Return _mnu_Export
        End Get
        Set(ByVal value As String)
            _mnu_Export = value
        End Set
    End Property

#Region "Formate Exports"
    ''' <summary>
    ''' Preview caption; the surrounding #Region only folds the editor view and has no effect on
    ''' compiled code or on grid grouping, which comes from the Category attribute alone.
    ''' </summary>
    Private _mnu_Export_Preview As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Vorschau'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Vorschau' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_Preview() As String
        Get
            Return _mnu_Export_Preview
        End Get
        Set(ByVal value As String)
            _mnu_Export_Preview = value
        End Set
    End Property

    ''' <summary>
    ''' PDF caption; because .NET Strings are immutable, the text stored here cannot be changed
    ''' through the caller's variable, and reassigning that variable later does not touch this
    ''' field.
    ''' </summary>
    Private _mnu_Export_PDF As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Adobe PDF Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Adobe PDF Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_PDF() As String
        Get
            Return _mnu_Export_PDF
        End Get
        Set(ByVal value As String)
            _mnu_Export_PDF = value
        End Set
    End Property

    ''' <summary>
    ''' XHTML/CSS caption, the first of several HTML-related captions; each variant has its own
    ''' field, so every one must be set separately to change all HTML labels.
    ''' </summary>
    Private _mnu_Export_XHTML As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - XHTML/CSS Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - XHTML/CSS Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_XHTML() As String
        Get
            Return _mnu_Export_XHTML
        End Get
        Set(ByVal value As String)
            _mnu_Export_XHTML = value
        End Set
    End Property

    ''' <summary>
    ''' Multi-Mime HTML caption; the setter takes the value unchanged, so leading or trailing spaces
    ''' and Nothing reach the consumer exactly as given.
    ''' </summary>
    Private _mnu_Export_MultiMimeHTML As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Multi-Mime HTML Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Multi-Mime HTML Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_MultiMimeHTML() As String
        Get
            Return _mnu_Export_MultiMimeHTML
        End Get
        Set(ByVal value As String)
            _mnu_Export_MultiMimeHTML = value
        End Set
    End Property

    ''' <summary>
    ''' Excel caption; the property is Overridable, so a derived class can return a fixed caption by
    ''' overriding the getter without ever writing this field.
    ''' </summary>
    Private _mnu_Export_XLS As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Microsoft Excel Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Microsoft Excel Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_XLS() As String
        Get
            Return _mnu_Export_XLS
        End Get
        Set(ByVal value As String)
            _mnu_Export_XLS = value
        End Set
    End Property

    ''' <summary>
    ''' Word caption; reading it changes no state, so it can be read repeatedly, for example every
    ''' time a menu is rebuilt, with the same result until the next assignment.
    ''' </summary>
    Private _mnu_Export_DOC As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Microsoft Word Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Microsoft Word Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_DOC() As String
        Get
            Return _mnu_Export_DOC
        End Get
        Set(ByVal value As String)
            _mnu_Export_DOC = value
        End Set
    End Property

    ''' <summary>
    ''' RTF caption; the menu hierarchy named in the attribute text exists only as text, not as any
    ''' link between this field and the export parent caption.
    ''' </summary>
    Private _mnu_Export_RTF As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Rich Text Format (RTF)'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Rich Text Format (RTF)' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_RTF() As String
        Get
            Return _mnu_Export_RTF
        End Get
        Set(ByVal value As String)
            _mnu_Export_RTF = value
        End Set
    End Property

    ''' <summary>
    ''' XPS caption; the Description text shown in a property grid is a compile-time constant in the
    ''' attribute and does not change with the value stored here.
    ''' </summary>
    Private _mnu_Export_XPS As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Microsort XPS Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Microsort XPS Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_XPS() As String
        Get
            Return _mnu_Export_XPS
        End Get
        Set(ByVal value As String)
            _mnu_Export_XPS = value
        End Set
    End Property

    ''' <summary>
    ''' Multi-page TIFF caption, kept apart from the single-page TIFF caption that follows so each
    ''' entry can be worded on its own.
    ''' </summary>
    Private _mnu_Export_MultiTIFF As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Multi-TIFF-Grafik'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Multi-TIFF-Grafik' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_MultiTIFF() As String
        Get
            Return _mnu_Export_MultiTIFF
        End Get
        Set(ByVal value As String)
            _mnu_Export_MultiTIFF = value
        End Set
    End Property

    ''' <summary>
    ''' TIFF caption; the getter returns the field's current content, so after setting it to "TIFF"
    ''' and then to Nothing, a read returns Nothing, not the earlier text.
    ''' </summary>
    Private _mnu_Export_TIFF As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - TIFF-Grafik'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - TIFF-Grafik' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_TIFF() As String
        Get
            Return _mnu_Export_TIFF
        End Get
        Set(ByVal value As String)
            _mnu_Export_TIFF = value
        End Set
    End Property

    ''' <summary>
    ''' PNG caption, one of the image-format captions; each format has its own field and setter, so
    ''' changing one image label leaves the others as they were.
    ''' </summary>
    Private _mnu_Export_PNG As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - PNG-Grafik'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - PNG-Grafik' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_PNG() As String
        Get
            Return _mnu_Export_PNG
        End Get
        Set(ByVal value As String)
            _mnu_Export_PNG = value
        End Set
    End Property

    ''' <summary>
    ''' JPEG caption; a write here is a single reference assignment with no locking, so concurrent
    ''' writes from several threads leave whichever value was stored last.
    ''' </summary>
    Private _mnu_Export_JPEG As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - JPEG-Grafik'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - JPEG-Grafik' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_JPEG() As String
        Get
            Return _mnu_Export_JPEG
        End Get
        Set(ByVal value As String)
            _mnu_Export_JPEG = value
        End Set
    End Property

    ''' <summary>
    ''' BMP caption; DesignerSerializationVisibility.Content on the property tells a designer code
    ''' serializer to write the value's contents instead of the value as a whole.
    ''' </summary>
    Private _mnu_Export_BMP As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Bitmap-Grafik (BMP)'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Bitmap-Grafik (BMP)' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_BMP() As String
        Get
            Return _mnu_Export_BMP
        End Get
        Set(ByVal value As String)
            _mnu_Export_BMP = value
        End Set
    End Property

    ''' <summary>
    ''' EMF caption; as with the other String captions, the declaration itself gives no initial
    ''' text, so the field reads as Nothing until a value is assigned.
    ''' </summary>
    Private _mnu_Export_EMF As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Metafile-Grafik (EMF)'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Metafile-Grafik (EMF)' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_EMF() As String
        Get
            Return _mnu_Export_EMF
        End Get
        Set(ByVal value As String)
            _mnu_Export_EMF = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the generic file export entry; like its sibling formats it stores only text,
    ''' with no extension or file filter attached to it.
    ''' </summary>
    Private _mnu_Export_Dat As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Datei'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Datei' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_Dat() As String
        Get
            Return _mnu_Export_Dat
        End Get
        Set(ByVal value As String)
            _mnu_Export_Dat = value
        End Set
    End Property

    ''' <summary>
    ''' HTML caption, separate from the XHTML/CSS, Multi-Mime and jQuery Mobile variants, each of
    ''' which stores its own text.
    ''' </summary>
    Private _mnu_Export_HTML As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - HTML Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - HTML Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_HTML() As String
        Get
            Return _mnu_Export_HTML
        End Get
        Set(ByVal value As String)
            _mnu_Export_HTML = value
        End Set
    End Property

    ''' <summary>
    ''' jQuery Mobile HTML caption; assigning the same text twice simply stores it again, since
    ''' nothing tracks whether the value actually changed.
    ''' </summary>
    Private _mnu_Export_HTMLMobile As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - HTML jQuery Mobile Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - HTML jQuery Mobile Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_HTMLMobile() As String
        Get
            Return _mnu_Export_HTMLMobile
        End Get
        Set(ByVal value As String)
            _mnu_Export_HTMLMobile = value
        End Set
    End Property

    ''' <summary>
    ''' Dot-matrix printer (TTY) caption; stored and returned as plain text like the other format
    ''' entries.
    ''' </summary>
    Private _mnu_Export_TTY As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Nadeldrucker (TTY)'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Nadeldrucker (TTY)' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_TTY() As String
        Get
            Return _mnu_Export_TTY
        End Get
        Set(ByVal value As String)
            _mnu_Export_TTY = value
        End Set
    End Property

    ''' <summary>
    ''' Text-format caption; the getter does no trimming or lookup, so the text returned is exactly
    ''' what was last assigned.
    ''' </summary>
    Private _mnu_Export_TXT As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - Text Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - Text Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_TXT() As String
        Get
            Return _mnu_Export_TXT
        End Get
        Set(ByVal value As String)
            _mnu_Export_TXT = value
        End Set
    End Property

    ''' <summary>
    ''' XML caption, the last entry of the export-format group; the region that closes after it only
    ''' organizes the editor outline.
    ''' </summary>
    Private _mnu_Export_XML As String
    ''' <summary>
    ''' Global_Menu Menü 'Export - Format - XML Format'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Export - Format - XML Format' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Export_XML() As String
        Get
            Return _mnu_Export_XML
        End Get
        Set(ByVal value As String)
            _mnu_Export_XML = value
        End Set
    End Property

#End Region

#Region "EDIFACT-Exporte"

    ''' <summary>
    ''' INVOIC invoice export caption, typed as Menu like the help entries rather than String like
    ''' the format captions above, so callers must supply a Menu value.
    ''' </summary>
    Private _mnu_Interface_EDI_Export_Bill As Menu
    ''' <summary>
    ''' Global_Menu Menü 'EDIFACT - Export - Rechnung (INVOIC)'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'EDIFACT - Export - Rechnung (INVOIC)' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Interface_EDI_Export_Bill() As Menu
        Get
            ' Returns the INVOIC caption as stored, or the Menu type's default value if nothing
            ' has been assigned yet.
            Return _mnu_Interface_EDI_Export_Bill
        End Get
        Set(ByVal value As Menu)
            ' Stores the INVOIC caption; as with the other setters here, nothing is validated and
            ' no event is raised.
            _mnu_Interface_EDI_Export_Bill = value
        End Set
    End Property

    ''' <summary>
    ''' DESADV delivery-note export caption; with Content serialization, a designer writes the Menu
    ''' value's own properties rather than an assignment of the whole object.
    ''' </summary>
    Private _mnu_Interface_EDI_Export_Delivery As Menu
    ''' <summary>
    ''' Global_Menu Menü 'EDIFACT - Export - Lieferschein (DESADV)'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'EDIFACT - Export - Lieferschein (DESADV)' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Interface_EDI_Export_Delivery() As Menu
        Get
            Return _mnu_Interface_EDI_Export_Delivery
        End Get
        Set(ByVal value As Menu)
            _mnu_Interface_EDI_Export_Delivery = value
        End Set
    End Property

    ''' <summary>
    ''' Order-confirmation export caption; like each Menu field it holds its type's default value
    ''' until assigned.
    ''' </summary>
    Private _mnu_Interface_EDI_Export_OrderAcceptance As Menu
    ''' <summary>
    ''' Global_Menu Menü 'EDIFACT - Export - Auftragsbestätigung'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'EDIFACT - Export - Auftragsbestätigung' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Interface_EDI_Export_OrderAcceptance() As Menu
        Get
            Return _mnu_Interface_EDI_Export_OrderAcceptance
        End Get
        Set(ByVal value As Menu)
            _mnu_Interface_EDI_Export_OrderAcceptance = value
        End Set
    End Property

    ''' <summary>
    ''' Release entry of the EDIFACT export menu; its field and accessors are independent of the
    ''' three EDIFACT document captions above it.
    ''' </summary>
    Private _mnu_Interface_EDI_Export_Release As Menu
    ''' <summary>
    ''' Global_Menu Menü 'EDIFACT - Export - Freigeben'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'EDIFACT - Export - Freigeben' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Interface_EDI_Export_Release() As Menu
        Get
            Return _mnu_Interface_EDI_Export_Release
        End Get
        Set(ByVal value As Menu)
            _mnu_Interface_EDI_Export_Release = value
        End Set
    End Property

    ''' <summary>
    ''' XRechnung export caption; its attribute uses the short DesignerSerializationVisibility form,
    ''' unlike the EDIFACT entries beside it, which compiles to the same attribute.
    ''' </summary>
    Private _mnu_Interface_XRechnung_Export As Menu
    ''' <summary>
    ''' Global_Menu Menü 'XRechnung - Export - '
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'XRechnung - Export - ' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Interface_XRechnung_Export() As Menu
        Get
            Return _mnu_Interface_XRechnung_Export
        End Get
        Set(ByVal value As Menu)
            _mnu_Interface_XRechnung_Export = value
        End Set
    End Property

#End Region

#Region "Calendar"

    ''' <summary>
    ''' Calendar display caption, stored as a String; the calendar captions form their own region
    ''' but share the Global_Menu category, so a property grid lists them alongside the export and
    ''' help entries.
    ''' </summary>
    Private _mnu_Calendar As String
    ''' <summary>
    ''' Global_Menu Menü 'Kalender - Anzeige'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Kalender - Anzeige' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Calendar() As String
        Get
            Return _mnu_Calendar
        End Get
        Set(ByVal value As String)
            _mnu_Calendar = value
        End Set
    End Property

    ''' <summary>
    ''' Appointments caption; reading and writing go straight to this field with no conversion or
    ''' formatting.
    ''' </summary>
    Private _mnu_Calendar_Meeting As String
    ''' <summary>
    ''' Global_Menu Menü 'Kalender - Termine'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Kalender - Termine' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Calendar_Meeting() As String
        Get
            Return _mnu_Calendar_Meeting
        End Get
        Set(ByVal value As String)
            _mnu_Calendar_Meeting = value
        End Set
    End Property

    ''' <summary>
    ''' Holiday-request caption, kept separate from the confirmation caption below, so the request
    ''' and confirmation entries can show different text.
    ''' </summary>
    Private _mnu_Calendar_HolidayRequest As String
    ''' <summary>
    ''' Global_Menu Menü 'Kalender - Urlaubsantrag'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Kalender - Urlaubsantrag' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Calendar_HolidayRequest() As String
        Get
            Return _mnu_Calendar_HolidayRequest
        End Get
        Set(ByVal value As String)
            _mnu_Calendar_HolidayRequest = value
        End Set
    End Property

    ''' <summary>
    ''' Holiday-confirmation caption; the setter stores Nothing as readily as text, so a cleared
    ''' caption reads back as Nothing.
    ''' </summary>
    Private _mnu_Calendar_HolidayConfirm As String
    ''' <summary>
    ''' Global_Menu Menü 'Kalender - Urlaubsbestätigung'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Kalender - Urlaubsbestätigung' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Calendar_HolidayConfirm() As String
        Get
            Return _mnu_Calendar_HolidayConfirm
        End Get
        Set(ByVal value As String)
            _mnu_Calendar_HolidayConfirm = value
        End Set
    End Property

    ''' <summary>
    ''' Sick-days caption, the last of the calendar group; no default text is defined here, so a
    ''' caller that never assigns it reads Nothing.
    ''' </summary>
    Private _mnu_Calendar_IllEntry As String
    ''' <summary>
    ''' Global_Menu Menü 'Kalender - Krankentage'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Kalender - Krankentage' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Calendar_IllEntry() As String
        Get
            Return _mnu_Calendar_IllEntry
        End Get
        Set(ByVal value As String)
            _mnu_Calendar_IllEntry = value
        End Set
    End Property

#End Region

#Region "KanBan"

    ''' <summary>
    ''' This property has no Implements clause, and Visual Basic binds interface members only
    ''' through such clauses, so it does not by itself satisfy any member of
    ''' iLanguage_KanBan, even one with the same name.
    ''' </summary>
    Private _mnu_KanBan As String
    ''' <summary>
    ''' Global_Menu Menü 'KanBan - Anzeige'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'KanBan - Anzeige' an."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_KanBan() As String
        Get
            ' Returns the stored String directly; it is Nothing until some caller assigns a
            ' caption, because the field declaration has no initializer.
            Return _mnu_KanBan
        End Get
        Set(ByVal value As String)
            ' Stores the KanBan caption; since the property is Overridable, an override in a
            ' derived class takes effect even for calls made through a LanguageOptions variable,
            ' because dispatch follows the runtime type.
            _mnu_KanBan = value
        End Set
    End Property

#End Region

#Region "Mail"

#Region "Protokoll"
    ''' <summary>
    ''' Mail protocol parent caption; the six protocol sub-entries below (invoicing, dunning,
    ''' holiday, newsletter, customer portal, shop) each keep their own Menu field, so this parent
    ''' holds only its own caption.
    ''' </summary>
    Private _mnu_Mail_Protocol As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Mail - Protokoll'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Mail_Protocol() As Menu
        Get
            Return _mnu_Mail_Protocol
        End Get
        Set(ByVal value As Menu)
            _mnu_Mail_Protocol = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the invoice and credit-note mailing protocol; it is set and read without side
    ''' effects on any other caption.
    ''' </summary>
    Private _mnu_Mail_Protocol_Invoicing As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Mail - Protokoll - Rechnungs- und Gutschriftversand'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Rechnungs- und Gutschriftversand' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Mail_Protocol_Invoicing() As Menu
        Get
            Return _mnu_Mail_Protocol_Invoicing
        End Get
        Set(ByVal value As Menu)
            _mnu_Mail_Protocol_Invoicing = value
        End Set
    End Property

    ''' <summary>
    ''' Dunning-run protocol caption; a Menu value assigned here is returned by the getter exactly
    ''' as this class stored it.
    ''' </summary>
    Private _mnu_Mail_Protocol_Dunning As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Mail - Protokoll - Mahnlauf'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Mahnlauf' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Mail_Protocol_Dunning() As Menu
        Get
            Return _mnu_Mail_Protocol_Dunning
        End Get
        Set(ByVal value As Menu)
            _mnu_Mail_Protocol_Dunning = value
        End Set
    End Property

    ''' <summary>
    ''' Holiday mail protocol caption, distinct from the calendar holiday captions, which are
    ''' Strings held in fields of their own.
    ''' </summary>
    Private _mnu_Mail_Protocol_Holiday As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Mail - Protokoll - Urlaub'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Urlaub' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Mail_Protocol_Holiday() As Menu
        Get
            Return _mnu_Mail_Protocol_Holiday
        End Get
        Set(ByVal value As Menu)
            _mnu_Mail_Protocol_Holiday = value
        End Set
    End Property

    ''' <summary>
    ''' Newsletter mail protocol caption, separate from the newsletter quick-start guide caption, so
    ''' the two menus can be labelled differently.
    ''' </summary>
    Private _mnu_Mail_Protocol_Newsletter As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Mail - Protokoll - Newsletter'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Newsletter' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Mail_Protocol_Newsletter() As Menu
        Get
            Return _mnu_Mail_Protocol_Newsletter
        End Get
        Set(ByVal value As Menu)
            _mnu_Mail_Protocol_Newsletter = value
        End Set
    End Property

    ''' <summary>
    ''' Customer-portal mail protocol caption; it is Overridable like the rest, so a derived class
    ''' can compute the caption instead of reading this field.
    ''' </summary>
    Private _mnu_Mail_Protocol_CustomerPortal As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Mail - Protokoll - Kundenportal'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Kundenportal' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Mail_Protocol_CustomerPortal() As Menu
        Get
            Return _mnu_Mail_Protocol_CustomerPortal
        End Get
        Set(ByVal value As Menu)
            _mnu_Mail_Protocol_CustomerPortal = value
        End Set
    End Property

    ''' <summary>
    ''' Shop mail protocol caption, the last property in this class part; the nested Protokoll, Mail
    ''' and Global_Menu regions that close after it affect only the editor outline.
    ''' </summary>
    Private _mnu_Mail_Protocol_Shop As Menu
    ''' <summary>
    ''' Global_Menu Menü 'Hauptmenü - Mail - Protokoll - Shop'
    ''' </summary>
    <ComponentModel.Category("Global_Menu"), ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Shop' an."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property mnu_Mail_Protocol_Shop() As Menu
        Get
            Return _mnu_Mail_Protocol_Shop
        End Get
        Set(ByVal value As Menu)
            _mnu_Mail_Protocol_Shop = value
        End Set
    End Property
#End Region

#End Region

#End Region
End Class
