' Declares the storage behind the overridable LanguageOptions properties that hold global
' captions: a delete-menu entry, list view column headers, unit and region labels, long and short
' month names, generic item labels, test-mail messages and article-text-transfer labels. Each
' property is a plain Get/Set pair over its own private field, with no validation, defaulting or
' conversion, so a read returns exactly what was last assigned, or Nothing if nothing was. No
' property reads or writes another, so they can be filled in any order. The System.ComponentModel
' attributes only shape how a property grid groups, describes and serializes them.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Global Buttons Components Menu"

    ''' <summary>
    ''' Backing field for mnu_Global_Delete. Nothing is assigned here, so it starts as Nothing and
    ''' the property returns Nothing until a caller or the designer stores a Menu.
    ''' </summary>
    Private _mnu_Global_Delete As Menu
    ''' <summary>
    ''' Category files the property under "Global" in a property grid, and Description supplies the
    ''' German help text shown there. DesignerSerializationVisibility.Content tells the designer
    ''' serializer to write out the members of the assigned Menu instead of the object reference.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datensatz löschen' an.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Global_Delete As Menu
    Get
        ' Returns the stored field directly and creates nothing on demand, so a reader that builds
        ' a menu caption from it must be ready for Nothing.
        Return _mnu_Global_Delete
    End Get
    Set(ByVal value As Menu)
        ' Stores the value as passed, Nothing included. No event is raised, so anything that
        ' already copied the old caption keeps showing it until it reads the property again.
        _mnu_Global_Delete = value
    End Set
    End Property

#End Region

#Region "Global Components ListView Column"

    ''' <summary>
    ''' First of five list view column header strings in this region. Like every String field in the
    ''' class, it starts as Nothing rather than an empty string until assigned.
    ''' </summary>
    Private _lsv_clm_IdKey As String
    ''' <summary>
    ''' Every property below carries the same three attributes, except des_Percent, des_Sum,
    ''' des_Event and des_Document. Those four omit DesignerSerializationVisibility and so fall back
    ''' to the default Visible setting.
    ''' </summary>
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Id-Key' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_IdKey As String
        Get
            ' Returned unchanged. Trimming, casing and any fallback text are left to the code that
            ' builds the column.
            Return _lsv_clm_IdKey
        End Get
        Set(ByVal value As String)
            ' Any string is accepted, an empty one included. An empty header stays empty here
            ' because the setter has no check that would replace it.
            _lsv_clm_IdKey = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the column showing when a record was first saved. It pairs with
    ''' _lsv_clm_SaveInfo_New_User, which names the column for who saved it.
    ''' </summary>
    Private _lsv_clm_SaveInfo_New_Date As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datensatz - Neuerfassung - Datum' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_SaveInfo_New_Date As String
        Get
            ' Returns only the header text. The date values in that column come from elsewhere and
            ' are not formatted by this property.
            Return _lsv_clm_SaveInfo_New_Date
        End Get
        Set(ByVal value As String)
            _lsv_clm_SaveInfo_New_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the creation-user column. The four SaveInfo fields form a two-by-two set,
    ''' New or Edit crossed with Date or User, and each is stored separately.
    ''' </summary>
    Private _lsv_clm_SaveInfo_New_User As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datensatz - Neuerfassung - Benutzer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_SaveInfo_New_User As String
        Get
            ' Independent of the date header above. Setting one of the pair leaves the other as it
            ' was, so both need to be assigned.
            Return _lsv_clm_SaveInfo_New_User
        End Get
        Set(ByVal value As String)
            _lsv_clm_SaveInfo_New_User = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the column showing when a record was last changed. It is the Edit
    ''' counterpart of _lsv_clm_SaveInfo_New_Date.
    ''' </summary>
    Private _lsv_clm_SaveInfo_Edit_Date As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datensatz - Änderung - Datum' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_SaveInfo_Edit_Date As String
        Get
            ' Returned as stored, with no link to the New date header, so the two can hold
            ' unrelated wording.
            Return _lsv_clm_SaveInfo_Edit_Date
        End Get
        Set(ByVal value As String)
            _lsv_clm_SaveInfo_Edit_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the last-editing-user column, completing the SaveInfo set of four.
    ''' </summary>
    Private _lsv_clm_SaveInfo_Edit_User As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datensatz - Änderung - Benutzer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_SaveInfo_Edit_User As String
        Get
            Return _lsv_clm_SaveInfo_Edit_User
        End Get
        Set(ByVal value As String)
            ' Overwrites the previous header without keeping it, so the value last assigned wins.
            _lsv_clm_SaveInfo_Edit_User = value
        End Set
    End Property

#End Region

#Region "Global Hint"

    ''' <summary>
    ''' Message text about a record that came in from an external import. The Description tells
    ''' whoever edits it to write #return# where a line break belongs.
    ''' </summary>
    Private _msg_RecordFromExtern As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datensatz wurde von extern importiert - Änderungen oder Löschung kann beim nächsten Import rückgängig gemacht werden' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_RecordFromExtern As String
        Get
            ' Returns the raw text with any #return# placeholders still in it, since neither
            ' accessor replaces them. The code that displays the message must turn each
            ' placeholder into a line break.
            Return _msg_RecordFromExtern
        End Get
        Set(ByVal value As String)
            ' Stored verbatim, placeholders included. A value with no #return# is accepted and
            ' simply shows as one line once substituted.
            _msg_RecordFromExtern = value
        End Set
    End Property

#End Region

#Region "Global Attribute"

    ''' <summary>
    ''' First of the attribute labels for units and regions. The Description names percent with its
    ''' (%) sign as the meaning, but the field holds only the label text assigned to it.
    ''' </summary>
    Private _def_Percent As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Prozent (%)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Percent As String
        Get
            ' Nothing is appended or formatted, so a caller that wants the % sign next to a number
            ' has to add it.
            Return _def_Percent
        End Get
        Set(ByVal value As String)
            _def_Percent = value
        End Set
    End Property

    ''' <summary>
    ''' Currency label field. The Description mentions the euro sign, but no symbol is added here;
    ''' the label is whatever string was assigned.
    ''' </summary>
    Private _def_Currency As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Währungs (€)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Currency As String
        Get
            ' Returned as stored, with no culture-based currency formatting in this accessor.
            Return _def_Currency
        End Get
        Set(ByVal value As String)
            _def_Currency = value
        End Set
    End Property

    ''' <summary>
    ''' Label for minutes, abbreviated "Min." in the Description. It is kept apart from _def_Second
    ''' below, so the two time units are labelled independently.
    ''' </summary>
    Private _def_Minute As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Minuten (Min.)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Minute As String
        Get
            ' Plain read with no pluralisation or unit conversion.
            Return _def_Minute
        End Get
        Set(ByVal value As String)
            _def_Minute = value
        End Set
    End Property

    ''' <summary>
    ''' Label for days. The Description's "Tag(e)" shows one label covering both singular and
    ''' plural, and nothing here chooses between them by count.
    ''' </summary>
    Private _def_Day As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Tag (Tag(e))' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Day As String
        Get
            ' Returns the single stored label whatever quantity the caller is showing.
            Return _def_Day
        End Get
        Set(ByVal value As String)
            _def_Day = value
        End Set
    End Property

    ''' <summary>
    ''' Label for distances, with kilometres given in the Description.
    ''' </summary>
    Private _def_Distance As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Entfernung (km)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Distance As String
        Get
            ' Returned as stored. Any conversion between distance units is outside these
            ' accessors.
            Return _def_Distance
        End Get
        Set(ByVal value As String)
            _def_Distance = value
        End Set
    End Property

    ''' <summary>
    ''' Area label that the Description gives in square metres. _def_TradingArea below is the
    ''' matching label in square kilometres, so the two differ only by their stated unit.
    ''' </summary>
    Private _def_SalesArea As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Fläche (m²)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_SalesArea As String
        Get
            ' Independent of _def_TradingArea, so changing one area label never changes the other.
            Return _def_SalesArea
        End Get
        Set(ByVal value As String)
            _def_SalesArea = value
        End Set
    End Property

    ''' <summary>
    ''' Area label in square kilometres according to its Description, the counterpart of
    ''' _def_SalesArea.
    ''' </summary>
    Private _def_TradingArea As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Fläche (km²)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_TradingArea As String
        Get
            ' Plain read of the stored label.
            Return _def_TradingArea
        End Get
        Set(ByVal value As String)
            _def_TradingArea = value
        End Set
    End Property

    ''' <summary>
    ''' Label for seconds ("Sek." in the Description), the finer partner of _def_Minute.
    ''' </summary>
    Private _def_Second As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Sekunden (Sek.)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Second As String
        Get
            Return _def_Second
        End Get
        Set(ByVal value As String)
            ' Stores the value as given, with no check that it differs from the minute label.
            _def_Second = value
        End Set
    End Property

    ''' <summary>
    ''' First of three region labels: domestic, within the European community, and other foreign
    ''' countries according to the Descriptions. Each is a separate string with no enumeration tying
    ''' them together.
    ''' </summary>
    Private _def_Inland As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Inland' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Inland As String
        Get
            ' Returned as stored. A caller that maps a region value to one of these three labels
            ' must pick the matching property itself.
            Return _def_Inland
        End Get
        Set(ByVal value As String)
            _def_Inland = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the European-community region ("EG-Ausland" in the Description).
    ''' </summary>
    Private _def_Europe As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - EG-Ausland' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Europe As String
        Get
            ' Plain read. Nothing here stops it from holding the same text as the other two region
            ' labels.
            Return _def_Europe
        End Get
        Set(ByVal value As String)
            _def_Europe = value
        End Set
    End Property

    ''' <summary>
    ''' Label for foreign countries outside that group, the third of the region labels.
    ''' </summary>
    Private _def_Overseas As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Ausland' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Overseas As String
        Get
            Return _def_Overseas
        End Get
        Set(ByVal value As String)
            ' Overwrites only this region label and leaves _def_Inland and _def_Europe untouched.
            _def_Overseas = value
        End Set
    End Property

#End Region

#Region "Items"

    ''' <summary>
    ''' First of twelve long month names held as separate fields, not as an array. A caller turning
    ''' a month number into a name must select the matching property, for example month 3 into
    ''' des_Month_Long_03.
    ''' </summary>
    Private _des_Month_Long_01 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 01 - Januar' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_01 As String
        Get
            ' Returns Nothing for a month whose name was never assigned, so a full month list
            ' needs all twelve set.
            Return _des_Month_Long_01
        End Get
        Set(ByVal value As String)
            _des_Month_Long_01 = value
        End Set
    End Property

    ''' <summary>
    ''' February's long name. The two-digit suffix in each field name is the calendar month number.
    ''' </summary>
    Private _des_Month_Long_02 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 02 - Februar' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_02 As String
        Get
            Return _des_Month_Long_02
        End Get
        Set(ByVal value As String)
            _des_Month_Long_02 = value
        End Set
    End Property

    ''' <summary>
    ''' Long name for March. The Description shows the German name, but the field holds whatever
    ''' language was assigned.
    ''' </summary>
    Private _des_Month_Long_03 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 03 - März' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_03 As String
        Get
            Return _des_Month_Long_03
        End Get
        Set(ByVal value As String)
            _des_Month_Long_03 = value
        End Set
    End Property

    Private _des_Month_Long_04 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 04 - April' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_04 As String
        Get
            Return _des_Month_Long_04
        End Get
        Set(ByVal value As String)
            _des_Month_Long_04 = value
        End Set
    End Property

    Private _des_Month_Long_05 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 05 - Mai' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_05 As String
        Get
            Return _des_Month_Long_05
        End Get
        Set(ByVal value As String)
            _des_Month_Long_05 = value
        End Set
    End Property

    Private _des_Month_Long_06 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 06 - Juni' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_06 As String
        Get
            Return _des_Month_Long_06
        End Get
        Set(ByVal value As String)
            _des_Month_Long_06 = value
        End Set
    End Property

    ''' <summary>
    ''' Long name for July. Each month setter is independent, so changing one name leaves the other
    ''' eleven as they were.
    ''' </summary>
    Private _des_Month_Long_07 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 07 - Juli' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_07 As String
        Get
            Return _des_Month_Long_07
        End Get
        Set(ByVal value As String)
            _des_Month_Long_07 = value
        End Set
    End Property

    Private _des_Month_Long_08 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 08 - August' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_08 As String
        Get
            Return _des_Month_Long_08
        End Get
        Set(ByVal value As String)
            _des_Month_Long_08 = value
        End Set
    End Property

    Private _des_Month_Long_09 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 09 - September' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_09 As String
        Get
            Return _des_Month_Long_09
        End Get
        Set(ByVal value As String)
            _des_Month_Long_09 = value
        End Set
    End Property

    Private _des_Month_Long_10 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 10 - Oktober' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_10 As String
        Get
            Return _des_Month_Long_10
        End Get
        Set(ByVal value As String)
            _des_Month_Long_10 = value
        End Set
    End Property

    Private _des_Month_Long_11 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 11 - November' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_11 As String
        Get
            Return _des_Month_Long_11
        End Get
        Set(ByVal value As String)
            _des_Month_Long_11 = value
        End Set
    End Property

    ''' <summary>
    ''' Long name for December, the last of the twelve long-month fields.
    ''' </summary>
    Private _des_Month_Long_12 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 12 - Dezember' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Long_12 As String
        Get
            ' Ends the long-name set. Nothing in this class caps the numbering at 12; that limit
            ' exists only because no thirteenth property is declared.
            Return _des_Month_Long_12
        End Get
        Set(ByVal value As String)
            _des_Month_Long_12 = value
        End Set
    End Property

    ''' <summary>
    ''' First of twelve short month names. Its Description is word for word the same as the long
    ''' January one, so only the property name tells the two apart in a property grid.
    ''' </summary>
    Private _des_Month_Short_01 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 01 - Januar' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_01 As String
        Get
            ' Returned as stored. No shortening of the long name takes place here, so a short name
            ' that was never assigned reads as Nothing.
            Return _des_Month_Short_01
        End Get
        Set(ByVal value As String)
            _des_Month_Short_01 = value
        End Set
    End Property

    ''' <summary>
    ''' Short name for February, held separately from des_Month_Long_02.
    ''' </summary>
    Private _des_Month_Short_02 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 02 - Februar' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_02 As String
        Get
            Return _des_Month_Short_02
        End Get
        Set(ByVal value As String)
            _des_Month_Short_02 = value
        End Set
    End Property

    Private _des_Month_Short_03 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 03 - März' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_03 As String
        Get
            Return _des_Month_Short_03
        End Get
        Set(ByVal value As String)
            _des_Month_Short_03 = value
        End Set
    End Property

    Private _des_Month_Short_04 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 04 - April' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_04 As String
        Get
            Return _des_Month_Short_04
        End Get
        Set(ByVal value As String)
            _des_Month_Short_04 = value
        End Set
    End Property

    Private _des_Month_Short_05 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 05 - Mai' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_05 As String
        Get
            Return _des_Month_Short_05
        End Get
        Set(ByVal value As String)
            _des_Month_Short_05 = value
        End Set
    End Property

    ''' <summary>
    ''' Short name for June. Short names have no length limit here, so an assigned value may be as
    ''' long as the long name.
    ''' </summary>
    Private _des_Month_Short_06 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 06 - Juni' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_06 As String
        Get
            Return _des_Month_Short_06
        End Get
        Set(ByVal value As String)
            _des_Month_Short_06 = value
        End Set
    End Property

    Private _des_Month_Short_07 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 07 - Juli' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_07 As String
        Get
            Return _des_Month_Short_07
        End Get
        Set(ByVal value As String)
            _des_Month_Short_07 = value
        End Set
    End Property

    Private _des_Month_Short_08 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 08 - August' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_08 As String
        Get
            Return _des_Month_Short_08
        End Get
        Set(ByVal value As String)
            _des_Month_Short_08 = value
        End Set
    End Property

    Private _des_Month_Short_09 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 09 - September' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_09 As String
        Get
            Return _des_Month_Short_09
        End Get
        Set(ByVal value As String)
            _des_Month_Short_09 = value
        End Set
    End Property

    Private _des_Month_Short_10 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 10 - Oktober' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_10 As String
        Get
            Return _des_Month_Short_10
        End Get
        Set(ByVal value As String)
            _des_Month_Short_10 = value
        End Set
    End Property

    Private _des_Month_Short_11 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 11 - November' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_11 As String
        Get
            Return _des_Month_Short_11
        End Get
        Set(ByVal value As String)
            _des_Month_Short_11 = value
        End Set
    End Property

    ''' <summary>
    ''' Short name for December, the last of the twelve short-month fields.
    ''' </summary>
    Private _des_Month_Short_12 As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 12 - Dezember' an")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_Month_Short_12 As String
        Get
            ' Ends the short-name set, which is indexed 01 to 12 like the long names.
            Return _des_Month_Short_12
        End Get
        Set(ByVal value As String)
            _des_Month_Short_12 = value
        End Set
    End Property

    ''' <summary>
    ''' Label for percentage values. Unlike _def_Percent, this property has no
    ''' DesignerSerializationVisibility attribute and uses the default serialization.
    ''' </summary>
    Private _des_Percent As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Prozentual (%)' an.")>
    Public Overrides Property des_Percent As String
        Get
            ' Independent of _def_Percent, so the two percent labels can differ.
            Return _des_Percent
        End Get
        Set(ByVal value As String)
            _des_Percent = value
        End Set
    End Property

    ''' <summary>
    ''' Label for a sum or total. Like des_Percent, it carries only Category and Description.
    ''' </summary>
    Private _des_Sum As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Summe' an.")>
    Public Overrides Property des_Sum As String
        Get
            ' Plain read of the stored label, with no totals worked out here.
            Return _des_Sum
        End Get
        Set(ByVal value As String)
            _des_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Label for an event, again with only Category and Description attributes.
    ''' </summary>
    Private _des_Event As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Ereignis' an.")>
    Public Overrides Property des_Event As String
        Get
            Return _des_Event
        End Get
        Set(ByVal value As String)
            _des_Event = value
        End Set
    End Property

    ''' <summary>
    ''' Label for a voucher or document ("Beleg" in the Description), the last of the four
    ''' properties without the serialization attribute.
    ''' </summary>
    Private _des_Document As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Beleg' an.")>
    Public Overrides Property des_Document As String
        Get
            ' Returned as stored.
            Return _des_Document
        End Get
        Set(ByVal value As String)
            _des_Document = value
        End Set
    End Property

    ''' <summary>
    ''' Text stating that a record was deleted. Unlike the four labels before it, it again carries
    ''' Content serialization visibility.
    ''' </summary>
    Private _des_RecordDelete As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Datensatz wurde gelöscht' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property des_RecordDelete As String
        Get
            ' Only the wording comes from here. Whether and when it is shown depends on the
            ' caller.
            Return _des_RecordDelete
        End Get
        Set(ByVal value As String)
            _des_RecordDelete = value
        End Set
    End Property

#End Region

#Region "Messages"

    ''' <summary>
    ''' Subject line for a test e-mail. It is used with _msg_TestMailBody, and each of the two is
    ''' stored and read separately.
    ''' </summary>
    Private _msg_TestMailSubject As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Betreff - Testmail' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_TestMailSubject As String
        Get
            ' Returned as is. Any date or sender text in a subject has to be added by the code
            ' that builds the mail.
            Return _msg_TestMailSubject
        End Get
        Set(ByVal value As String)
            _msg_TestMailSubject = value
        End Set
    End Property

    ''' <summary>
    ''' Body text for the test e-mail, paired with the subject field above.
    ''' </summary>
    Private _msg_TestMailBody As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Text - Testmail' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_TestMailBody As String
        Get
            ' Returns the raw body with no placeholder handling in this accessor.
            Return _msg_TestMailBody
        End Get
        Set(ByVal value As String)
            _msg_TestMailBody = value
        End Set
    End Property

    ''' <summary>
    ''' Confirmation text after a test e-mail is sent. Its Description lists two placeholders,
    ''' #return# for a line break and #mailadresse# for the address.
    ''' </summary>
    Private _msg_TestMailSent As String
    <System.ComponentModel.Category("Global")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Text - Testmail gesendet' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch | #mailadresse# - für Mail-Adresse")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_TestMailSent As String
        Get
            ' Returns the text with both placeholders untouched. The code that shows it must
            ' replace #mailadresse# with the recipient address and #return# with a line break.
            Return _msg_TestMailSent
        End Get
        Set(ByVal value As String)
            ' Stored verbatim, whether it contains both placeholders, one or neither.
            _msg_TestMailSent = value
        End Set
    End Property

#End Region

#Region "Global Article-Text-Transfer"

    ''' <summary>
    ''' Six Text-typed labels follow, grouped under their own category,
    ''' Global_ArticleTextTransferSelection, apart from "Global". Going by the Descriptions, each
    ''' names one document type for article-text transfer: offer, order, delivery note, invoice,
    ''' credit note and purchase order.
    ''' </summary>
    Private _lbl_Global_ArticleTextTransferSelection_Offering As Text
    <System.ComponentModel.Category("Global_ArticleTextTransferSelection")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Angebot' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_ArticleTextTransferSelection_Offering As Text
    Get
        ' Returns the stored Text instance as is, or Nothing if none was assigned.
        Return _lbl_Global_ArticleTextTransferSelection_Offering
    End Get
    Set(ByVal value As Text)
        _lbl_Global_ArticleTextTransferSelection_Offering = value
    End Set
    End Property

    ''' <summary>
    ''' Label for the order case, "Auftrag" in the Description.
    ''' _lbl_Global_ArticleTextTransferSelection_Booking is the separate label for "Bestellung".
    ''' </summary>
    Private _lbl_Global_ArticleTextTransferSelection_Order As Text
    <System.ComponentModel.Category("Global_ArticleTextTransferSelection")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Auftrag' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_ArticleTextTransferSelection_Order As Text
    Get
        Return _lbl_Global_ArticleTextTransferSelection_Order
    End Get
    Set(ByVal value As Text)
        _lbl_Global_ArticleTextTransferSelection_Order = value
    End Set
    End Property

    ''' <summary>
    ''' Label for the delivery-note case.
    ''' </summary>
    Private _lbl_Global_ArticleTextTransferSelection_Delivery As Text
    <System.ComponentModel.Category("Global_ArticleTextTransferSelection")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Lieferschein' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_ArticleTextTransferSelection_Delivery As Text
    Get
        Return _lbl_Global_ArticleTextTransferSelection_Delivery
    End Get
    Set(ByVal value As Text)
        _lbl_Global_ArticleTextTransferSelection_Delivery = value
    End Set
    End Property

    ''' <summary>
    ''' Label for the invoice case, "Rechnung" in the Description.
    ''' </summary>
    Private _lbl_Global_ArticleTextTransferSelection_Bill As Text
    <System.ComponentModel.Category("Global_ArticleTextTransferSelection")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Rechnung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_ArticleTextTransferSelection_Bill As Text
    Get
        Return _lbl_Global_ArticleTextTransferSelection_Bill
    End Get
    Set(ByVal value As Text)
        _lbl_Global_ArticleTextTransferSelection_Bill = value
    End Set
    End Property

    ''' <summary>
    ''' Label for the credit-note case, "Gutschrift" in the Description.
    ''' </summary>
    Private _lbl_Global_ArticleTextTransferSelection_Credit As Text
    <System.ComponentModel.Category("Global_ArticleTextTransferSelection")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Gutschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_ArticleTextTransferSelection_Credit As Text
    Get
        Return _lbl_Global_ArticleTextTransferSelection_Credit
    End Get
    Set(ByVal value As Text)
        _lbl_Global_ArticleTextTransferSelection_Credit = value
    End Set
    End Property

    ''' <summary>
    ''' Label that the Description ties to "Bestellung", a purchase order, despite its Booking name.
    ''' It is the last of the six transfer-selection labels.
    ''' </summary>
    Private _lbl_Global_ArticleTextTransferSelection_Booking As Text
    <System.ComponentModel.Category("Global_ArticleTextTransferSelection")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Artikeltext Übernahme - Bei Bestellung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_ArticleTextTransferSelection_Booking As Text
    Get
        Return _lbl_Global_ArticleTextTransferSelection_Booking
    End Get
    Set(ByVal value As Text)
        ' Replaces only this label. The other five transfer labels keep their own instances.
        _lbl_Global_ArticleTextTransferSelection_Booking = value
    End Set
    End Property

#End Region

End Class
