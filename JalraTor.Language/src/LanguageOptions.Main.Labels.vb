' Declares caption and tooltip settings for headlines, labels, buttons and list-view columns under
' 'Main', plus two messages under 'Login', as one part of the partial LanguageOptions class. Every
' member here is a public overridable auto-implemented property with no logic of its own. Each one
' starts as Nothing until something assigns it, and a derived class may replace any accessor. The
' System.ComponentModel attributes only add metadata: Category groups the entries in a property
' grid, and Description supplies the help-pane text. DesignerSerializationVisibility.Content on
' the Text and TextType entries makes a designer serializer write out the object's members rather
' than the reference. None of the properties in this part carries an Implements clause, so this
' file binds none of them to a member of iLanguage_KanBan.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main All"

#Region "Labels "

    ''' <summary>
    ''' The _1Normal property holds the caption, and the _3ToolTipNormal property after it holds
    ''' that caption's tooltip. The two are independent strings, so setting one never fills in the
    ''' other, and an unset tooltip stays Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kunden' an.")>
    Public Overridable Property LabelHeadline_MainCustomerSearch_1Normal As String

    ''' <summary>
    ''' Nothing here relates an empty string to Nothing, so a consumer that shows this tooltip has
    ''' to decide for itself how either value is treated.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kunden' an.")>
    Public Overridable Property LabelHeadline_MainCustomerSearch_3ToolTipNormal As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Mitarbeiter' an.")>
    Public Overridable Property LabelHeadline_MainUserSearch_1Normal As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Mitarbeiter' an.")>
    Public Overridable Property LabelHeadline_MainUserSearch_3ToolTipNormal As String

    ''' <summary>
    ''' The String headline and tooltip entries carry no DesignerSerializationVisibility attribute,
    ''' so designer serialization uses the default Visible mode and writes the string value itself
    ''' rather than its contents.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'SQL Native Client Setup' an.")>
    Public Overridable Property LabelHeadline_MainSQLNativeSetup_1Normal As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'SQL Native Client Setup' an.")>
    Public Overridable Property LabelHeadline_MainSQLNativeSetup_3ToolTipNormal As String

    ''' <summary>
    ''' This headline pair and the Label_ConnLostAlert pair further down are four separate
    ''' properties. Changing the headline strings leaves the Label_ strings untouched.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Server-Verbindung getrennt' an.")>
    Public Overridable Property LabelHeadline_ConnLostAlert_1Normal As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Server-Verbindung getrennt' an.")>
    Public Overridable Property LabelHeadline_ConnLostAlert_3ToolTipNormal As String

    ''' <summary>
    ''' With Content visibility, a designer serializer emits assignments to the members of the
    ''' existing Text object instead of assigning a new object to this property. The property
    ''' therefore needs an instance before such code runs, and because the auto-property starts as
    ''' Nothing, that instance has to be assigned first.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'D A T E N P F L E G E   L A G E R B E S T Ä N D E   B E R E C H N E N' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_Main_SetStockTrigger As Text

    ''' <summary>
    ''' This uses the same Text-with-Content pattern as LabelHeadline_Main_SetStockTrigger. The
    ''' spaced-out Description text is metadata shown in a property grid, not the value the property
    ''' returns.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'D A T E N P F L E G E   R E C H N U N G S U M L A G E N   N A C H B E R E C H N E N' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadline_Main_SetCostAllocation As Text

    ''' <summary>
    ''' The seven _Info_Headline properties from here on share one shape and differ only in name and
    ''' description. A new entry should copy all three attributes, because leaving out Category
    ''' would put it under the grid's default Misc group.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_CustomerInfo_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_DistributorInfo_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreter - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AgentInfo_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verband - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AssociationInfo_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_UserInfo_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Hersteller - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ProducerInfo_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ObjectInfo_Headline As Text

    ''' <summary>
    ''' The _Search_Headline properties from here through lbl_Main_User_Backoffice_Search_Headline
    ''' are ten parallel Text entries. A property grid sorts entries alphabetically within a
    ''' category by default, so their declaration order here does not set their display order.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Kunden - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Lieferanten - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Vertreter - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agent_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Verband - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Hersteller - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Mitarbeiter - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Objekt - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Object_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Software-Benutzer - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_SoftwareUser_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Sachbearbeiter für Wiedervorlage (Vertreter / Mitarbeiter) - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ReminderAdministrator_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Suche Kundenbetreuer - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_Backoffice_Search_Headline As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Eingabe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Processing As Text

    ''' <summary>
    ''' lbl_Main_Matchcode and the customer and distributor matchcode labels below are separate Text
    ''' values. Nothing in this class makes the generic one a fallback for the others.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Matchcode As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Klärungsfall' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ClarificationCase As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_Matchcode As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_Matchcode As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Dieser Vorgang kann einige Zeit in Anspruch nehmen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_SQLNativeSetup_LoadingInfo As Text

    ''' <summary>
    ''' Together with lbl_Main_Document_Processing and lbl_Main_Communication_Processing, this forms
    ''' a group of processing labels that are linked only by naming. Each must be assigned on its
    ''' own.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Eingabe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Event_Processing As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Telefon-Bearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Communication_Processing As Text

    ''' <summary>
    ''' The Label_ConnLostAlert entries use a Label_ prefix rather than lbl_ and are plain Strings.
    ''' Unlike the Text properties around them, they get no Content handling and are serialized by
    ''' value.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Info eines LabelFeldes für 'Verbindungsverlust' an.")>
    Public Overridable Property Label_ConnLostAlert_1Normal As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Info eines Label-Feldes für 'Verbindungsverlust' an.")>
    Public Overridable Property Label_ConnLostAlert_3ToolTipNormal As String

    ''' <summary>
    ''' The stock-trigger and cost-allocation screens each get their own _Info Text even though the
    ''' descriptions match. Changing one leaves the other untouched.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Dieser Vorgang kann einige Zeit in Anspruch nehmen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_SetStockTrigger_Info As Text

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Dieser Vorgang kann einige Zeit in Anspruch nehmen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_SetCostAllocation_Info As Text

#End Region

#Region "Button "

    ''' <summary>
    ''' Buttons are typed TextType while the label entries are typed Text, so the compiler checks
    ''' that each button caption is a TextType. The attribute is written here without the Attribute
    ''' suffix used in the labels region, and both spellings name the same class because VB allows
    ''' the suffix to be dropped.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Programm beenden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ConnLostAlert_PrgEnd As TextType

    ''' <summary>
    ''' The SetStockTrigger and SetCostAllocation start buttons match the headline and _Info labels
    ''' with the same names. Each of these three parts is a separate property and must be set on its
    ''' own.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Programm beenden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_SetStockTrigger_Start As TextType

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Programm beenden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_SetCostAllocation_Start As TextType

#End Region

#Region "Register - LSV Columns "

    ''' <summary>
    ''' Column captions are plain Strings. lsv_clm_Main_Matchcode is the generic column, and none of
    ''' the six entity-specific columns below derives its value from it.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Matchcode As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kunde - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_Matchcode As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Lieferant - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_Matchcode As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Vertreter - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agent_Matchcode As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Verband - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Association_Matchcode As String

    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Hersteller - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Producer_Matchcode As String

    ''' <summary>
    ''' This is the last column entry in the 'Main All' region. #Region blocks only fold code in the
    ''' editor and have no effect on the compiled class, so moving a property between regions
    ''' changes nothing at run time.
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Mitarbeiter - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_User_Matchcode As String

#End Region

#End Region

#Region "Login"

    ''' <summary>
    ''' The Login entries form a second grid group under the Login category and use a des_ prefix.
    ''' Like the other String entries, they have no DesignerSerializationVisibility attribute and
    ''' are serialized by value.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Der Server wird heruntergefahren.' an.")>
    Public Overridable Property des_Login_Reconnect_ShutDown As String

    ''' <summary>
    ''' Like its neighbour, this property starts as Nothing. Any reader that needs text must either
    ''' handle the unset case or rely on the property having been assigned earlier.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Unbekannter Serverzustand' an.")>
    Public Overridable Property des_Login_Reconnect_UnknownState As String

#End Region

End Class
