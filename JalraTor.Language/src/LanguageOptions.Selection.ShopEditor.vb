' Holds the localized captions, column headers and message texts for the search list, the
' selection dialog and the shop start page editor as plain get/set properties of the partial
' LanguageOptions class. Each property only reads or writes its own backing field, with no
' validation, defaulting or change notification, so whatever is assigned, including Nothing or an
' empty string, is exactly what callers read back. The System.ComponentModel attributes shape how
' a property grid and the designer handle the members: Category picks the group, Description
' supplies the help text and DesignerSerializationVisibility controls persistence. No call order
' is needed between any of these members.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Structure"

#Region "Search"

    ''' <summary>
    ''' Column header text for the agent column of the customer agent info list in the search area.
    ''' Content visibility asks the designer serializer to write out the contents of the value
    ''' rather than treat it as one opaque reference.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Kunden-Vertreterinfo - Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_CustomerAgentInfo_Agent As String

        Get
            Return _lsv_clm_Search_CustomerAgentInfo_Agent
        End Get
        Set(ByVal value As String)
            ' The value is stored exactly as given, and Nothing is not turned into an empty string
            ' here, so code that builds a column header from it has to handle Nothing itself.
            _lsv_clm_Search_CustomerAgentInfo_Agent = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the customer number column of the same agent info list. The Category string is
    ''' matched by exact text, so any change to its spelling or case would move the property into a
    ''' separate group in a property grid.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Kunden-Vertreterinfo - Kundennummer des Vertreteren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_CustomerAgentInfo_CustomerNumber As String
        Get
            Return _lsv_clm_Search_CustomerAgentInfo_CustomerNumber
        End Get

        Set(ByVal value As String)
            _lsv_clm_Search_CustomerAgentInfo_CustomerNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Header for the association column of the customer association info list in the search area,
    ''' the counterpart of the agent column above.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Kunden-Verbandinfo - Verband' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_CustomerAssociationInfo_Association As String
        Get
            Return _lsv_clm_Search_CustomerAssociationInfo_Association
        End Get

        Set(ByVal value As String)
            _lsv_clm_Search_CustomerAssociationInfo_Association = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the customer number column of the association info list. Like every property in
    ''' this class it is Overridable, so a derived class can replace the getter or the setter.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Kunden-Verbandinfo - Kundennummer des Verbanden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_CustomerAssociationInfo_CustomerNumber As String

        Get
            Return _lsv_clm_Search_CustomerAssociationInfo_CustomerNumber
        End Get

        Set(ByVal value As String)
            _lsv_clm_Search_CustomerAssociationInfo_CustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for deleting article data in the search area. It uses the backing field
    ''' Message_SearchDelete_Private instead of the underscore-prefixed naming of its neighbours, so
    ''' a search for the usual field pattern will not find it. It has no
    ''' DesignerSerializationVisibility attribute, so the designer applies the default Visible
    ''' setting to it.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Nachricht für das Löschen von ArtikelDaten ein.")>
    Public Overridable Property Message_SearchDelete As String

        Get
            Return Message_SearchDelete_Private
        End Get

        Set(ByVal value As String)
            Message_SearchDelete_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for copying all results in the search area, backed by
    ''' Message_SearchAllCopy_Private. Its Description is the same text as Message_SearchDelete, so
    ''' in a property grid the two can only be told apart by their names.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Nachricht für das Löschen von ArtikelDaten ein.")>
    Public Overridable Property Message_SearchAllCopy As String

        Get
            Return Message_SearchAllCopy_Private
        End Get

        Set(ByVal value As String)
            Message_SearchAllCopy_Private = value
        End Set
    End Property
#End Region

#Region "Selection"
    ''' <summary>
    ''' Caption of the selection button. It is typed TextType like the shop editor buttons, while
    ''' the selection labels and the text box use Text, so callers cannot assume one type across the
    ''' whole category.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Selektion' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Selection As TextType
        Get
            Return _btn_Selection
        End Get
        Set(ByVal value As TextType)
            ' Only the field reference changes here; the setter does nothing to any control that
            ' already shows the old caption.
            _btn_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Main headline label of the selection dialog. The three headline variants that follow are
    ''' separate fields, so setting this one leaves them unchanged.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_Headline As Text
        Get
            Return _lbl_Selection_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Headline for the register listing. This property and the Search and Selection variants below
    ''' carry the same Description text, so in a property grid only the name suffix tells them
    ''' apart.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_Headline_Register As Text
        Get
            Return _lbl_Selection_Headline_Register
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Headline variant for the search listing. It has the same type and attributes as its two
    ''' siblings and can be set independently of them.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_Headline_Search As Text
        Get
            Return _lbl_Selection_Headline_Search
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Headline variant for the selection listing, the last of the three headline properties that
    ''' share one Description.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_Headline_Selection As Text
        Get
            Return _lbl_Selection_Headline_Selection
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_Headline_Selection = value
        End Set
    End Property


    ''' <summary>
    ''' Label caption for the matchcode field. The matchcode also has a text box caption and a list
    ''' view column header further down; all three are independent values, so a translation has to
    ''' update each one.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_Matchcode As Text
        Get
            Return _lbl_Selection_Matchcode
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the customer-active option. Each of the active options from here on has a Text
    ''' label in this block and a String column header in the list view block below.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Kunde-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_CustomerActive As Text
        Get
            Return _lbl_Selection_CustomerActive
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_CustomerActive = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the distributor-active option. Its matching column header is
    ''' lsv_clm_Selection_DistributorActive.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Lieferant-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_DistributorActive As Text
        Get
            Return _lbl_Selection_DistributorActive
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_DistributorActive = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the agent-active option. Its matching column header is
    ''' lsv_clm_Selection_AgentActive.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Vertreter-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_AgentActive As Text
        Get
            Return _lbl_Selection_AgentActive
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_AgentActive = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the association-active option. Its matching column header is
    ''' lsv_clm_Selection_AssociationActive.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Verband-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_AssociationActive As Text
        Get
            Return _lbl_Selection_AssociationActive
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_AssociationActive = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the user-active option, described as the employee-active entry. Its matching
    ''' column header is lsv_clm_Selection_UserActive.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Mitarbeiter-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_UserActive As Text
        Get
            Return _lbl_Selection_UserActive
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_UserActive = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the producer-active option. Its matching column header is
    ''' lsv_clm_Selection_ProducerActive.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Hersteller-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_ProducerActive As Text
        Get
            Return _lbl_Selection_ProducerActive
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_ProducerActive = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the object-active option. Its matching column header is
    ''' lsv_clm_Selection_ObjectActive.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Objekt-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_ObjectActive As Text
        Get
            Return _lbl_Selection_ObjectActive
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_ObjectActive = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the article-active option, the last of the eight active labels in this block.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Artikel-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection_ArticleActive As Text
        Get
            Return _lbl_Selection_ArticleActive
        End Get
        Set(ByVal value As Text)
            _lbl_Selection_ArticleActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the matchcode text box. It is typed Text like the labels, unlike the String
    ''' column header for the same field.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Selektion - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Selection_Matchcode As Text
        Get
            Return _txt_Selection_Matchcode
        End Get
        Set(ByVal value As Text)
            _txt_Selection_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the selection list view itself. It is typed Text, while the column headers of
    ''' the same list view are plain String properties.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Selektion - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Selection As Text
        Get
            Return _lsv_Selection
        End Get
        Set(ByVal value As Text)
            _lsv_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the matchcode column of the selection list. As a String it holds only the
    ''' text, with none of the extra members a Text value may carry.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Selection_Matchcode As String
        Get
            Return _lsv_clm_Selection_Matchcode
        End Get
        Set(ByVal value As String)
            _lsv_clm_Selection_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the customer-active column. It pairs with lbl_Selection_CustomerActive,
    ''' but the two are stored separately and may differ.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Kunde-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Selection_CustomerActive As String
        Get
            Return _lsv_clm_Selection_CustomerActive
        End Get
        Set(ByVal value As String)
            _lsv_clm_Selection_CustomerActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the distributor-active column of the selection list.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Lieferant-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Selection_DistributorActive As String
        Get
            Return _lsv_clm_Selection_DistributorActive
        End Get
        Set(ByVal value As String)
            _lsv_clm_Selection_DistributorActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the agent-active column of the selection list.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Vertreter-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Selection_AgentActive As String
        Get
            Return _lsv_clm_Selection_AgentActive
        End Get
        Set(ByVal value As String)
            _lsv_clm_Selection_AgentActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the association-active column of the selection list.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Verband-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Selection_AssociationActive As String
        Get
            Return _lsv_clm_Selection_AssociationActive
        End Get
        Set(ByVal value As String)
            _lsv_clm_Selection_AssociationActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the user-active column of the selection list.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Mitarbeiter-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Selection_UserActive As String
        Get
            Return _lsv_clm_Selection_UserActive
        End Get
        Set(ByVal value As String)
            _lsv_clm_Selection_UserActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the producer-active column of the selection list.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Hersteller-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Selection_ProducerActive As String
        Get
            Return _lsv_clm_Selection_ProducerActive
        End Get
        Set(ByVal value As String)
            _lsv_clm_Selection_ProducerActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the object-active column of the selection list.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Objekt-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Selection_ObjectActive As String
        Get
            Return _lsv_clm_Selection_ObjectActive
        End Get
        Set(ByVal value As String)
            _lsv_clm_Selection_ObjectActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the article-active column, the last of the eight active columns.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Artikel-Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Selection_ArticleActive As String
        Get
            Return _lsv_clm_Selection_ArticleActive
        End Get
        Set(ByVal value As String)
            _lsv_clm_Selection_ArticleActive = value
        End Set
    End Property

    ''' <summary>
    ''' Confirmation text for deleting a selection. The Description is joined with &amp; and
    ''' vbNewLine; attribute arguments must be constant expressions, and because vbNewLine is a
    ''' constant the join is evaluated at compile time. The #return# marker is kept in the stored
    ''' text, since nothing in this property turns it into a line break.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Nachricht für 'Selektion - Löschen' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Selection_Delete As String
        Get
            Return _msg_Selection_Delete
        End Get
        Set(ByVal value As String)
            ' The assignment stores the raw template, so any placeholder markers stay in the
            ' string exactly as typed.
            _msg_Selection_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a record that has already been deleted. Its Description lists the #return#,
    ''' #Zeit# and #Benutzer# markers. Because the setter stores the text unchanged, these markers
    ''' reach whatever consumes the message exactly as typed, including the hash signs and letter
    ''' case.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Nachricht für 'Selektion - Bereits Gelöscht' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch, " &
                "#Zeit# - für Löschdatum und Zeit, " &
                "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Selection_Killed As String
        Get
            Return _msg_Selection_Killed
        End Get
        Set(ByVal value As String)
            _msg_Selection_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a selection record that already exists. It accepts only the #return# marker,
    ''' according to its Description.
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Nachricht für 'Selektion - Bereits Vorhanden' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Selection_DoubleRecord As String
        Get
            Return _msg_Selection_DoubleRecord
        End Get
        Set(ByVal value As String)
            _msg_Selection_DoubleRecord = value
        End Set
    End Property
#End Region

#Region "ShopEditor"

    ''' <summary>
    ''' Caption of the preview button in the shop editor, typed TextType like the other editor
    ''' buttons.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Vorschau anzeigen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ShopEditor_Preview As TextType
        Get
            Return _btn_ShopEditor_Preview
        End Get
        Set(ByVal value As TextType)
            _btn_ShopEditor_Preview = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the save button in the shop editor. This is separate from the save confirmation
    ''' and result messages further down.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Speichern' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ShopEditor_Save As TextType
        Get
            Return _btn_ShopEditor_Save
        End Get
        Set(ByVal value As TextType)
            _btn_ShopEditor_Save = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the close button in the shop editor.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schließen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ShopEditor_Close As TextType
        Get
            Return _btn_ShopEditor_Close
        End Get
        Set(ByVal value As TextType)
            _btn_ShopEditor_Close = value
        End Set
    End Property

    ''' <summary>
    ''' Headline label for the shop start page editor. It has no DesignerSerializationVisibility
    ''' attribute and uses a naming pattern different from the lbl_ prefix, unlike the selection
    ''' labels.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Shopstartseite editor' an.")>
    Public Overridable Property LabelHeadline_ShopEditor As Text
        Get
            Return _LabelHeadline_ShopEditor
        End Get
        Set(ByVal value As Text)
            _LabelHeadline_ShopEditor = value
        End Set
    End Property

    ''' <summary>
    ''' Headline of the shop design search. Its Category is ShopDesign, so a property grid shows it
    ''' in its own group and not under ShopEditor, even though it sits in this region.
    ''' </summary>
    <Category("ShopDesign")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Shop-Design - Suche nach Shop-Design' an.")>
    Public Overridable Property lbl_ShopDesign_Search_Headline As Text
        Get
            Return _lbl_ShopDesign_Search_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_ShopDesign_Search_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' List view headline for the toolbox area of the editor. The 1Normal suffix is part of the
    ''' name and also appears on the elements headline below.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Toolbox' an.")>
    Public Overridable Property ListViewHeadline_ShopEditorToolbox_1Normal As String
        Get
            Return _ListViewHeadline_ShopEditorToolbox_1Normal
        End Get
        Set(ByVal value As String)
            _ListViewHeadline_ShopEditorToolbox_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' List view headline for the elements area of the editor, the counterpart of the toolbox
    ''' headline.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Elemente' an.")>
    Public Overridable Property ListViewHeadline_ShopEditorElements_1Normal As String
        Get
            Return _ListViewHeadline_ShopEditorElements_1Normal
        End Get
        Set(ByVal value As String)
            _ListViewHeadline_ShopEditorElements_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Column header for the design column of the shop design list. Its Category is Process, so in
    ''' a property grid it is listed under that group and not under ShopEditor or ShopDesign.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Shop-Design - Design' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ShopDesign_Design As String
        Get
            Return _lsv_clm_ShopDesign_Design
        End Get
        Set(ByVal value As String)
            _lsv_clm_ShopDesign_Design = value
        End Set
    End Property

    ''' <summary>
    ''' Message box text shown after a successful save in the shop editor.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für das erfolgreiche Speichern ein.")>
    Public Overridable Property Message_ShopEditor_SaveOk As String
        Get
            Return _Message_ShopEditor_SaveOk
        End Get
        Set(ByVal value As String)
            _Message_ShopEditor_SaveOk = value
        End Set
    End Property

    ''' <summary>
    ''' Message box text for a failed save in the shop editor.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für das Fehlerhafte Speichern ein")>
    Public Overridable Property Message_ShopEditor_SaveError As String
        Get
            Return _Message_ShopEditor_SaveError
        End Get
        Set(ByVal value As String)
            _Message_ShopEditor_SaveError = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the save confirmation question. The question is split into this header and two
    ''' numbered parts held in separate properties, so rewording one part may mean adjusting the
    ''' others so that they still read as one question.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für die Frage ein, ob wirklich gespeichert werden soll(Header).")>
    Public Overridable Property Message_ShopEditor_SaveQuest_Header As String
        Get
            Return _Message_ShopEditor_SaveQuest_Header
        End Get
        Set(ByVal value As String)
            _Message_ShopEditor_SaveQuest_Header = value
        End Set
    End Property

    ''' <summary>
    ''' First text part of the save confirmation question.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für die Frage ein, ob wirklich gespeichert werden soll(1).")>
    Public Overridable Property Message_ShopEditor_SaveQuest_1 As String
        Get
            Return _Message_ShopEditor_SaveQuest_1
        End Get
        Set(ByVal value As String)
            _Message_ShopEditor_SaveQuest_1 = value
        End Set
    End Property

    ''' <summary>
    ''' Second text part of the save confirmation question.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für die Frage ein, ob wirklich gespeichert werden soll(2).")>
    Public Overridable Property Message_ShopEditor_SaveQuest_2 As String
        Get
            Return _Message_ShopEditor_SaveQuest_2
        End Get
        Set(ByVal value As String)
            _Message_ShopEditor_SaveQuest_2 = value
        End Set
    End Property

    ''' <summary>
    ''' Header of the notice that a shop's FTP settings must be checked. It follows the same
    ''' header-plus-two-parts split as the save question.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für eine Info ein, dass der FTP eines Shops überprüft werden muss.(Header)")>
    Public Overridable Property Message_ShopEditor_MissingFTP_Header As String
        Get
            Return _Message_ShopEditor_MissingFTP_Header
        End Get
        Set(ByVal value As String)
            _Message_ShopEditor_MissingFTP_Header = value
        End Set
    End Property

    ''' <summary>
    ''' First text part of the FTP notice.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für eine Info ein, dass der FTP eines Shops überprüft werden muss.(1)")>
    Public Overridable Property Message_ShopEditor_MissingFTP_1 As String
        Get
            Return _Message_ShopEditor_MissingFTP_1
        End Get
        Set(ByVal value As String)
            _Message_ShopEditor_MissingFTP_1 = value
        End Set
    End Property

    ''' <summary>
    ''' Second text part of the FTP notice.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Nachricht einer Message-Box für eine Info ein, dass der FTP eines Shops überprüft werden muss.(2)")>
    Public Overridable Property Message_ShopEditor_MissingFTP_2 As String
        Get
            Return _Message_ShopEditor_MissingFTP_2
        End Get
        Set(ByVal value As String)
            _Message_ShopEditor_MissingFTP_2 = value
        End Set
    End Property

    ''' <summary>
    ''' Display name of the text element type in the shop editor. This is one of four element type
    ''' names stored as independent String properties.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Text an.")>
    Public Overridable Property Description_ShopEditorElements_Text As String
        Get
            Return _Description_ShopEditorElements_Text
        End Get
        Set(ByVal value As String)
            _Description_ShopEditorElements_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Display name of the image element type in the shop editor.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Bild an.")>
    Public Overridable Property Description_ShopEditorElements_Image As String
        Get
            Return _Description_ShopEditorElements_Image
        End Get
        Set(ByVal value As String)
            _Description_ShopEditorElements_Image = value
        End Set
    End Property

    ''' <summary>
    ''' Display name of the default offer element type.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Angebot an.")>
    Public Overridable Property Description_ShopEditorElements_OfferDefault As String
        Get
            Return _Description_ShopEditorElements_OfferDefault
        End Get
        Set(ByVal value As String)
            _Description_ShopEditorElements_OfferDefault = value
        End Set
    End Property

    ''' <summary>
    ''' Display name of the bordered offer element type, kept separate from the default offer name
    ''' so that the two can be worded differently.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Angebot mit Umrandung an.")>
    Public Overridable Property Description_ShopEditorElements_OfferWithBorder As String
        Get
            Return _Description_ShopEditorElements_OfferWithBorder
        End Get
        Set(ByVal value As String)
            _Description_ShopEditorElements_OfferWithBorder = value
        End Set
    End Property

#End Region

#End Region

End Class
