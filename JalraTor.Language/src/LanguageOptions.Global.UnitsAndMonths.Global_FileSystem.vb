' Holds one language's display texts as settable properties: unit and region labels, long and
' short month names, general captions and messages, agent-type titles, and file-system
' context-menu entries typed as Menu. Each property is a Public Overridable pass-through over a
' class-level field with the same name plus a leading underscore. The getter returns that field
' and the setter stores the incoming value, with no validation, trimming, defaulting or change
' notification. Nothing shown here assigns the fields, so each String property reads Nothing until
' a caller sets it, and assignments may come in any order. The System.ComponentModel attributes
' are metadata for designers and property grids and do not change what the accessors do.
Imports JalraTor.Enumeration

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Global"

#Region "Table - Attributs"

#Region "Attribut - Tag (Tag(e))"
    ''' <summary>
    ''' Backing field for def_Day. Like every field in this class it is declared with Dim at class
    ''' level, which makes it Private, so other types reach it only through the property. As a
    ''' String it starts as Nothing, so callers that concatenate, measure or compare it before
    ''' assignment must allow for that.
    ''' </summary>
    Dim _def_Day As String
    ''' <summary>
    ''' Category files the property under "Global" in a property grid, and Description supplies the
    ''' German help line shown for it. DesignerSerializationVisibility.Content is the setting a
    ''' designer reads when writing the value out. None of the properties here carries an Implements
    ''' clause, so none of them answers a call made through iLanguage_KanBan.
    ''' </summary>
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Tag (Tag(e))' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Day As String
        Get
            ' Returns the field as it stands; when nothing has been assigned the result is
            ' Nothing, not a fallback text.
            Return _def_Day
        End Get
        Set(ByVal value As String)
            ' Stores the incoming value with no check, so Nothing or an empty string are accepted,
            ' and the last assignment replaces any earlier one.
            _def_Day = value
        End Set
    End Property
#End Region

#Region "Attribut - Werktag (Tag(e))"
    ''' <summary>
    ''' Kept apart from _def_Day, so a language can label working days and calendar days
    ''' differently; neither value is derived from the other.
    ''' </summary>
    Dim _def_WorkingDay As String
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Werktag (Tag(e))' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_WorkingDay As String
        Get
            ' Plain read of the field; no day arithmetic or formatting happens here.
            Return _def_WorkingDay
        End Get
        Set(ByVal value As String)
            _def_WorkingDay = value
        End Set
    End Property
#End Region

#Region "Attribut - Entfernung (km)"
    ''' <summary>
    ''' Label for distances. The unit km appears only in the region title and the Description. The
    ''' property neither appends nor enforces it, so the stored text must carry whatever unit
    ''' wording should be shown.
    ''' </summary>
    Dim _def_Distance As String
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Entfernung (km)' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Distance As String
        Get
            ' Returns the label text alone; any number it describes is combined with it outside
            ' this class.
            Return _def_Distance
        End Get
        Set(ByVal value As String)
            _def_Distance = value
        End Set
    End Property
#End Region

#Region "Attribut - Fläche (m²)"
    ''' <summary>
    ''' Together with _def_TradingArea this forms a pair of area labels that, by their Descriptions,
    ''' differ in unit: this one is for m² and the other for km². The property names do not show the
    ''' unit, so swapping the two values would put the wrong unit on a figure without any error.
    ''' </summary>
    Dim _def_SalesArea As String
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Fläche (m²)' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_SalesArea As String
        Get
            Return _def_SalesArea
        End Get
        Set(ByVal value As String)
            _def_SalesArea = value
        End Set
    End Property
#End Region

#Region "Attribut - Fläche (km²)"
    ''' <summary>
    ''' Second field of the area pair described above, for the km² scale. It is stored
    ''' independently, so changing one area label never affects the other.
    ''' </summary>
    Dim _def_TradingArea As String
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Fläche (km²)' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_TradingArea As String
        Get
            Return _def_TradingArea
        End Get
        Set(ByVal value As String)
            _def_TradingArea = value
        End Set
    End Property
#End Region

#Region "Attribut - Sekunden (Sek.)"
    ''' <summary>
    ''' Label for seconds. The Description gives the abbreviation Sek. as the German form, but the
    ''' property accepts any text, long or abbreviated.
    ''' </summary>
    Dim _def_Second As String
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Sekunden (Sek.)' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Second As String
        Get
            ' Returns the stored label; no pluralisation or abbreviation is applied.
            Return _def_Second
        End Get
        Set(ByVal value As String)
            _def_Second = value
        End Set
    End Property
#End Region

#Region "Attribut - Inland"
    ''' <summary>
    ''' First of three region labels (Inland, EG-Ausland, Ausland), each held in its own field. The
    ''' class does not require them to differ or all three to be filled, so a caller choosing among
    ''' them must cope with any one being Nothing.
    ''' </summary>
    Dim _def_Inland As String
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Inland' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Inland As String
        Get
            Return _def_Inland
        End Get
        Set(ByVal value As String)
            _def_Inland = value
        End Set
    End Property
#End Region

#Region "Attribut - EG-Ausland"
    ''' <summary>
    ''' Second region label. Its property name is def_Europe, while its Description calls it
    ''' EG-Ausland. Search by the property name, because the description text does not contain it.
    ''' </summary>
    Dim _def_Europe As String
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - EG-Ausland' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Europe As String
        Get
            Return _def_Europe
        End Get
        Set(ByVal value As String)
            _def_Europe = value
        End Set
    End Property
#End Region

#Region "Attribut - Ausland"
    ''' <summary>
    ''' Third region label. Its property name is def_Overseas, while its Description calls it
    ''' Ausland. It is set and read independently of the other two.
    ''' </summary>
    Dim _def_Overseas As String
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Ausland' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Overseas As String
        Get
            Return _def_Overseas
        End Get
        Set(ByVal value As String)
            _def_Overseas = value
        End Set
    End Property
#End Region

#Region "Attribut - Gigabyte"
    ''' <summary>
    ''' Size-unit label. It holds only the word for the unit; converting byte counts into that unit
    ''' is not done here.
    ''' </summary>
    Dim _def_Gigabyte As String
    <System.ComponentModel.Category("Global"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Gigabyte' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Gigabyte As String
        Get
            Return _def_Gigabyte
        End Get
        Set(ByVal value As String)
            _def_Gigabyte = value
        End Set
    End Property
#End Region

#End Region

#Region "Table - Calendar"

#Region "Month - Long"

#Region "01 - Januar"
    ''' <summary>
    ''' First of twelve long month-name fields. The two-digit suffix follows the month number given
    ''' in each Description, 01 for January through 12 for December. Any code that builds a property
    ''' name from a month number must therefore zero-pad, so that month 3 becomes des_Month_Long_03
    ''' rather than des_Month_Long_3.
    ''' </summary>
    Dim _des_Month_Long_01 As String
    ''' <summary>
    ''' The help text names the month in German, but the stored value is whatever month name the
    ''' language in use needs.
    ''' </summary>
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 01 - Januar' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_01 As String
        Get
            Return _des_Month_Long_01
        End Get
        Set(ByVal value As String)
            _des_Month_Long_01 = value
        End Set
    End Property
#End Region

#Region "02 - Februar"
    ''' <summary>
    ''' February's long name. Each month has its own field, so no array or list links the twelve,
    ''' and an index lookup is impossible without a name-based or explicit mapping.
    ''' </summary>
    Dim _des_Month_Long_02 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 02 - Februar' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_02 As String
        Get
            Return _des_Month_Long_02
        End Get
        Set(ByVal value As String)
            _des_Month_Long_02 = value
        End Set
    End Property
#End Region

#Region "03 - März"
    ''' <summary>
    ''' March's long name. The Description text contains the umlaut in "März", so editing tools must
    ''' preserve the file's character encoding for that help line to survive.
    ''' </summary>
    Dim _des_Month_Long_03 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 03 - März' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_03 As String
        Get
            Return _des_Month_Long_03
        End Get
        Set(ByVal value As String)
            _des_Month_Long_03 = value
        End Set
    End Property
#End Region

#Region "04 - April"
    ''' <summary>
    ''' April's long name; it follows the same pass-through pattern with no fallback to a culture's
    ''' built-in month names.
    ''' </summary>
    Dim _des_Month_Long_04 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 04 - April' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_04 As String
        Get
            Return _des_Month_Long_04
        End Get
        Set(ByVal value As String)
            _des_Month_Long_04 = value
        End Set
    End Property
#End Region

#Region "05 - Mai"
    ''' <summary>
    ''' May's long name.
    ''' </summary>
    Dim _des_Month_Long_05 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 05 - Mai' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_05 As String
        Get
            Return _des_Month_Long_05
        End Get
        Set(ByVal value As String)
            _des_Month_Long_05 = value
        End Set
    End Property
#End Region

#Region "06 - Juni"
    ''' <summary>
    ''' June's long name.
    ''' </summary>
    Dim _des_Month_Long_06 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 06 - Juni' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_06 As String
        Get
            Return _des_Month_Long_06
        End Get
        Set(ByVal value As String)
            _des_Month_Long_06 = value
        End Set
    End Property
#End Region

#Region "07 - Juli"
    ''' <summary>
    ''' July's long name.
    ''' </summary>
    Dim _des_Month_Long_07 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 07 - Juli' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_07 As String
        Get
            Return _des_Month_Long_07
        End Get
        Set(ByVal value As String)
            _des_Month_Long_07 = value
        End Set
    End Property
#End Region

#Region "08 - August"
    ''' <summary>
    ''' August's long name.
    ''' </summary>
    Dim _des_Month_Long_08 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 08 - August' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_08 As String
        Get
            Return _des_Month_Long_08
        End Get
        Set(ByVal value As String)
            _des_Month_Long_08 = value
        End Set
    End Property
#End Region

#Region "09 - September"
    ''' <summary>
    ''' September's long name.
    ''' </summary>
    Dim _des_Month_Long_09 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 09 - September' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_09 As String
        Get
            Return _des_Month_Long_09
        End Get
        Set(ByVal value As String)
            _des_Month_Long_09 = value
        End Set
    End Property
#End Region

#Region "10 - Oktober"
    ''' <summary>
    ''' October's long name, the first of three months whose suffix needs no padding.
    ''' </summary>
    Dim _des_Month_Long_10 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 10 - Oktober' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_10 As String
        Get
            Return _des_Month_Long_10
        End Get
        Set(ByVal value As String)
            _des_Month_Long_10 = value
        End Set
    End Property
#End Region

#Region "11 - November"
    ''' <summary>
    ''' November's long name.
    ''' </summary>
    Dim _des_Month_Long_11 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 11 - November' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_11 As String
        Get
            Return _des_Month_Long_11
        End Get
        Set(ByVal value As String)
            _des_Month_Long_11 = value
        End Set
    End Property
#End Region

#Region "12 - Dezember"
    ''' <summary>
    ''' December closes the long set. There is no 00 or 13 entry, so a month number outside 1 to 12
    ''' has no matching property.
    ''' </summary>
    Dim _des_Month_Long_12 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 12 - Dezember' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Long_12 As String
        Get
            Return _des_Month_Long_12
        End Get
        Set(ByVal value As String)
            _des_Month_Long_12 = value
        End Set
    End Property
#End Region

#End Region

#Region "Month - Short"

#Region "01 - Januar"
    ''' <summary>
    ''' First of twelve short month-name fields, numbered the same way as the long set. Their
    ''' Description texts match the long set word for word, so in a property grid only the Long or
    ''' Short part of the name tells a pair apart.
    ''' </summary>
    Dim _des_Month_Short_01 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 01 - Januar' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_01 As String
        Get
            ' Returns the short form as stored; nothing truncates the long name to produce it, so
            ' both forms must be assigned separately.
            Return _des_Month_Short_01
        End Get
        Set(ByVal value As String)
            _des_Month_Short_01 = value
        End Set
    End Property
#End Region

#Region "02 - Februar"
    ''' <summary>
    ''' February's short name. It is independent of des_Month_Long_02, and updating one leaves the
    ''' other unchanged.
    ''' </summary>
    Dim _des_Month_Short_02 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 02 - Februar' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_02 As String
        Get
            Return _des_Month_Short_02
        End Get
        Set(ByVal value As String)
            _des_Month_Short_02 = value
        End Set
    End Property
#End Region

#Region "03 - März"
    ''' <summary>
    ''' March's short name.
    ''' </summary>
    Dim _des_Month_Short_03 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 03 - März' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_03 As String
        Get
            Return _des_Month_Short_03
        End Get
        Set(ByVal value As String)
            _des_Month_Short_03 = value
        End Set
    End Property
#End Region

#Region "04 - April"
    ''' <summary>
    ''' April's short name.
    ''' </summary>
    Dim _des_Month_Short_04 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 04 - April' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_04 As String
        Get
            Return _des_Month_Short_04
        End Get
        Set(ByVal value As String)
            _des_Month_Short_04 = value
        End Set
    End Property
#End Region

#Region "05 - Mai"
    ''' <summary>
    ''' May's short name. For some languages the short and long forms may be identical text, and the
    ''' class allows that.
    ''' </summary>
    Dim _des_Month_Short_05 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 05 - Mai' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_05 As String
        Get
            Return _des_Month_Short_05
        End Get
        Set(ByVal value As String)
            _des_Month_Short_05 = value
        End Set
    End Property
#End Region

#Region "06 - Juni"
    ''' <summary>
    ''' June's short name.
    ''' </summary>
    Dim _des_Month_Short_06 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 06 - Juni' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_06 As String
        Get
            Return _des_Month_Short_06
        End Get
        Set(ByVal value As String)
            _des_Month_Short_06 = value
        End Set
    End Property
#End Region

#Region "07 - Juli"
    ''' <summary>
    ''' July's short name.
    ''' </summary>
    Dim _des_Month_Short_07 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 07 - Juli' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_07 As String
        Get
            Return _des_Month_Short_07
        End Get
        Set(ByVal value As String)
            _des_Month_Short_07 = value
        End Set
    End Property
#End Region

#Region "08 - August"
    ''' <summary>
    ''' August's short name.
    ''' </summary>
    Dim _des_Month_Short_08 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 08 - August' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_08 As String
        Get
            Return _des_Month_Short_08
        End Get
        Set(ByVal value As String)
            _des_Month_Short_08 = value
        End Set
    End Property
#End Region

#Region "09 - September"
    ''' <summary>
    ''' September's short name.
    ''' </summary>
    Dim _des_Month_Short_09 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 09 - September' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_09 As String
        Get
            Return _des_Month_Short_09
        End Get
        Set(ByVal value As String)
            _des_Month_Short_09 = value
        End Set
    End Property
#End Region

#Region "10 - Oktober"
    ''' <summary>
    ''' October's short name.
    ''' </summary>
    Dim _des_Month_Short_10 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 10 - Oktober' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_10 As String
        Get
            Return _des_Month_Short_10
        End Get
        Set(ByVal value As String)
            _des_Month_Short_10 = value
        End Set
    End Property
#End Region

#Region "11 - November"
    ''' <summary>
    ''' November's short name.
    ''' </summary>
    Dim _des_Month_Short_11 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 11 - November' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_11 As String
        Get
            Return _des_Month_Short_11
        End Get
        Set(ByVal value As String)
            _des_Month_Short_11 = value
        End Set
    End Property
#End Region

#Region "12 - Dezember"
    ''' <summary>
    ''' December's short name closes the short set, giving twelve long and twelve short month fields
    ''' in all.
    ''' </summary>
    Dim _des_Month_Short_12 As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Monat - 12 - Dezember' an"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_Month_Short_12 As String
        Get
            Return _des_Month_Short_12
        End Get
        Set(ByVal value As String)
            _des_Month_Short_12 = value
        End Set
    End Property
#End Region

#End Region
#End Region

#Region "Prozentual (%)"
    ''' <summary>
    ''' From here through des_Document the captions carry only Category and Description, without the
    ''' DesignerSerializationVisibility attribute used on most other properties here.
    ''' </summary>
    Dim _des_Percent As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Prozentual (%)' an.")>
    Public Overridable Property des_Percent As String
        Get
            ' The percent caption is returned as stored; nothing here adds a percent sign to a
            ' value.
            Return _des_Percent
        End Get
        Set(ByVal value As String)
            _des_Percent = value
        End Set
    End Property
#End Region

#Region "Summe"
    ''' <summary>
    ''' Caption for a total. The class computes no sums; it only holds the word.
    ''' </summary>
    Dim _des_Sum As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Summe' an.")>
    Public Overridable Property des_Sum As String
        Get
            Return _des_Sum
        End Get
        Set(ByVal value As String)
            _des_Sum = value
        End Set
    End Property
#End Region

#Region "Ereignis"
    ''' <summary>
    ''' Caption for an event. It is a single string, so there is no separate plural form.
    ''' </summary>
    Dim _des_Event As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Ereignis' an.")>
    Public Overridable Property des_Event As String
        Get
            Return _des_Event
        End Get
        Set(ByVal value As String)
            _des_Event = value
        End Set
    End Property
#End Region

#Region "Ticket"
    ''' <summary>
    ''' Caption for a ticket, stored like the others with no key or identifier attached.
    ''' </summary>
    Dim _des_Ticket As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Ticket' an.")>
    Public Overridable Property des_Ticket As String
        Get
            Return _des_Ticket
        End Get
        Set(ByVal value As String)
            _des_Ticket = value
        End Set
    End Property
#End Region

#Region "Historie"
    ''' <summary>
    ''' Caption for a history view or entry, held as plain text.
    ''' </summary>
    Dim _des_History As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Historie' an.")>
    Public Overridable Property des_History As String
        Get
            Return _des_History
        End Get
        Set(ByVal value As String)
            _des_History = value
        End Set
    End Property
#End Region

#Region "Beleg"
    ''' <summary>
    ''' Caption for a document or voucher. Its property name is des_Document and its Description
    ''' uses Beleg, so search by name when locating uses.
    ''' </summary>
    Dim _des_Document As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Beleg' an.")>
    Public Overridable Property des_Document As String
        Get
            Return _des_Document
        End Get
        Set(ByVal value As String)
            _des_Document = value
        End Set
    End Property
#End Region

#Region "Datensatz wurde gelöscht"
    ''' <summary>
    ''' Message text for a deleted record. The attribute set again includes
    ''' DesignerSerializationVisibility, unlike the five captions just above.
    ''' </summary>
    Dim _des_RecordDelete As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Datensatz wurde gelöscht' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property des_RecordDelete As String
        Get
            ' The message is returned verbatim; any record detail a caller wants in it must be
            ' added outside this class.
            Return _des_RecordDelete
        End Get
        Set(ByVal value As String)
            _des_RecordDelete = value
        End Set
    End Property
#End Region

#Region "E-Mail Betreff - Testmail"
    ''' <summary>
    ''' Subject line for the test mail, paired with _msg_TestMailBody. The two are set
    ''' independently, so one can be filled while the other stays Nothing.
    ''' </summary>
    Dim _msg_TestMailSubject As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Betreff - Testmail' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_TestMailSubject As String
        Get
            ' Returns the subject exactly as stored, with no trimming and no line-break handling.
            Return _msg_TestMailSubject
        End Get
        Set(ByVal value As String)
            _msg_TestMailSubject = value
        End Set
    End Property
#End Region

#Region "E-Mail Text - Testmail"
    ''' <summary>
    ''' Body text for the test mail. It is a single String, so any line structure must already be
    ''' inside the stored value.
    ''' </summary>
    Dim _msg_TestMailBody As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Text - Testmail' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_TestMailBody As String
        Get
            Return _msg_TestMailBody
        End Get
        Set(ByVal value As String)
            _msg_TestMailBody = value
        End Set
    End Property
#End Region

#Region "E-Mail Text - Testmail gesendet"
    ''' <summary>
    ''' Confirmation text for a sent test mail. Its Description lists the tokens #return# for a line
    ''' break and #mailadresse# for the address. The setter stores those tokens untouched, so the
    ''' getter returns them literally and replacement has to happen in whatever code displays the
    ''' text.
    ''' </summary>
    Dim _msg_TestMailSent As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Text - Testmail gesendet' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch | #mailadresse# - für Mail-Adresse"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_TestMailSent As String
        Get
            ' The raw text with placeholders still in place is what comes back here; for example,
            ' "Sent to #mailadresse#" is returned with the token unchanged.
            Return _msg_TestMailSent
        End Get
        Set(ByVal value As String)
            _msg_TestMailSent = value
        End Set
    End Property
#End Region

#Region "Global - Auswahl - zu viele Kriterien ausgewählt"
    ''' <summary>
    ''' Message shown when too many criteria are selected. Its Description allows only the #return#
    ''' token, so text containing #mailadresse# here gets no documented replacement.
    ''' </summary>
    Dim _msg_Global_Statistic_ToManySelection As String
    <System.ComponentModel.Category("Global"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Global - Auswahl - zu viele Kriterien ausgewählt' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Global_Statistic_ToManySelection As String
        Get
            Return _msg_Global_Statistic_ToManySelection
        End Get
        Set(ByVal value As String)
            ' Stores the message with its placeholders as given; no count or limit of criteria is
            ' kept in this class.
            _msg_Global_Statistic_ToManySelection = value
        End Set
    End Property
#End Region

#End Region

#Region "Enum AgentType"

#Region "Vertreter"
    ''' <summary>
    ''' Category "Enum" groups the three agent-type titles apart from the "Global" texts. There is
    ''' one string per member name Agent, CallCenter and ToShedule, and the class keeps no link to
    ''' any enumeration value, so matching a value to its title is left to callers.
    ''' </summary>
    Dim _enum_AgentType_Agent As String
    <System.ComponentModel.Category("Enum"),
     System.ComponentModel.Description("Hier geben Sie den Title für die Enum. von 'Vertreter' ein.")>
    Public Overridable Property enum_AgentType_Agent As String
        Get
            ' Returns only the title text; it does not convert from or to an enumeration member.
            Return _enum_AgentType_Agent
        End Get
        Set(ByVal value As String)
            _enum_AgentType_Agent = value
        End Set
    End Property
#End Region

#Region "Call-Center"
    ''' <summary>
    ''' Title for the call-centre agent type, stored independently of the other two titles.
    ''' </summary>
    Dim _enum_AgentType_CallCenter As String
    <System.ComponentModel.Category("Enum"),
     System.ComponentModel.Description("Hier geben Sie den Title für die Enum. von 'Call-Center' ein.")>
    Public Overridable Property enum_AgentType_CallCenter As String
        Get
            Return _enum_AgentType_CallCenter
        End Get
        Set(ByVal value As String)
            _enum_AgentType_CallCenter = value
        End Set
    End Property
#End Region

#Region "Terminierer"
    ''' <summary>
    ''' Title for the scheduler agent type. The property name is spelled ToShedule, and any code
    ''' that looks the property up by name must use that exact spelling.
    ''' </summary>
    Dim _enum_AgentType_ToShedule As String
    <System.ComponentModel.Category("Enum"),
     System.ComponentModel.Description("Hier geben Sie den Title für die Enum. von 'Terminierer' ein.")>
    Public Overridable Property enum_AgentType_ToShedule As String
        Get
            Return _enum_AgentType_ToShedule
        End Get
        Set(ByVal value As String)
            _enum_AgentType_ToShedule = value
        End Set
    End Property
#End Region

#End Region

#Region "Global - FileSystem"

#Region "Neuer Ordner"
    ''' <summary>
    ''' From here the properties are typed Menu rather than String, under Category
    ''' "Global_FileSystem". Each holds whatever a Menu value carries for one file-system
    ''' context-menu entry, and the accessors store and return that value as given.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_FolderNew As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Neuer Ordner' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FolderNew As Menu
        Get
            ' Returns the stored Menu value; no menu entry is built or cloned on read.
            Return _cmnu_Global_FileSystem_FolderNew
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_FolderNew = value
        End Set
    End Property
#End Region

#Region "Ordner umbenennen"
    ''' <summary>
    ''' Entry for renaming a folder, kept separate from the file rename entry further down, so
    ''' folders and files can carry different captions.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_FolderRename As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Ordner umbenennen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FolderRename As Menu
        Get
            Return _cmnu_Global_FileSystem_FolderRename
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_FolderRename = value
        End Set
    End Property
#End Region

#Region "Ordner löschen"
    ''' <summary>
    ''' Entry for deleting a folder, separate from _cmnu_Global_FileSystem_FileDelete, so the two
    ''' deletions can be labelled differently.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_FolderDelete As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Ordner löschen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FolderDelete As Menu
        Get
            Return _cmnu_Global_FileSystem_FolderDelete
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_FolderDelete = value
        End Set
    End Property
#End Region

#Region "Datei hinzufügen"
    ''' <summary>
    ''' Entry for adding an existing file; scanning a file in has its own field next.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_FileAdd As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei hinzufügen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FileAdd As Menu
        Get
            Return _cmnu_Global_FileSystem_FileAdd
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_FileAdd = value
        End Set
    End Property
#End Region

#Region "Datei einscannen"
    ''' <summary>
    ''' Entry for adding a file by scanner, distinct from the plain add entry above, so each can be
    ''' changed without affecting the other.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_FileAddPerScanner As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei einscannen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FileAddPerScanner As Menu
        Get
            Return _cmnu_Global_FileSystem_FileAddPerScanner
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_FileAddPerScanner = value
        End Set
    End Property
#End Region

#Region "Datei öffnen"
    ''' <summary>
    ''' Entry for opening a file.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_FileOpen As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei öffnen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FileOpen As Menu
        Get
            Return _cmnu_Global_FileSystem_FileOpen
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_FileOpen = value
        End Set
    End Property
#End Region

#Region "E-Rechnung öffnen"
    ''' <summary>
    ''' Entry for opening an electronic invoice. Its Description text is the same as the FileOpen
    ''' entry's, so in a property grid only the property name tells the two apart.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_OpenEBill As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei öffnen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_OpenEBill As Menu
        Get
            Return _cmnu_Global_FileSystem_OpenEBill
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_OpenEBill = value
        End Set
    End Property
#End Region

#Region "Neue Datei"
    ''' <summary>
    ''' Entry for creating a new file, next to the open entries but stored independently.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_FileNew As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Neue Datei' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FileNew As Menu
        Get
            Return _cmnu_Global_FileSystem_FileNew
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_FileNew = value
        End Set
    End Property
#End Region

#Region "Datei umbenennen"
    ''' <summary>
    ''' Entry for renaming a file, the counterpart of the folder rename entry.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_FileRename As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei umbenennen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FileRename As Menu
        Get
            Return _cmnu_Global_FileSystem_FileRename
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_FileRename = value
        End Set
    End Property
#End Region

#Region "Datei löschen"
    ''' <summary>
    ''' Entry for deleting a file. It is the last of ten Menu-typed properties, all following the
    ''' same store-and-return pattern.
    ''' </summary>
    Dim _cmnu_Global_FileSystem_FileDelete As Menu
    <System.ComponentModel.Category("Global_FileSystem"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Dateisystem - Datei löschen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Global_FileSystem_FileDelete As Menu
        Get
            Return _cmnu_Global_FileSystem_FileDelete
        End Get
        Set(ByVal value As Menu)
            _cmnu_Global_FileSystem_FileDelete = value
        End Set
    End Property
#End Region

#End Region

End Class
