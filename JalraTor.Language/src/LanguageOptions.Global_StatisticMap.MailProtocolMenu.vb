' Declares, as one slice of the partial LanguageOptions class, the translatable captions for the
' mail protocol submenu and one icon-scaling message, plus display texts for validation results
' and for statistic map entry, value and display types. Every member is an auto-implemented
' property with no logic, so each one holds Nothing until something assigns it. The first region
' carries designer attributes that group and describe its entries for editing. The second region
' has no attributes, so its properties take the designer defaults.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    ' No language class overrides these properties, so they are not Overridable: Mono gives a class at most 32,768 virtual slots.
    Implements iLanguage_KanBan

#Region " "

    ''' <summary>
    ''' Every menu property in this region uses the same three attributes. Global_Menu groups them
    ''' in a property grid. The German description names the menu path being captioned. Content
    ''' makes a designer serialize the Menu object's own members instead of replacing the reference.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Shop-Allgemein' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_ShopA As Menu

    ''' <summary>
    ''' Shop1 to Shop5 are parallel captions next to the general ShopA one. Another shop entry would
    ''' need another property here with the same three attributes.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Shop-1' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_Shop1 As Menu

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Shop-2' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_Shop2 As Menu

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Shop-3' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_Shop3 As Menu

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Shop-4' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_Shop4 As Menu

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Shop-5' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_Shop5 As Menu

    ''' <summary>
    ''' The property name and the menu path in the description are independent literals. Agreement,
    ''' for example, captions the 'Verträge' entry, so renaming the property does not change the
    ''' description text, and editing the description does not rename the property.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Verträge' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_Agreement As Menu

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Allgemein' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_General As Menu

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - Gutschriftversand' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_Credit As Menu

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - EDI-Versand' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_EDI As Menu

    ''' <summary>
    ''' MORE and MORESarei are separate properties. Setting a caption for one leaves the other as
    ''' Nothing.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - MORE' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_MORE As Menu

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Mail - Protokoll - MORESarei' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property mnu_Mail_Protocol_MORESarei As Menu


    ''' <summary>
    ''' Unlike the entries above, this is a plain String rather than a Menu. Its description names
    ''' two tokens: #return# for a line break and #tables# for the tables being changed. A
    ''' translation should keep both tokens exactly as written.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Nachricht für 'Skalieren der Konstanten-Icons' ein." & vbCrLf & "#return# für Umbruch" & vbCrLf & "#tables# für Tabellen die geändert werden")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property msg_Menu_IconScale As String


#End Region

#Region " "

    ''' <summary>
    ''' These properties carry no Category, Description or serialization attribute. A property grid
    ''' therefore lists them under its default category with no help text, and designer
    ''' serialization uses the default Visible mode. Names follow the pattern
    ''' enum_Global_&lt;area&gt;_&lt;type&gt;_&lt;member&gt;. This first group holds the DORLAZA
    ''' article state and agreement check results.
    ''' </summary>
    Public Property enum_Global_Validate_DORLAZA_ArticleState_NoSalesInfo As Text

    Public Property enum_Global_Validate_DORLAZA_ArticleState_ArticleName2MissingStartingChar As Text

    Public Property enum_Global_Validate_DORLAZA_ArticleState_SalesInfoVeUnequalArticleName2 As Text

    Public Property enum_Global_Validate_DORLAZA_Agreement_UnequalSumValue As Text

    Public Property enum_Global_Validate_DORLAZA_Agreement_UnequalRunTime As Text


    ''' <summary>
    ''' The EntryType, ValueType and DisplayType groups each include a None member. That gives a
    ''' text for the unset choice as well as for the real ones.
    ''' </summary>
    Public Property enum_Global_StatisticMap_EntryType_Agreement As Text

    Public Property enum_Global_StatisticMap_EntryType_Document As Text

    Public Property enum_Global_StatisticMap_EntryType_None As Text


    ''' <summary>
    ''' ValueType has one text per kind of figure: Count, Lot, Net, Sum, GrossProfit, the two
    ''' provision kinds, and None.
    ''' </summary>
    Public Property enum_Global_StatisticMap_ValueType_Count As Text

    Public Property enum_Global_StatisticMap_ValueType_Lot As Text

    Public Property enum_Global_StatisticMap_ValueType_Net As Text

    Public Property enum_Global_StatisticMap_ValueType_Sum As Text

    Public Property enum_Global_StatisticMap_ValueType_GrossProfit As Text

    Public Property enum_Global_StatisticMap_ValueType_AgencyProvision As Text

    Public Property enum_Global_StatisticMap_ValueType_AgentProvision As Text

    Public Property enum_Global_StatisticMap_ValueType_None As Text


    ''' <summary>
    ''' The country-wide DisplayType levels are Plz1, Plz2, Plz3 and Plz5. There is no Plz4 at this
    ''' level, so a Plz4 option would need its own property.
    ''' </summary>
    Public Property enum_Global_StatisticMap_DisplayType_None As Text

    Public Property enum_Global_StatisticMap_DisplayType_Plz1 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Plz2 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Plz3 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Plz5 As Text


    ''' <summary>
    ''' From here on, each state group starts with a _Basis text and adds finer levels, but the set
    ''' differs by state. Bayern stops at Plz3, Berlin uses Statdteile where other states use
    ''' Landkreis, and Hamburg has neither. A text exists only for the combinations listed.
    ''' </summary>
    Public Property enum_Global_StatisticMap_DisplayType_Bundeslander As Text

    Public Property enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Basis As Text

    Public Property enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Landkreis As Text

    Public Property enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Plz2 As Text

    Public Property enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Plz3 As Text

    Public Property enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Plz4 As Text

    Public Property enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Plz5 As Text


    Public Property enum_Global_StatisticMap_DisplayType_Bayern_Basis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Bayern_Landkreis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Bayern_Plz2 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Bayern_Plz3 As Text


    Public Property enum_Global_StatisticMap_DisplayType_Berlin_Basis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Berlin_Statdteile As Text

    Public Property enum_Global_StatisticMap_DisplayType_Berlin_Plz2 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Berlin_Plz3 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Berlin_Plz5 As Text


    Public Property enum_Global_StatisticMap_DisplayType_Brandenburg_Basis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Brandenburg_Landkreis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Brandenburg_Plz2 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Brandenburg_Plz3 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Brandenburg_Plz4 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Brandenburg_Plz5 As Text


    Public Property enum_Global_StatisticMap_DisplayType_Bremen_Basis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Bremen_Landkreis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Bremen_Plz2 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Bremen_Plz3 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Bremen_Plz4 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Bremen_Plz5 As Text


    Public Property enum_Global_StatisticMap_DisplayType_Hamburg_Basis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Hamburg_Plz2 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Hamburg_Plz3 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Hamburg_Plz5 As Text


    Public Property enum_Global_StatisticMap_DisplayType_Hessen_Basis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Hessen_Landkreis As Text

    Public Property enum_Global_StatisticMap_DisplayType_Hessen_Plz2 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Hessen_Plz3 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Hessen_Plz4 As Text

    Public Property enum_Global_StatisticMap_DisplayType_Hessen_Plz5 As Text


    ''' <summary>
    ''' In this region MecklenburgVorpommern has only its Basis text. Any finer level for it needs a
    ''' new property that follows the same naming pattern.
    ''' </summary>
    Public Property enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Basis As Text


#End Region

End Class
