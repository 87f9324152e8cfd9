' Holds editable captions and message texts for several screens: the CS_Info list columns and
' tabs, the shop statistic view, the agent commission screen and the running deletion of marked
' master records. Each property passes straight through to its own backing field. The value read
' back is therefore exactly the last value written, with no validation, default or change
' notification. The Category attribute groups the properties by screen in a property grid, and the
' Description attribute supplies the German editing hint, including the placeholders a message may
' contain. String properties back list view columns, tab pages and messages, while labels, text
' fields and radio buttons use Text and buttons use TextType. Every property is Overridable, and
' none carries an Implements clause.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Area CS_Info"
#Region "Property: lsv_clm_CS_Info_Data_Rows"
    ''' <summary>Column: Anzahl der Datansätze</summary>
    <Category("CS_Info")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Daten - Anzahl der Datensätze' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_Data_Rows As String
        Get
            ' Returns the row-count column caption exactly as last assigned; no default text is
            ' substituted, so if nothing was ever set the caller receives the backing field's
            ' initial value.
            Return _lsv_clm_CS_Info_Data_Rows
        End Get
        Set(ByVal value As String)
            ' Stores the caption without trimming or validation; an empty string or Nothing is
            ' kept as well and handed back by the getter unchanged.
            _lsv_clm_CS_Info_Data_Rows = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_CS_Info_Data_RowsDeleted"
    ''' <summary>Column: Anzahl der gelöschten Datansätze</summary>
    <Category("CS_Info")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Daten - Anzahl der gelöschten Datensätze' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_Data_RowsDeleted As String
        Get
            ' Reading has no side effects and does no work beyond returning the field, so the
            ' caption can be fetched as often as needed.
            Return _lsv_clm_CS_Info_Data_RowsDeleted
        End Get
        Set(ByVal value As String)
            ' Each column caption owns its own field, so changing the deleted-rows caption leaves
            ' the row-count caption untouched.
            _lsv_clm_CS_Info_Data_RowsDeleted = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_CS_Info_Data_DataSpaceUsed"
    ''' <summary>Column: Speicherbedarf der Tabelle</summary>
    <Category("CS_Info")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Daten - Speicherbedarf der Tabelle (KB)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_Data_DataSpaceUsed As String
        Get
            ' The Description names the unit KB, but that unit exists only in the caption text;
            ' this getter formats no numbers and returns the string as stored.
            Return _lsv_clm_CS_Info_Data_DataSpaceUsed
        End Get
        Set(ByVal value As String)
            ' A unit suffix such as (KB) has to be part of the assigned text, because the setter
            ' appends nothing.
            _lsv_clm_CS_Info_Data_DataSpaceUsed = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_CS_Info_Data_IndexSpaceUsed"
    ''' <summary>Column: Speicherbedarf der Schlüssel</summary>
    <Category("CS_Info")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Daten - Speicherbedarf der Schlüssel (KB)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_Data_IndexSpaceUsed As String
        Get
            ' Works like the data-space column: the stored string comes back without conversion or
            ' unit handling.
            Return _lsv_clm_CS_Info_Data_IndexSpaceUsed
        End Get
        Set(ByVal value As String)
            ' A derived class that overrides this property replaces both accessors together and
            ' reaches this field only through MyBase.
            _lsv_clm_CS_Info_Data_IndexSpaceUsed = value
        End Set
    End Property
#End Region

#Region "Property: tab_CS_Info_ProgrammInfo"
    ''' <summary>TabPage: Programminfo</summary>
    <Category("CS_Info")>
    <Description("Hier geben Sie die Beschriftung des TabPage für 'CS-Info - Programminfo' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_CS_Info_ProgrammInfo As String
        Get
            ' Returns the program-info tab caption with no length limit or trimming applied.
            Return _tab_CS_Info_ProgrammInfo
        End Get
        Set(ByVal value As String)
            ' The two CS_Info tab captions live in separate fields, so identical texts in both are
            ' allowed and neither assignment affects the other.
            _tab_CS_Info_ProgrammInfo = value
        End Set
    End Property
#End Region

#Region "Property: tab_CS_Info_DatabaseInfo"
    ''' <summary>TabPage: Datenbankinfo</summary>
    <Category("CS_Info")>
    <Description("Hier geben Sie die Beschriftung des TabPage für 'CS-Info - Datenbankinfo' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_CS_Info_DatabaseInfo As String
        Get
            ' Returns the database-info tab caption; like every getter here it reads only its own
            ' field and touches no shared state.
            Return _tab_CS_Info_DatabaseInfo
        End Get
        Set(ByVal value As String)
            ' Assignment replaces the previous caption outright; no change event is raised, so
            ' text already on screen is not refreshed by this setter.
            _tab_CS_Info_DatabaseInfo = value
        End Set
    End Property
#End Region
#End Region

#Region "Area Shop"
#Region "Area ShopStatistic"

#Region "Button: btn_ShopStatistic"
    ''' <summary>Button: Shop-Statistik</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Shop-Statistik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ShopStatistic As TextType
        Get
            ' Button captions use TextType instead of String; the getter returns the stored
            ' TextType value without inspecting or combining it.
            Return _btn_ShopStatistic
        End Get
        Set(ByVal value As TextType)
            ' A newly assigned TextType replaces the previous one as a whole; nothing is merged
            ' from the old value.
            _btn_ShopStatistic = value
        End Set
    End Property
#End Region

#Region "Button: btn_ShopStatistic_Show"
    ''' <summary>Button: Shop-Statistik</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Shop-Statistik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ShopStatistic_Show As TextType
        Get
            ' Summary and Description match those of btn_ShopStatistic word for word, so in a
            ' property grid the two entries can only be told apart by their names.
            Return _btn_ShopStatistic_Show
        End Get
        Set(ByVal value As TextType)
            ' Stored in its own field, so a different caption can be set here than on
            ' btn_ShopStatistic.
            _btn_ShopStatistic_Show = value
        End Set
    End Property
#End Region

#Region "Label: lbl_ShopStatistic_Headline"
    ''' <summary>Label: Shop-Statistik - Überschrift</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Shop-Statistik - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ShopStatistic_Headline As Text
        Get
            ' Label texts use the Text type; this returns the headline value held in the backing
            ' field.
            Return _lbl_ShopStatistic_Headline
        End Get
        Set(ByVal value As Text)
            ' Because of DesignerSerializationVisibility.Content, the designer's code generator
            ' writes out the contents of the assigned object rather than the object reference
            ' itself.
            _lbl_ShopStatistic_Headline = value
        End Set
    End Property
#End Region

#Region "Label: lbl_ShopStatistic_Headline_Register"
    ''' <summary>Label: Shop-Statistik - Überschrift der Register</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Shop-Statistik - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ShopStatistic_Headline_Register As Text
        Get
            ' Returns the register headline, which is kept apart from lbl_ShopStatistic_Headline
            ' even though both belong to the ShopStatistic category.
            Return _lbl_ShopStatistic_Headline_Register
        End Get
        Set(ByVal value As Text)
            ' The Description calls this the headline of the listing; either way, setting it
            ' changes only this field.
            _lbl_ShopStatistic_Headline_Register = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_ShopStatisticData_Customer"
    ''' <summary>Column: Kunde</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Shop-Statistik - Kunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ShopStatisticData_Customer As String
        Get
            ' Customer column caption; only the header text is held here, not any customer data
            ' shown below it.
            Return _lsv_clm_ShopStatisticData_Customer
        End Get
        Set(ByVal value As String)
            ' Accepts any string; a caption of any length is stored in full, since no length is
            ' enforced.
            _lsv_clm_ShopStatisticData_Customer = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_ShopStatisticData_DateTime"
    ''' <summary>Column: Datum/Zeit</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Shop-Statistik - Datum/Zeit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ShopStatisticData_DateTime As String
        Get
            ' Returns the heading for the date/time column; how date values themselves are
            ' formatted is not decided by this property.
            Return _lsv_clm_ShopStatisticData_DateTime
        End Get
        Set(ByVal value As String)
            ' Only the header string is stored; no date or time value passes through this setter.
            _lsv_clm_ShopStatisticData_DateTime = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_ShopStatisticData_SearchTerm"
    ''' <summary>Column: Suchwort</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Shop-Statistik - Suchwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ShopStatisticData_SearchTerm As String
        Get
            ' Heading for the search-term column, returned exactly as stored.
            Return _lsv_clm_ShopStatisticData_SearchTerm
        End Get
        Set(ByVal value As String)
            ' No minimum length is required, so an empty heading is accepted like any other text.
            _lsv_clm_ShopStatisticData_SearchTerm = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_ShopStatisticData_Browser"
    ''' <summary>Column: Browser</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Shop-Statistik - Browser' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ShopStatisticData_Browser As String
        Get
            ' Heading for the browser column; the getter returns the caption string and holds no
            ' browser information itself.
            Return _lsv_clm_ShopStatisticData_Browser
        End Get
        Set(ByVal value As String)
            ' Replaces the browser column heading; the other ShopStatistic columns keep their
            ' values.
            _lsv_clm_ShopStatisticData_Browser = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_ShopStatisticData_MaterialGroup"
    ''' <summary>Column: Material-Gruppe</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Shop-Statistik - Warengruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ShopStatisticData_MaterialGroup As String
        Get
            ' The summary says Material-Gruppe and the Description says Warengruppe; both refer to
            ' this single column heading, which is returned as stored.
            Return _lsv_clm_ShopStatisticData_MaterialGroup
        End Get
        Set(ByVal value As String)
            ' Stores the material-group heading as given, with no translation or lookup applied.
            _lsv_clm_ShopStatisticData_MaterialGroup = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_ShopStatisticData_Article"
    ''' <summary>Column: Artikel</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Shop-Statistik - Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ShopStatisticData_Article As String
        Get
            ' Heading for the article column, returned from its backing field unchanged.
            Return _lsv_clm_ShopStatisticData_Article
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing is allowed here; the getter will then return Nothing as well.
            _lsv_clm_ShopStatisticData_Article = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_ShopStatisticData_Shop"
    ''' <summary>Column: Shop</summary>
    <Category("ShopStatistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Shop-Statistik - Shop' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ShopStatisticData_Shop As String
        Get
            ' Heading for the shop column, the last of the seven lsv_clm_ShopStatisticData_
            ' properties in this region.
            Return _lsv_clm_ShopStatisticData_Shop
        End Get
        Set(ByVal value As String)
            ' Setting the shop heading changes only this field; column order is not defined by
            ' these properties.
            _lsv_clm_ShopStatisticData_Shop = value
        End Set
    End Property
#End Region

#End Region
#End Region

#Region "Area Main_Agent_SubProvision"

#Region "Button: btn_Main_Agent_SubProvision"
    ''' <summary>Button: Haupt - Vertreter - Provision</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Vertreter - Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Agent_SubProvision As TextType
        Get
            ' Caption of the button belonging to the Main_Agent_SubProvision group, returned as
            ' the stored TextType.
            Return _btn_Main_Agent_SubProvision
        End Get
        Set(ByVal value As TextType)
            ' The new TextType replaces the old one; no other Main_Agent_SubProvision caption
            ' depends on it.
            _btn_Main_Agent_SubProvision = value
        End Set
    End Property
#End Region

#Region "Label: lbl_Main_Agent_SubProvision_Headline"
    ''' <summary>Label: Haupt - Vertreter - Provision - Überschrift</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreter - Provision - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agent_SubProvision_Headline As Text
        Get
            ' Returns the screen headline for the Main_Agent_SubProvision area as a Text value.
            Return _lbl_Main_Agent_SubProvision_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline; lbl_Main_Agent_SubProvision_Register_Headline is a separate
            ' field and keeps its own value.
            _lbl_Main_Agent_SubProvision_Headline = value
        End Set
    End Property
#End Region

#Region "Label: lbl_Main_Agent_SubProvision_Register_Headline"
    ''' <summary>Label: Haupt - Vertreter - Provision - Überschrift</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreter - Provision - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agent_SubProvision_Register_Headline As Text
        Get
            ' Summary and Description are identical to those of
            ' lbl_Main_Agent_SubProvision_Headline, so only the property name distinguishes the
            ' register headline in a property grid.
            Return _lbl_Main_Agent_SubProvision_Register_Headline
        End Get
        Set(ByVal value As Text)
            ' Assigning this headline leaves the main headline unchanged even though both carry
            ' the same description.
            _lbl_Main_Agent_SubProvision_Register_Headline = value
        End Set
    End Property
#End Region

#Region "Label: lbl_Main_Agent_SubProvision_Distributor"
    ''' <summary>Label: Haupt - Vertreter - Provision - Lieferant</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreter - Provision - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agent_SubProvision_Distributor As Text
        Get
            ' Label text for the distributor field; the matching entry field has its own property,
            ' txt_Main_Agent_SubProvision_Distributor.
            Return _lbl_Main_Agent_SubProvision_Distributor
        End Get
        Set(ByVal value As Text)
            ' Label and text field captions for the distributor are stored independently, so
            ' changing the label does not update the text field.
            _lbl_Main_Agent_SubProvision_Distributor = value
        End Set
    End Property
#End Region

#Region "Label: lbl_Main_Agent_SubProvision_PriceCategory"
    ''' <summary>Label: Haupt - Vertreter - Provision - Preiskategorie</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreter - Provision - Preiskategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agent_SubProvision_PriceCategory As Text
        Get
            ' Label text for the price category, returned as stored.
            Return _lbl_Main_Agent_SubProvision_PriceCategory
        End Get
        Set(ByVal value As Text)
            ' Stores the price-category label; its list view column heading is a separate String
            ' property and is not synchronized with it.
            _lbl_Main_Agent_SubProvision_PriceCategory = value
        End Set
    End Property
#End Region

#Region "Label: lbl_Main_Agent_SubProvision_DocumentNote"
    ''' <summary>Label: Haupt - Vertreter - Provision - Beleg-Merkmal</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreter - Provision - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agent_SubProvision_DocumentNote As Text
        Get
            ' Label text for the document note ('Beleg-Merkmal'), returned unchanged.
            Return _lbl_Main_Agent_SubProvision_DocumentNote
        End Get
        Set(ByVal value As Text)
            ' Replaces the document-note label only; the text field and column heading for the
            ' same item keep their values.
            _lbl_Main_Agent_SubProvision_DocumentNote = value
        End Set
    End Property
#End Region

#Region "Label: lbl_Main_Agent_SubProvision_Value"
    ''' <summary>Label: Haupt - Vertreter - Provision - Provision ohne </summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Vertreter - Provision - Provision ohne ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agent_SubProvision_Value As Text
        Get
            ' Label text for the commission value, returned exactly as assigned, including any
            ' trailing spaces.
            Return _lbl_Main_Agent_SubProvision_Value
        End Get
        Set(ByVal value As Text)
            ' Stores the commission label; no trimming happens, so a trailing space in the
            ' assigned text is preserved.
            _lbl_Main_Agent_SubProvision_Value = value
        End Set
    End Property
#End Region

#Region "Textfeld: txt_Main_Agent_SubProvision_Distributor"
    ''' <summary>Textfeld: Haupt - Vertreter - Provision - Lieferant</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Vertreter - Provision - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agent_SubProvision_Distributor As Text
        Get
            ' Text for the distributor text field, typed as Text like the labels and returned from
            ' its own field.
            Return _txt_Main_Agent_SubProvision_Distributor
        End Get
        Set(ByVal value As Text)
            ' Stores the distributor text-field value independently of the label of the same name.
            _txt_Main_Agent_SubProvision_Distributor = value
        End Set
    End Property
#End Region

#Region "Textfeld: txt_Main_Agent_SubProvision_PriceCategory"
    ''' <summary>Textfeld: Haupt - Vertreter - Provision - Preiskategorie</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Vertreter - Provision - Preiskategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agent_SubProvision_PriceCategory As Text
        Get
            ' Returns the price-category text-field value held in the backing field.
            Return _txt_Main_Agent_SubProvision_PriceCategory
        End Get
        Set(ByVal value As Text)
            ' No check ties this value to the price-category label; the two may differ.
            _txt_Main_Agent_SubProvision_PriceCategory = value
        End Set
    End Property
#End Region

#Region "Textfeld: txt_Main_Agent_SubProvision_DocumentNote"
    ''' <summary>Textfeld: Haupt - Vertreter - Provision - Beleg-Merkmal</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Vertreter - Provision - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agent_SubProvision_DocumentNote As Text
        Get
            ' Returns the document-note text-field value as stored.
            Return _txt_Main_Agent_SubProvision_DocumentNote
        End Get
        Set(ByVal value As Text)
            ' Replaces the document-note text-field value; no other property is changed by this
            ' assignment.
            _txt_Main_Agent_SubProvision_DocumentNote = value
        End Set
    End Property
#End Region

#Region "Textfeld: txt_Main_Agent_SubProvision_Value"
    ''' <summary>Textfeld: Haupt - Vertreter - Provision - Provision ohne </summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Vertreter - Provision - Provision ohne ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agent_SubProvision_Value As Text
        Get
            ' Typed as Text, so no numeric commission amount is held or converted here; the stored
            ' value is returned as is.
            Return _txt_Main_Agent_SubProvision_Value
        End Get
        Set(ByVal value As Text)
            ' Any Text is accepted; nothing checks that it suits a numeric input field.
            _txt_Main_Agent_SubProvision_Value = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_Main_Agent_SubProvision_Distributor"
    ''' <summary>Column: Lieferant</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Vertreter - Provision - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agent_SubProvision_Distributor As String
        Get
            ' Column heading for the distributor, typed as plain String, unlike the Text-typed
            ' label and text field for the same item.
            Return _lsv_clm_Main_Agent_SubProvision_Distributor
        End Get
        Set(ByVal value As String)
            ' Stores the distributor column heading as given.
            _lsv_clm_Main_Agent_SubProvision_Distributor = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_Main_Agent_SubProvision_PriceCategory"
    ''' <summary>Column: Preiskategorie</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Vertreter - Provision - Preiskategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agent_SubProvision_PriceCategory As String
        Get
            ' Column heading for the price category, returned as stored.
            Return _lsv_clm_Main_Agent_SubProvision_PriceCategory
        End Get
        Set(ByVal value As String)
            ' Only the heading text changes; list rows and their values are not touched by this
            ' setter.
            _lsv_clm_Main_Agent_SubProvision_PriceCategory = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_Main_Agent_SubProvision_DocumentNote"
    ''' <summary>Column: Beleg-Merkmal</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Vertreter - Provision - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agent_SubProvision_DocumentNote As String
        Get
            ' Column heading for the document note, returned as stored.
            Return _lsv_clm_Main_Agent_SubProvision_DocumentNote
        End Get
        Set(ByVal value As String)
            ' Stores the document-note heading; it is independent of the label and text field
            ' captions for the same item.
            _lsv_clm_Main_Agent_SubProvision_DocumentNote = value
        End Set
    End Property
#End Region

#Region "Property: lsv_clm_Main_Agent_SubProvision_Value"
    ''' <summary>Column: Provision</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Vertreter - Provision - Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agent_SubProvision_Value As String
        Get
            ' Column heading for the commission; its summary uses just 'Provision', without the
            ' 'ohne' wording of the label and text field.
            Return _lsv_clm_Main_Agent_SubProvision_Value
        End Get
        Set(ByVal value As String)
            ' Stores the commission heading as given; no number formatting is involved.
            _lsv_clm_Main_Agent_SubProvision_Value = value
        End Set
    End Property
#End Region

#Region "Property: msg_Main_Agent_SubProvision_Delete"
    ''' <summary>Nachricht: Haupt - Vertreter - Provision - Soll der Datensatz [Lieferant - Preiskategorie - Beleg-Merkmal] wirklich aus der Datenbank gelöscht werden?</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Nachricht für 'Haupt - Vertreter - Provision - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Agent_SubProvision_Delete As String
        Get
            ' Returns the delete confirmation text raw; a #return# placeholder is not replaced
            ' here, so callers receive the marker as typed.
            Return _msg_Main_Agent_SubProvision_Delete
        End Get
        Set(ByVal value As String)
            ' The text is stored exactly as typed; the setter neither checks for nor normalizes
            ' the #return# placeholder.
            _msg_Main_Agent_SubProvision_Delete = value
        End Set
    End Property
#End Region

#Region "Property: msg_Main_Agent_SubProvision_Killed"
    ''' <summary>Nachricht: Haupt - Vertreter - Provision - Dieser Datensatz wurde bereits am Ostersonntag durch Hr. Osterhase als gelöscht gekennzeichnet.</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Nachricht für 'Haupt - Vertreter - Provision - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Agent_SubProvision_Killed As String
        Get
            ' Returns the already-deleted message with its placeholders intact; for example a
            ' stored text 'Gelöscht am #Zeit##return#durch #Benutzer#' comes back with all three
            ' markers unchanged.
            Return _msg_Main_Agent_SubProvision_Killed
        End Get
        Set(ByVal value As String)
            ' No placeholder is required; a text without #Zeit# or #Benutzer# is accepted just
            ' like one that contains both.
            _msg_Main_Agent_SubProvision_Killed = value
        End Set
    End Property
#End Region

#Region "Property: msg_Main_Agent_SubProvision_InvalidPriceCategorySelection"
    ''' <summary>Nachricht: Haupt - Vertreter - Provision - Die Kombination aus [Lieferant - Preiskategorie - Beleg-Merkmal] ist ungültig</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Nachricht für 'Haupt - Vertreter - Provision - Ungültige Auswahl der Preis-Kategorie' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Agent_SubProvision_InvalidPriceCategorySelection As String
        Get
            ' Returns the message for an invalid price-category selection; it shares its summary
            ' with the document-note variant, while the Descriptions differ.
            Return _msg_Main_Agent_SubProvision_InvalidPriceCategorySelection
        End Get
        Set(ByVal value As String)
            ' Stored verbatim, #return# placeholder included, without any validation.
            _msg_Main_Agent_SubProvision_InvalidPriceCategorySelection = value
        End Set
    End Property
#End Region

#Region "Property: msg_Main_Agent_SubProvision_InvalidDocumentNoteSelection"
    ''' <summary>Nachricht: Haupt - Vertreter - Provision - Die Kombination aus [Lieferant - Preiskategorie - Beleg-Merkmal] ist ungültig</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Nachricht für 'Haupt - Vertreter - Provision - Ungültige Auswahl des Beleg-Merkmals' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Agent_SubProvision_InvalidDocumentNoteSelection As String
        Get
            ' Returns the message for an invalid document-note selection, kept separate from the
            ' price-category message so the two cases can be worded differently.
            Return _msg_Main_Agent_SubProvision_InvalidDocumentNoteSelection
        End Get
        Set(ByVal value As String)
            ' Assigning this message leaves
            ' msg_Main_Agent_SubProvision_InvalidPriceCategorySelection unchanged.
            _msg_Main_Agent_SubProvision_InvalidDocumentNoteSelection = value
        End Set
    End Property
#End Region

#Region "Property: msg_Main_Agent_SubProvision_InvalidInput"
    ''' <summary>Nachricht: Haupt - Vertreter - Provision - Keine/Ungültige Eingabe...</summary>
    <Category("Main_Agent_SubProvision")>
    <Description("Hier geben Sie die Nachricht für 'Haupt - Vertreter - Provision - Ungültige Eingabe' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Agent_SubProvision_InvalidInput As String
        Get
            ' Returns the message for missing or invalid input, with any #return# placeholder
            ' still in place.
            Return _msg_Main_Agent_SubProvision_InvalidInput
        End Get
        Set(ByVal value As String)
            ' Stores the invalid-input message; an empty text is accepted because nothing
            ' validates it.
            _msg_Main_Agent_SubProvision_InvalidInput = value
        End Set
    End Property
#End Region

#End Region

#Region "Area RunningDelete_Main"
#Region "Button: btn_RunningDelete_Main_Start"
    ''' <summary>Button: Löschung der markierten Stammsätze - Start</summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der markierten Stammsätze - Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RunningDelete_Main_Start As TextType
        Get
            ' Caption of the start button for deleting marked master records, returned as the
            ' stored TextType.
            Return _btn_RunningDelete_Main_Start
        End Get
        Set(ByVal value As TextType)
            ' Replaces the start button caption; assigning it starts nothing, as the setter only
            ' writes the field.
            _btn_RunningDelete_Main_Start = value
        End Set
    End Property
#End Region

#Region "Label: lbl_RunningDelete_Main_Headline"
    ''' <summary>Label: Löschung der markierten Stammsätze - Überschrift</summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Main_Headline As Text
        Get
            ' Returns the headline for the running deletion of marked master records.
            Return _lbl_RunningDelete_Main_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline as given; the Category RunningDelete_Main groups it with the
            ' other deletion captions in a property grid.
            _lbl_RunningDelete_Main_Headline = value
        End Set
    End Property
#End Region

#Region "Label: lbl_RunningDelete_Main_InfoNone"
    ''' <summary>Label: Löschung der markierten Stammsätze - Info ohne Auswahl</summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Info ohne Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Main_InfoNone As Text
        Get
            ' Returns the info text for the case without a selection; choosing between this and
            ' lbl_RunningDelete_Main_Info is not done by these properties.
            Return _lbl_RunningDelete_Main_InfoNone
        End Get
        Set(ByVal value As Text)
            ' The no-selection info text has its own field, so it can be worded differently from
            ' the regular info text.
            _lbl_RunningDelete_Main_InfoNone = value
        End Set
    End Property
#End Region

#Region "Label: lbl_RunningDelete_Main_Info"
    ''' <summary>Label: Löschung der markierten Stammsätze - Info</summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Main_Info As Text
        Get
            ' Returns the regular info text for the deletion screen.
            Return _lbl_RunningDelete_Main_Info
        End Get
        Set(ByVal value As Text)
            ' Stores the info text; setting it does not change lbl_RunningDelete_Main_InfoNone.
            _lbl_RunningDelete_Main_Info = value
        End Set
    End Property
#End Region

#Region "RadioButton: rad_RunningDelete_Main_SelectionCustomer"
    ''' <summary>RadioButton: Stammdaten - Kunden</summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Main_SelectionCustomer As Text
        Get
            ' Caption of the customers radio button; only the caption is held, not whether the
            ' button is checked.
            Return _rad_RunningDelete_Main_SelectionCustomer
        End Get
        Set(ByVal value As Text)
            ' Stores the customers caption; the four selection captions are independent fields.
            _rad_RunningDelete_Main_SelectionCustomer = value
        End Set
    End Property
#End Region

#Region "RadioButton: rad_RunningDelete_Main_SelectionDistributor"
    ''' <summary>RadioButton: Stammdaten - Lieferanten</summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Lieferanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Main_SelectionDistributor As Text
        Get
            ' Caption of the distributors radio button, returned as stored.
            Return _rad_RunningDelete_Main_SelectionDistributor
        End Get
        Set(ByVal value As Text)
            ' Replaces the distributors caption without affecting the other selection options.
            _rad_RunningDelete_Main_SelectionDistributor = value
        End Set
    End Property
#End Region

#Region "RadioButton: rad_RunningDelete_Main_SelectionAgent"
    ''' <summary>RadioButton: Stammdaten - Vertreter</summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Main_SelectionAgent As Text
        Get
            ' Caption of the agents radio button, returned as stored.
            Return _rad_RunningDelete_Main_SelectionAgent
        End Get
        Set(ByVal value As Text)
            ' Stores the agents caption; no selection state changes with it.
            _rad_RunningDelete_Main_SelectionAgent = value
        End Set
    End Property
#End Region

#Region "RadioButton: rad_RunningDelete_Main_SelectionAssociation"
    ''' <summary>RadioButton: Stammdaten - Verbände</summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Verbände' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Main_SelectionAssociation As Text
        Get
            ' Caption of the associations radio button, the fourth of the selection options in
            ' this region.
            Return _rad_RunningDelete_Main_SelectionAssociation
        End Get
        Set(ByVal value As Text)
            ' Stores the associations caption; like every setter here it writes only its own
            ' backing field.
            _rad_RunningDelete_Main_SelectionAssociation = value
        End Set
    End Property
#End Region

#End Region

End Class
