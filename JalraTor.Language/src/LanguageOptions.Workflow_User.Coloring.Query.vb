Partial Public Class LanguageOptions

    '|| Workflow-Programm - Shop - Kundenaktivität - als Anfrage

    ''' <summary>
    ''' Bezeichnung für Radio Button 'Anfrage' in 'Shop - Kundenaktivität'
    ''' </summary>
    '''<remarks>Value: Anfrage</remarks>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow-Programm - Shop - Kundenaktivität - als Anfrage' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Shop_DocumentType_Request As New Text("Anfrage")

    ''' <summary>
    ''' Bezeichnung für Checkbox 'Nur für freigeschaltet Kunden' in Shop - Shop-Kundenart'
    ''' </summary>
    '''<remarks>Value: Nur für freigeschaltet Kunden</remarks>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Checkbox für 'Workflow-Programm - Shop - Shop-Kundenart  - Nur für freigeschaltet Kunden' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_Program_Shop_ShopCustomerType_SetFree As New Text("Nur für freigeschaltet Kunden")

    '#Tabpage Content Shop

    ''' <summary>
    ''' Bezeichnung für TabPage in 'Shop-Lieferschein'
    ''' </summary>
    '''<remarks>Value: Voreinstellung</remarks>
    <System.ComponentModel.Category("Workflow_Program_Shop"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 1 Voreinstellung' an.")>
    Public Overridable Property TabPage_WorkflowProgramShop1_1Normal As String
        Get
            ' Returns the backing field exactly as stored, with no fallback to a default caption.
            ' An empty or Nothing value reaches the caller unchanged.
            Return TabPage_WorkflowProgramShop1_1Normal_Private
        End Get
        Set(value As String)
            ' Stores any value, Nothing and the empty string included. No change event is raised,
            ' so nothing bound to this caption is refreshed by this setter alone.
            TabPage_WorkflowProgramShop1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung für TabPage in 'Shop-Barcodeartikel'
    ''' </summary>
    '''<remarks>Value: Voreinstellung</remarks>
    <System.ComponentModel.Category("Workflow_Program_Shop"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 2 Voreinstellung' an.")>
    Public Overridable Property TabPage_WorkflowProgramShop2_1Normal As String
        Get
            ' Shop tab pages 1 to 5 share the same described default but each has its own field,
            ' so changing this caption leaves the other four as they are.
            Return TabPage_WorkflowProgramShop2_1Normal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing, unlike btn_Workflow_User, whose setter keeps the old value.
            TabPage_WorkflowProgramShop2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung für TabPage in 'Shop-Warenkorb'
    ''' </summary>
    '''<remarks>Value: Voreinstellung</remarks>
    <System.ComponentModel.Category("Workflow_Program_Shop"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 3 Voreinstellung' an.")>
    Public Overridable Property TabPage_WorkflowProgramShop3_1Normal As String
        Get
            ' Has its own field like the other Shop tab pages. The number in the description is
            ' the only thing that tells them apart in the property editor.
            Return TabPage_WorkflowProgramShop3_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value unchecked and without raising a change event.
            TabPage_WorkflowProgramShop3_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung für TabPage in 'Shop-Fertigung'
    ''' </summary>
    '''<remarks>Value: Voreinstellung</remarks>
    <System.ComponentModel.Category("Workflow_Program_Shop"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 4 Voreinstellung' an.")>
    Public Overridable Property TabPage_WorkflowProgramShop4_1Normal As String
        Get
            ' Reads its own field; the other Shop tab captions are not consulted.
            Return TabPage_WorkflowProgramShop4_1Normal_Private
        End Get
        Set(value As String)
            ' Nothing and the empty string are stored as given.
            TabPage_WorkflowProgramShop4_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung für TabPage in 'Shop-Kundenaktivität'
    ''' </summary>
    '''<remarks>Value: Voreinstellung</remarks>
    <System.ComponentModel.Category("Workflow_Program_Shop"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 5 Voreinstellung' an.")>
    Public Overridable Property TabPage_WorkflowProgramShop5_1Normal As String
        Get
            ' Category "Workflow_Program_Shop" groups these tab captions apart from the Shop radio
            ' button and checkbox above, which are filed under "Article_Inventory".
            Return TabPage_WorkflowProgramShop5_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as given. There is no null guard here, unlike the TextType setter
            ' further down.
            TabPage_WorkflowProgramShop5_1Normal_Private = value
        End Set
    End Property

    '|| Workflow - Mitarbeiter

    ''' <summary>
    ''' Bezeichnung für das Label und ToolTipp in 'Workflow - Mitarbeiter'
    ''' </summary>
    '''<remarks>Value: Mitarbeiter-Workflow</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Workflow - Mitarbeiter' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Workflow_User As TextType
        Get
            ' Returns the same TextType instance each time. Because the property is marked
            ' DesignerSerializationVisibility.Content, the designer writes out the members of this
            ' object rather than swapping in a new reference.
            Return _btn_Workflow_User
        End Get
        Set(value As TextType)
            ' A Nothing value is ignored, so neither the property grid nor a deserializer can
            ' leave this property empty. The previous TextType, with its German defaults,
            ' stays in place. The String properties in this class have no such guard and accept
            ' Nothing.
            If value IsNot Nothing Then _btn_Workflow_User = value
        End Set
    End Property
    ''' <summary>
    ''' The Normal caption holds the German default and its tooltip. The tooltip is
    ''' stored separately from LabelHeadline_WorkflowUser_3ToolTipNormal, so editing one leaves the
    ''' other unchanged.
    ''' </summary>
    Private _btn_Workflow_User As New TextType With {.Normal = New Text("Mitarbeiter-Workflow", "Hier stellen Sie die Profil-Teilnahme ein.")}

    '|| Mitarbeiter-Workflow"

    ''' <summary>
    ''' Bezeichnung des Überschrift Labels-Feldes in 'Workflow - Mitarbeiter'
    ''' </summary>
    '''<remarks>Value: Mitarbeiter-Workflow</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Mitarbeiter-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowUser_1Normal As String
        Get
            ' This heading text is stored apart from the caption inside _btn_Workflow_User, so an
            ' edit here does not change the button caption.
            Return LabelHeadline_WorkflowUser_1Normal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing; the getter then returns Nothing, because there is no fallback.
            LabelHeadline_WorkflowUser_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung ToolTip des Überschrift Labels-Feldes in 'Workflow - Mitarbeiter'
    ''' </summary>
    '''<remarks>Value: Hier stellen Sie die Profil-Teilnahme ein.</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Mitarbeiter-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowUser_3ToolTipNormal As String
        Get
            ' Stored separately from the tooltip held in _btn_Workflow_User, even though both
            ' describe the same profile setting. Change both when the wording is meant to match.
            Return LabelHeadline_WorkflowUser_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the tooltip unchecked, empty string included.
            LabelHeadline_WorkflowUser_3ToolTipNormal_Private = value
        End Set
    End Property

    '|| Angelegte Mitarbeiter-Workflow"

    ''' <summary>
    ''' Überschrift Workflow angelegte Mitarbeiter
    ''' </summary>
    '''<remarks>Value: Angelegte Mitarbeiter-Workflow</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Mitarbeiter-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowUserRegister_1Normal As String
        Get
            ' The heading for the registered staff list has its own field, independent of
            ' LabelHeadline_WorkflowUser_1Normal.
            Return LabelHeadline_WorkflowUserRegister_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as given and raises no change event.
            LabelHeadline_WorkflowUserRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Überschrift Workflow angelegte Mitarbeiter
    ''' </summary>
    '''<remarks>Value: Hier stellen Sie die Profil-Teilnahme ein.</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Mitarbeiter-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowUserRegister_3ToolTipNormal As String
        Get
            ' Its documented text matches LabelHeadline_WorkflowUser_3ToolTipNormal, but the two
            ' fields are independent. Setting one does not update the other.
            Return LabelHeadline_WorkflowUserRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing and the empty string without a check.
            LabelHeadline_WorkflowUserRegister_3ToolTipNormal_Private = value
        End Set
    End Property
#Region "Label Direct Text"
    '|| Mitarbeiter-Matchcode"

    ''' <summary>
    ''' Bezeichnung des Label-Feldes in 'Workflow - Mitarbeiter'
    ''' </summary>
    '''<remarks>Value: Mitarbeiter-Matchcode</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Mitarbeiter-Matchcode' ein.")>
    Public Overridable Property Label_UserMatchcode_1Normal As String
        Get
            ' Label text and tooltip for the matchcode are kept in two fields, so renaming the
            ' label leaves the tooltip wording alone.
            Return Label_UserMatchcode_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value unchecked.
            Label_UserMatchcode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung ToolTipp zum Mitarbeiter-Matchcode
    ''' </summary>
    '''<remarks>Value: Hier legen Sie den Mitarbeiter-Matchcode an.</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Mitarbeiter-Matchcode' ein.")>
    Public Overridable Property Label_UserMatchcode_3ToolTipNormal As String
        Get
            ' Returns the tooltip field as stored, with no default applied here.
            Return Label_UserMatchcode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing; the getter will then return Nothing.
            Label_UserMatchcode_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Query Mode Label"
    '|| Abfrage-Bestätigung"

    ''' <summary>
    ''' Direkt Text-Bezeichnung eines LabelsText, für die Workflow Benutzer Abfrage-Bestätigung
    ''' </summary>
    '''<remarks>Value: Abfrage-Bestätigung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Bestätigung' ein.")>
    Public Overridable Property Label_WorkflowUserQuery_1Normal As String
        Get
            ' Each confirmation option below keeps its label text and its tooltip in two separate
            ' fields.
            Return Label_WorkflowUserQuery_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the label text as given, without a null check or change event.
            Label_WorkflowUserQuery_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung ToolTipp zum Workflow Abfrage Bestätigung
    ''' </summary>
    '''<remarks>Value: Hier bestimmen Sie durch das Markieren dieser Checkbox die Abfrage-Bestätigungsfenster'</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Bestätigung' ein.")>
    Public Overridable Property Label_WorkflowUserQuery_3ToolTipNormal As String
        Get
            ' The tooltip text refers to a checkbox, but this property only stores text; it
            ' carries no checked state.
            Return Label_WorkflowUserQuery_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing and the empty string.
            Label_WorkflowUserQuery_3ToolTipNormal_Private = value
        End Set
    End Property

    '|| Abfrage-Bestätigung bei Programm Ende"

    ''' <summary>
    ''' Direkt Text-Bezeichnung eines LabelsText, für die Workflow Benutzer Abfrage-Bestätigung bei Programm Ende
    ''' </summary>
    '''<remarks>Value: Abfrage-Bestätigung bei Programm Ende</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Bestätigung bei Programm Ende' ein.")>
    Public Overridable Property Label_WorkflowUserQueryProgEnd_1Normal As String
        Get
            ' Independent of Label_WorkflowUserQuery_1Normal. Changing the general confirmation
            ' label does not rename this one.
            Return Label_WorkflowUserQueryProgEnd_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as given.
            Label_WorkflowUserQueryProgEnd_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung ToolTipp zum Workflow Abfrage Bestätigung bei Programm Ende
    ''' </summary>
    '''<remarks>Value: Hier bestimmen Sie durch das Markieren dieser Checkbox die Abfrage-Bestätigung bei Programm Ende'</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Bestätigung bei Programm Ende' ein.")>
    Public Overridable Property Label_WorkflowUserQueryProgEnd_3ToolTipNormal As String
        Get
            ' Returns the tooltip field without fallback.
            Return Label_WorkflowUserQueryProgEnd_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing without a check.
            Label_WorkflowUserQueryProgEnd_3ToolTipNormal_Private = value
        End Set
    End Property

    '|| Abfrage-Bestätigung beim Löschen von Datensätzen"

    ''' <summary>
    ''' Direkt Text-Bezeichnung eines Labelstext, für die Workflow Benutzer Abfrage-Bestätigung beim Löschen von Datensätzen
    ''' </summary>
    '''<remarks>Value: Abfrage-Bestätigung beim Löschen von Datensätzen</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Bestätigung beim Löschen von Datensätzen' ein.")>
    Public Overridable Property Label_WorkflowUserQueryDelete_1Normal As String
        Get
            ' Has its own field, separate from the other confirmation labels in this region.
            Return Label_WorkflowUserQueryDelete_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value unchecked.
            Label_WorkflowUserQueryDelete_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung ToolTipp zum Workflow Abfrage Bestätigung bei Löschen von Datensätzen
    ''' </summary>
    '''<remarks>Value: Hier bestimmen Sie durch das Markieren dieser Checkbox die Abfrage-Bestätigung beim Löschen von Datensätzen</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Bestätigung beim Löschen von Datensätzen' ein.")>
    Public Overridable Property Label_WorkflowUserQueryDelete_3ToolTipNormal As String
        Get
            ' Returns the tooltip field exactly as stored.
            Return Label_WorkflowUserQueryDelete_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing and the empty string.
            Label_WorkflowUserQueryDelete_3ToolTipNormal_Private = value
        End Set
    End Property

    '|| Abfrage-Bestätigung beim Abbruch von Aktionen"

    ''' <summary>
    ''' Direkt Text-Bezeichnung eines Labelsttext, für die Workflow Benutzer Abfrage-Bestätigung beim Abbruch von Aktionen
    ''' </summary>
    '''<remarks>Value: Abfrage-Bestätigung beim Abbruch von Aktionen</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Bestätigung beim Abbruch von Aktionen' ein.")>
    Public Overridable Property Label_WorkflowUserQueryCancel_1Normal As String
        Get
            ' Reads its own field, independent of the other confirmation labels.
            Return Label_WorkflowUserQueryCancel_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value without a null check.
            Label_WorkflowUserQueryCancel_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung ToolTipp zum Workflow Abfrage Bestätigung beim Abbruch von Aktionen
    ''' </summary>
    '''<remarks>Value: Hier bestimmen Sie durch das Markieren dieser Checkbox die Abfrage-Bestätigung beim Abbruch von Aktionen</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Bestätigung beim Abbruch von Aktionen' ein.")>
    Public Overridable Property Label_WorkflowUserQueryCancel_3ToolTipNormal As String
        Get
            ' Returns the tooltip field as stored.
            Return Label_WorkflowUserQueryCancel_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing without a check.
            Label_WorkflowUserQueryCancel_3ToolTipNormal_Private = value
        End Set
    End Property

    '|| Abfrage-Preisänderung im Beleg"

    ''' <summary>
    ''' Direkt Text-Bezeichnung eines Labelsttext, für die Workflow Benutzer Abfrage-Preisänderung im Beleg
    ''' </summary>
    '''<remarks>Value: Abfrage-Preisänderung im Beleg</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Preisänderung im Beleg' ein.")>
    Public Overridable Property Label_WorkflowUserQueryPriceEdit_1Normal As String
        Get
            ' Label for the price-change confirmation, held in its own field.
            Return Label_WorkflowUserQueryPriceEdit_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as given.
            Label_WorkflowUserQueryPriceEdit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung ToolTipp zum Workflow Abfrage-Preisänderung im Beleg
    ''' </summary>
    '''<remarks>Value: Hier bestimmen Sie durch das Markieren dieser Checkbox die Abfrage-Preisänderung im Beleg</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Preisänderung im Beleg' ein.")>
    Public Overridable Property Label_WorkflowUserQueryPriceEdit_3ToolTipNormal As String
        Get
            ' Returns the tooltip field without fallback.
            Return Label_WorkflowUserQueryPriceEdit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing and the empty string.
            Label_WorkflowUserQueryPriceEdit_3ToolTipNormal_Private = value
        End Set
    End Property

    '|| URS-Abfrage für ausgewählte Währungen abfragen bei..."

    ''' <summary>
    ''' Direkt Text-Bezeichnung eines Labelsttext, für die Workflow Benutzer ursabfrage für ausgewählte Währungen abfragen bei...
    ''' </summary>
    '''<remarks>Value: URS-Abfrage für ausgewählte Währungen abfragen bei...</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'ursabfrage für ausgewählte Währungen abfragen bei...' ein.")>
    Public Overridable Property Label_WorkflowUserAskRateHeadline_1Normal As String
        Get
            ' Headline for the exchange-rate prompt. It is kept apart from
            ' Label_WorkflowUserAskRate_1Normal, which labels the start-up query.
            Return Label_WorkflowUserAskRateHeadline_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value unchecked.
            Label_WorkflowUserAskRateHeadline_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung ToolTipp zum Workflow ursabfrage für ausgewählte Währungen abfragen bei...
    ''' </summary>
    '''<remarks>Value: Hier bestimmen Sie durch das Markieren dieser Checkbox die URS-Abfrage für ausgewählte Währungen abfragen bei...</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'ursabfrage für ausgewählte Währungen abfragen bei...' ein.")>
    Public Overridable Property Label_WorkflowUserAskRateHeadline_3ToolTipNormal As String
        Get
            ' Returns the tooltip field as stored.
            Return Label_WorkflowUserAskRateHeadline_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing without a check.
            Label_WorkflowUserAskRateHeadline_3ToolTipNormal_Private = value
        End Set
    End Property

    '|| Abfrage-Programmstart - Kursabfrage"

    ''' <summary>
    ''' Direkt Text-Bezeichnung eines Labelsttext, für die Workflow Benutzer Abfrage-Programmstart - Kursabfrage
    ''' </summary>
    '''<remarks>Value: Abfrage-Programmstart - Kursabfrage</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Programmstart - Kursabfrage' ein.")>
    Public Overridable Property Label_WorkflowUserAskRate_1Normal As String
        Get
            ' Label for the rate query at program start, stored separately from the headline
            ' above.
            Return Label_WorkflowUserAskRate_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as given and raises no change event.
            Label_WorkflowUserAskRate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung ToolTipp zum Workflow Abfrage-Programmstart - Kursabfrage
    ''' </summary>
    '''<remarks>Value: Hier bestimmen Sie durch das Markieren dieser Checkbox die Abfrage-Programmstart - Kursabfrage</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Programmstart - Kursabfrage' ein.")>
    Public Overridable Property Label_WorkflowUserAskRate_3ToolTipNormal As String
        Get
            ' Returns the tooltip field without fallback.
            Return Label_WorkflowUserAskRate_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts Nothing and the empty string.
            Label_WorkflowUserAskRate_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Query Mode Text"
    ''' <summary>
    ''' Label-Bezeichnung für die Benutzer-Abfragen beim ändern der Adresse
    ''' </summary>
    ''' <remarks>Value: Abfragen bei Adressänderung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Abfragen - Abfragen bei Adressänderung - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Request_AddressChange_Headline As New Text("Abfragen bei Adressänderung")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Abfragen  Abfragen bei Adressänderung - Aktualisierung'
    ''' </summary>
    '''<remarks>Value: Aktualisierung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Abfragen - Abfragen bei Adressänderung - Aktualisierung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Request_AddressChange_Change As New Text("Aktualisierung")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Abfragen  Abfragen bei Adressänderung - Neuanlage'
    ''' </summary>
    '''<remarks>Value: Neuanlage</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Abfragen - Abfragen bei Adressänderung - Neuanlage' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Request_AddressChange_New As New Text("Neuanlage")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Überschrift'
    ''' </summary>
    '''<remarks>Value: Einfärben der Beleg-Auflistung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Headline As New Text("Einfärben der Beleg-Auflistung")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Anfrage'
    ''' </summary>
    '''<remarks>Value: Anfrage</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Anfrage' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Request As New Text("Anfrage")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Bestellung'
    ''' </summary>
    '''<remarks>Value: Bestellung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Bestellung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Booking As New Text("Bestellung")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Angebot'
    ''' </summary>
    '''<remarks>Value: Angebot</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Angebot' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Offering As New Text("Angebot")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Auftrag'
    ''' </summary>
    '''<remarks>Value: Auftrag</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Auftrag' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Order As New Text("Auftrag")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Lieferschein'
    ''' </summary>
    '''<remarks>Value: Lieferschein</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Lieferschein' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Delivery As New Text("Lieferschein")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Rechnung'
    ''' </summary>
    '''<remarks>Value: Rechnung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Rechnung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Bill As New Text("Rechnung")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - A-Konto-Rechnung'
    ''' </summary>
    '''<remarks>Value: A-Konto Rechnung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - A-Konto Rechnung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_AAccountBill As New Text("A-Konto Rechnung")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Gutschrift'
    ''' </summary>
    '''<remarks>Value: Gutschrift</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Gutschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Credit As New Text("Gutschrift")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Retoure'
    ''' </summary>
    '''<remarks>Value: Retoure</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Retoure' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Retoure As New Text("Retoure")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Kassenbeleg'
    ''' </summary>
    '''<remarks>Value: Kassenbeleg</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Kassenbeleg' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_Cash As New Text("Kassenbeleg")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Kassenbeleg-Retoure'
    ''' </summary>
    '''<remarks>Value: Kassenbeleg-Retoure</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung - Kassenbeleg-Retoure' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentTypeColoring_CashCancellation As New Text("Kassenbeleg-Retoure")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Überschrift'
    ''' </summary>
    '''<remarks>Value: Einfärben der Artikel-Bewegung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_StockMovementTypeColoring_Headline As New Text("Einfärben der Artikel-Bewegung")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Anfangsbestand'
    ''' </summary>
    '''<remarks>Value: Anfangsbestand</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Anfangsbestand' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_StockMovementTypeColoring_OpeningStock As New Text("Anfangsbestand")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Warenzugang'
    ''' </summary>
    '''<remarks>Value: Warenzugang</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Warenzugang' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_StockMovementTypeColoring_InwardGoodsMovement As New Text("Warenzugang")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Buchung neutral'
    ''' </summary>
    '''<remarks>Value: Buchung neutral</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Buchung neutral' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_StockMovementTypeColoring_DifferenceNeutral As New Text("Buchung neutral")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Buchung negativ'
    ''' </summary>
    '''<remarks>Value: Buchung negativ</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Buchung negativ' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_StockMovementTypeColoring_DifferenceNegative As New Text("Buchung negativ")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Buchung positiv'
    ''' </summary>
    '''<remarks>Value: Buchung positiv</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Buchung positiv' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_StockMovementTypeColoring_DifferencePositive As New Text("Buchung positiv")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Fertigung'
    ''' </summary>
    '''<remarks>Value: Fertigung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Einfärben der Artikel-Bewegung - Fertigung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_StockMovementTypeColoring_DifferenceProduce As New Text("Fertigung")

    ''' <summary>
    ''' Bezeichnung des Labels für 'Konstanten - Benutzer - Verhalten - Sucheinstellung'
    ''' </summary>
    '''<remarks>Value: Sucheinstellung</remarks>
    <System.ComponentModel.Category("Workflow_User"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Sucheinstellung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Default_SearchAdjust_Headline As New Text("Sucheinstellung")

#End Region

End Class
