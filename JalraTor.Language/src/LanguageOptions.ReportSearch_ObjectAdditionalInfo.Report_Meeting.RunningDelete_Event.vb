' Holds the editable captions for three screens as properties of the LanguageOptions partial
' class: the object additional-info filter in report search, the meeting report list filter, and
' the running deletion of events. Each property is a plain get/set over one stored value, so
' reading it returns exactly what was last stored, with no default, translation or placeholder
' substitution. The Category, Description and DesignerSerializationVisibility attributes control
' how a PropertyGrid or designer groups, explains and persists the values. Only the five meeting
' text-field setters filter their input: they drop Nothing and keep the earlier value, while every
' other setter stores whatever arrives. No member here calls another, so the properties can be set
' in any order.
Imports System
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "NEUE FORMULARTEXTE V24.10.1"

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Label Überschrift"

    ''' <summary>
    ''' Backing field for the headline label caption. It has no initializer, and Text is a reference
    ''' type (it is compared with Nothing further down), so it stays Nothing until the property is
    ''' assigned.
    ''' </summary>
    Private _lbl_ReportSearch_ObjectAdditionalInfo_Headline As Text
    ''' <summary>
    ''' The category string "ReportSearch_Object_AdditionalInfo" groups this property and the
    ''' following fourteen in a property grid. It is spelled differently from the property-name
    ''' prefix (Object_AdditionalInfo against ObjectAdditionalInfo), so a new property must copy the
    ''' category text exactly or it lands in a separate group.
    ''' </summary>
    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ausgabe - Filter - Objekt - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportSearch_ObjectAdditionalInfo_Headline As Text
        Get
            ' Returns the stored reference itself rather than a new Text, so a caller that changes
            ' members of the returned object changes what this property holds.
            Return _lbl_ReportSearch_ObjectAdditionalInfo_Headline
        End Get
        Set
            ' The setter uses the implicit Value parameter and has no guard, so assigning Nothing
            ' makes the caption unset again; the meeting text-field setters further down behave
            ' differently.
            _lbl_ReportSearch_ObjectAdditionalInfo_Headline = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Label Objekt seit"
    ''' <summary>
    ''' Field for the "object since" label caption. Like every field in this block it has no
    ''' initializer, so code that shows the caption must cope with Nothing until the property is
    ''' assigned.
    ''' </summary>
    Private _lbl_ReportSearch_ObjectAdditionalInfo_ObjectSince As Text

    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes the designer serializer write out the members
    ''' of the object the getter returns instead of assigning a new value through the setter.
    ''' Designer-persisted values therefore land in the instance the getter hands back, and nothing
    ''' is written for a property whose getter returns Nothing.
    ''' </summary>
    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ausgabe - Filter - Objekt - Objekt seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportSearch_ObjectAdditionalInfo_ObjectSince As Text
        Get
            ' Plain read of the backing field, with no fallback when it is unset.
            Return _lbl_ReportSearch_ObjectAdditionalInfo_ObjectSince
        End Get
        Set
            _lbl_ReportSearch_ObjectAdditionalInfo_ObjectSince = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - OBjekt-Nummer"
    ''' <summary>
    ''' Caption for the object-number label. It is kept apart from the object-number text-field
    ''' caption further down, so changing one leaves the other unchanged.
    ''' </summary>
    Private _lbl_ReportSearch_ObjectAdditionalInfo_ObjectNumber As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ausgabe - Filter - Objekt - Objekt-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportSearch_ObjectAdditionalInfo_ObjectNumber As Text
        Get
            ' Returns the label caption only; the text-field caption comes from its own property.
            Return _lbl_ReportSearch_ObjectAdditionalInfo_ObjectNumber
        End Get
        Set
            _lbl_ReportSearch_ObjectAdditionalInfo_ObjectNumber = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Objekt beendet"
    ''' <summary>
    ''' Label caption for "object ended". A checkbox caption with the same ObjectEnd suffix exists
    ''' below in a separate field, and the two are never synchronized.
    ''' </summary>
    Private _lbl_ReportSearch_ObjectAdditionalInfo_ObjectEnd As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ausgabe - Filter - Objekt - Objekt beendet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportSearch_ObjectAdditionalInfo_ObjectEnd As Text
        Get
            ' Direct return of the stored reference, which is Nothing if never set.
            Return _lbl_ReportSearch_ObjectAdditionalInfo_ObjectEnd
        End Get
        Set
            _lbl_ReportSearch_ObjectAdditionalInfo_ObjectEnd = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Objekt beendet seit"
    ''' <summary>
    ''' Label caption for "object ended since", the label that goes with the ended-since from/to
    ''' text fields further down.
    ''' </summary>
    Private _lbl_ReportSearch_ObjectAdditionalInfo_ObjectEndSince As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ausgabe - Filter - Objekt - Objekt beendet seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportSearch_ObjectAdditionalInfo_ObjectEndSince As Text
        Get
            Return _lbl_ReportSearch_ObjectAdditionalInfo_ObjectEndSince
        End Get
        Set
            _lbl_ReportSearch_ObjectAdditionalInfo_ObjectEndSince = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Textfeld Objekt seit - von"
    ''' <summary>
    ''' First half of the "object since" from/to caption pair. From and To are independent fields,
    ''' and nothing here checks or links their values.
    ''' </summary>
    Private _txt_ReportSearch_ObjectAdditionalInfo_ObjectSinceFrom As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ausgabe - Filter - Objekt - Objekt seit (von)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ReportSearch_ObjectAdditionalInfo_ObjectSinceFrom As Text
        Get
            Return _txt_ReportSearch_ObjectAdditionalInfo_ObjectSinceFrom
        End Get
        Set
            ' Stores the From caption without touching the To caption; each half must be assigned
            ' separately.
            _txt_ReportSearch_ObjectAdditionalInfo_ObjectSinceFrom = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Textfeld Objekt seit - bis"
    ''' <summary>
    ''' "To" half of the "object since" pair, stored and returned on its own.
    ''' </summary>
    Private _txt_ReportSearch_ObjectAdditionalInfo_ObjectSinceTo As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ausgabe - Filter - Objekt - Objekt seit (bis)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ReportSearch_ObjectAdditionalInfo_ObjectSinceTo As Text
        Get
            Return _txt_ReportSearch_ObjectAdditionalInfo_ObjectSinceTo
        End Get
        Set
            _txt_ReportSearch_ObjectAdditionalInfo_ObjectSinceTo = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Textfeld Objekt-Nummer"
    ''' <summary>
    ''' Text-field caption for the object number, separate from the label field
    ''' _lbl_ReportSearch_ObjectAdditionalInfo_ObjectNumber.
    ''' </summary>
    Private _txt_ReportSearch_ObjectAdditionalInfo_ObjectNumber As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ausgabe - Filter - Objekt - Objekt-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ReportSearch_ObjectAdditionalInfo_ObjectNumber As Text
        Get
            Return _txt_ReportSearch_ObjectAdditionalInfo_ObjectNumber
        End Get
        Set
            _txt_ReportSearch_ObjectAdditionalInfo_ObjectNumber = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Textfeld Objekt beendet"
    ''' <summary>
    ''' Text-field caption for "object ended", a third ObjectEnd-suffixed member besides the label
    ''' and the checkbox.
    ''' </summary>
    Private _txt_ReportSearch_ObjectAdditionalInfo_ObjectEnd As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ausgabe - Filter - Objekt - Objekt beendet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ReportSearch_ObjectAdditionalInfo_ObjectEnd As Text
        Get
            Return _txt_ReportSearch_ObjectAdditionalInfo_ObjectEnd
        End Get
        Set
            _txt_ReportSearch_ObjectAdditionalInfo_ObjectEnd = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Textfeld Objekt beendet seit - von"
    ''' <summary>
    ''' From half of the "object ended since" range captions. Like the "since" pair, both halves are
    ''' plain unchecked fields.
    ''' </summary>
    Private _txt_ReportSearch_ObjectAdditionalInfo_ObjectEndSinceFrom As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ausgabe - Filter - Objekt - Objekt beendet seit (von)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ReportSearch_ObjectAdditionalInfo_ObjectEndSinceFrom As Text
        Get
            Return _txt_ReportSearch_ObjectAdditionalInfo_ObjectEndSinceFrom
        End Get
        Set
            _txt_ReportSearch_ObjectAdditionalInfo_ObjectEndSinceFrom = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Textfeld Objekt beendet seit - bis"
    ''' <summary>
    ''' To half of the "object ended since" range captions.
    ''' </summary>
    Private _txt_ReportSearch_ObjectAdditionalInfo_ObjectEndSinceTo As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ausgabe - Filter - Objekt - Objekt beendet seit (bis)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ReportSearch_ObjectAdditionalInfo_ObjectEndSinceTo As Text
        Get
            Return _txt_ReportSearch_ObjectAdditionalInfo_ObjectEndSinceTo
        End Get
        Set
            _txt_ReportSearch_ObjectAdditionalInfo_ObjectEndSinceTo = Value
        End Set
    End Property

#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Checkbox Objekt seit"
    ''' <summary>
    ''' The checkbox captions start here: four separate fields, one per checkbox, all in the same
    ''' property-grid category as the labels and text fields above.
    ''' </summary>
    Private _chk_ReportSearch_ObjectAdditionalInfo_ObjectSince As Text

    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Ausgabe - Filter - Objekt - Auswahl nach Objekt seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_ReportSearch_ObjectAdditionalInfo_ObjectSince As Text
        Get
            Return _chk_ReportSearch_ObjectAdditionalInfo_ObjectSince
        End Get
        Set
            _chk_ReportSearch_ObjectAdditionalInfo_ObjectSince = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Checkbox Objekt beendet seit"
    ''' <summary>
    ''' Caption for the "select by object ended since" checkbox. Only the text is stored here, not
    ''' whether the box is checked.
    ''' </summary>
    Private _chk_ReportSearch_ObjectAdditionalInfo_ObjectEndSince As Text


    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Ausgabe - Filter - Objekt - Auswahl nach Objekt beendet seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_ReportSearch_ObjectAdditionalInfo_ObjectEndSince As Text
        Get
            Return _chk_ReportSearch_ObjectAdditionalInfo_ObjectEndSince
        End Get
        Set
            _chk_ReportSearch_ObjectAdditionalInfo_ObjectEndSince = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Checkbox Objekt beendet"
    ''' <summary>
    ''' Caption for the "object ended" checkbox. It is independent of the "object not ended" caption
    ''' that follows.
    ''' </summary>
    Private _chk_ReportSearch_ObjectAdditionalInfo_ObjectEnd As Text


    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Ausgabe - Filter - Objekt - Objekt beendet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_ReportSearch_ObjectAdditionalInfo_ObjectEnd As Text
        Get
            Return _chk_ReportSearch_ObjectAdditionalInfo_ObjectEnd
        End Get
        Set
            _chk_ReportSearch_ObjectAdditionalInfo_ObjectEnd = Value
        End Set
    End Property
#End Region

#Region "Ausgabe - Filter - Objekt-Zusatzinfo. - Checkbox Objekt nicht beendet"
    ''' <summary>
    ''' Caption for the "object not ended" checkbox. No relation to the "object ended" checkbox is
    ''' kept in this code; each caption is set on its own.
    ''' </summary>
    Private _chk_ReportSearch_ObjectAdditionalInfo_ObjectNotEnd As Text


    <CategoryAttribute("ReportSearch_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Ausgabe - Filter - Objekt - Objekt nicht beendet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_ReportSearch_ObjectAdditionalInfo_ObjectNotEnd As Text
        Get
            Return _chk_ReportSearch_ObjectAdditionalInfo_ObjectNotEnd
        End Get
        Set
            ' Last member of the ReportSearch_Object_AdditionalInfo category; the properties below
            ' belong to other categories.
            _chk_ReportSearch_ObjectAdditionalInfo_ObjectNotEnd = Value
        End Set
    End Property
#End Region

#Region "Report - Termin-Listen - Label Überschrift"
    ''' <summary>
    ''' The Report_Meeting category starts here. Twenty properties, from this one through
    ''' cbi_Report_Meeting, share that exact string and so appear together in a property grid.
    ''' </summary>
    Private _lbl_Report_Meeting_Headline As Text

    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Termin-Listen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Meeting_Headline As Text
        Get
            ' Returns the meeting headline caption as stored, with no default.
            Return _lbl_Report_Meeting_Headline
        End Get
        Set
            _lbl_Report_Meeting_Headline = Value
        End Set
    End Property
#End Region

#Region "Report - Termin-Listen - Label Überschrift"
    ''' <summary>
    ''' Backing field for the Register label caption, kept apart from the headline field above.
    ''' </summary>
    Private _lbl_Report_Meeting_Register As Text

    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Termin-Listen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Meeting_Register As Text
        Get
            Return _lbl_Report_Meeting_Register
        End Get
        Set(ByVal value As Text)
            ' The parameter is declared as value, and the body writes Value; Visual Basic
            ' identifiers are case-insensitive, so both names refer to the same parameter.
            _lbl_Report_Meeting_Register = Value
        End Set
    End Property
#End Region

#Region "Report - Termin-Listen"
    ''' <summary>
    ''' From here the properties are String rather than Text and carry no
    ''' DesignerSerializationVisibility attribute. The designer therefore treats each one as a
    ''' simple value, and the property reads and writes a member with a _Private suffix instead of
    ''' an underscore-prefixed field.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Termin-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchMeeting_1Normal() As String
        Get
            ' The numeric suffixes come in pairs: _1Normal holds the visible caption and
            ' _3ToolTipNormal the tooltip text for the same element, as their Descriptions state.
            ' Setting one never fills in the other.
            Return LabelHeadline_ReportSearchMeeting_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadline_ReportSearchMeeting_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the headline caption above. It can stay Nothing or empty while the
    ''' caption is set, since neither property checks the other.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Termin-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchMeeting_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportSearchMeeting_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadline_ReportSearchMeeting_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the meeting start-date search filter label, paired with the tooltip property
    ''' that follows.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Termin Start-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterMeetingStartDate_1Normal() As String
        Get
            Return Label_Report_SearchFilterMeetingStartDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Report_SearchFilterMeetingStartDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip text for the start-date filter label, stored as a plain String without validation.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Termin Start-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterMeetingStartDate_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterMeetingStartDate_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Report_SearchFilterMeetingStartDate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the meeting end-date search filter label. It follows the same caption/tooltip
    ''' pattern as the start date.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Termin End-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterMeetingEndDate_1Normal() As String
        Get
            Return Label_Report_SearchFilterMeetingEndDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Report_SearchFilterMeetingEndDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip text for the end-date filter label.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Termin End-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterMeetingEndDate_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterMeetingEndDate_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Report_SearchFilterMeetingEndDate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the meeting subject (Info) search filter label.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Termin-Betreff' ein.")>
    Public Overridable Property Label_Report_SearchFilterMeetingInfo_1Normal() As String
        Get
            Return Label_Report_SearchFilterMeetingInfo_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_Report_SearchFilterMeetingInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner for the Info filter label, the last caption/tooltip pair in this region.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Termin-Betreff' ein.")>
    Public Overridable Property Label_Report_SearchFilterMeetingInfo_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterMeetingInfo_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_Report_SearchFilterMeetingInfo_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Report - Termin-Listen - Textfeld Termin Start-Datum - von"
    ''' <summary>
    ''' Backing field for the start-date "from" text-field caption. Its setter below refuses
    ''' Nothing, unlike the setters above.
    ''' </summary>
    Private _txt_Report_Meeting_StartDateFrom As Text

    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Termine - Termin Start-Datum von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Meeting_StartDateFrom As Text
        Get
            ' Returns Nothing only if no non-Nothing value was ever assigned, because the setter
            ' never writes Nothing into the field.
            Return _txt_Report_Meeting_StartDateFrom
        End Get
        Set(ByVal Value As Text)

            ' Assigning Nothing is ignored and the previous value stays. For example, after
            ' setting Text A and then Nothing, the getter still returns A, so this caption cannot
            ' be cleared through the property, only replaced with another non-Nothing Text.
            If Not Value Is Nothing Then
                _txt_Report_Meeting_StartDateFrom = Value
            End If
        End Set
    End Property
#End Region

#Region "Report - Termin-Listen - Textfeld Termin Start-Datum - bis"
    ''' <summary>
    ''' Start-date "to" caption, guarded against Nothing in the same way as the "from" field.
    ''' </summary>
    Private _txt_Report_Meeting_StartDateTo As Text

    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Termine - Termin Start-Datum bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Meeting_StartDateTo As Text
        Get
            Return _txt_Report_Meeting_StartDateTo
        End Get
        Set(ByVal Value As Text)

            ' Same guard as the start-date "from" setter: a Nothing value leaves the stored
            ' caption unchanged.
            If Not Value Is Nothing Then
                _txt_Report_Meeting_StartDateTo = Value
            End If
        End Set
    End Property
#End Region

#Region "Report - Termin-Listen - Textfeld Termin End-Datum - von"
    ''' <summary>
    ''' End-date "from" caption. It is also guarded, so it keeps its last non-Nothing value.
    ''' </summary>
    Private _txt_Report_Meeting_EndDateFrom As Text

    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Termine - Termin End-Datum von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Meeting_EndDateFrom As Text
        Get
            Return _txt_Report_Meeting_EndDateFrom
        End Get
        Set(ByVal Value As Text)

            ' A Nothing value is skipped, which keeps designer or loader code that passes Nothing
            ' from wiping the caption.
            If Not Value Is Nothing Then
                _txt_Report_Meeting_EndDateFrom = Value
            End If
        End Set
    End Property
#End Region

#Region "Report - Termin-Listen - Textfeld Termin End-Datum - bis"
    ''' <summary>
    ''' End-date "to" caption, the fourth of the guarded date-range text fields.
    ''' </summary>
    Private _txt_Report_Meeting_EndDateTo As Text

    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Termine - Termin End-Datum bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Meeting_EndDateTo As Text
        Get
            Return _txt_Report_Meeting_EndDateTo
        End Get
        Set(ByVal Value As Text)

            ' Ignores Nothing. Any other value, including a Text with empty content, is stored as
            ' given.
            If Not Value Is Nothing Then
                _txt_Report_Meeting_EndDateTo = Value
            End If
        End Set
    End Property
#End Region

#Region "Report - Termin-Listen - Textfeld Termin-Nummer"
    ''' <summary>
    ''' Backing field for the meeting Info text-field caption. Its setter uses the same Nothing
    ''' guard as the date fields.
    ''' </summary>
    Private _txt_Report_Meeting_Info As Text

    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Termine - Termin-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Meeting_Info As Text
        Get
            Return _txt_Report_Meeting_Info
        End Get
        Set(ByVal Value As Text)

            ' Last guarded setter in this code; every setter after it stores Nothing if Nothing is
            ' assigned.
            If Not Value Is Nothing Then
                _txt_Report_Meeting_Info = Value
            End If
        End Set
    End Property
#End Region

#Region "Report - Termin-Listen"
    ''' <summary>
    ''' Checkbox captions for the meeting filters, again as String with _1Normal/_3ToolTipNormal
    ''' pairs stored in _Private-suffixed members.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Termin Start-Datum' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterQueryMeetingStartDate_1Normal() As String
        Get
            Return CheckBox_Report_SearchFilterQueryMeetingStartDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            CheckBox_Report_SearchFilterQueryMeetingStartDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the start-date selection checkbox. It is independent of the checkbox caption
    ''' above.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Termin Start-Datum' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterQueryMeetingStartDate_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterQueryMeetingStartDate_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            CheckBox_Report_SearchFilterQueryMeetingStartDate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the end-date selection checkbox, mirroring the start-date pair.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Termin End-Datum' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterQueryMeetingEndDate_1Normal() As String
        Get
            Return CheckBox_Report_SearchFilterQueryMeetingEndDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            CheckBox_Report_SearchFilterQueryMeetingEndDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the end-date selection checkbox, the last caption/tooltip pair of the
    ''' Report_Meeting category.
    ''' </summary>
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Termin End-Datum' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterQueryMeetingEndDate_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterQueryMeetingEndDate_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            CheckBox_Report_SearchFilterQueryMeetingEndDate_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Report - Termin-Listen - Dropdownfeld"

    ''' <summary>
    ''' Combo-box item caption held as a bare String. The setter has no guard, so Nothing and an
    ''' empty string are both stored as given.
    ''' </summary>
    Private _cbi_Report_Meeting As String
    <CategoryAttribute("Report_Meeting")>
    <Description("Hier geben Sie die Bezeichnung für ein Combo-Box Item im Bereich 'Report - Terminlisten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cbi_Report_Meeting As String
        Get
            Return _cbi_Report_Meeting
        End Get
        Set
            ' Plain store; this is the last member of the Report_Meeting category.
            _cbi_Report_Meeting = Value
        End Set
    End Property

#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Schaltfläche Start"
    ''' <summary>
    ''' Uses TextType instead of Text, unlike the other captions in this block, so code reading it
    ''' must handle a different type from the labels around it.
    ''' </summary>
    Private _btn_RunningDelete_Event_Start As TextType

    ''' <summary>
    ''' The RunningDelete_Event category groups twelve properties: this button, three labels, seven
    ''' radio-button captions and the start message.
    ''' </summary>
    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der Ereignisse - Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RunningDelete_Event_Start As TextType
        Get
            Return _btn_RunningDelete_Event_Start
        End Get
        Set
            ' Stores whatever TextType arrives, including Nothing, with no check.
            _btn_RunningDelete_Event_Start = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Überschrift"
    ''' <summary>
    ''' Headline label caption for the running event deletion screen.
    ''' </summary>
    Private _lbl_RunningDelete_Event_Headline As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Ereignisse - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Event_Headline As Text
        Get
            Return _lbl_RunningDelete_Event_Headline
        End Get
        Set
            _lbl_RunningDelete_Event_Headline = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Info"
    ''' <summary>
    ''' Info label caption. It is stored independently of the headline above.
    ''' </summary>
    Private _lbl_RunningDelete_Event_Info As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Ereignisse - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Event_Info As Text
        Get
            Return _lbl_RunningDelete_Event_Info
        End Get
        Set
            _lbl_RunningDelete_Event_Info = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Ereignisse"
    ''' <summary>
    ''' Caption for the Event label; the Description says it labels the preset events.
    ''' </summary>
    Private _lbl_RunningDelete_Event_Event As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Ereignisse - Ereignisse Voreinstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Event_Event As Text
        Get
            ' Returns the stored caption, or Nothing if it was never assigned.
            Return _lbl_RunningDelete_Event_Event
        End Get
        Set
            _lbl_RunningDelete_Event_Event = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Für Kunden"
    ''' <summary>
    ''' Radio-button captions start here, one field per radio button. Only the caption text is held,
    ''' not which option is selected, so no one-of-many rule is enforced in this code.
    ''' </summary>
    Private _rad_RunningDelete_Event_SelectionCustomer As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Ereignisse - Löschung für Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Event_SelectionCustomer As Text
        Get
            Return _rad_RunningDelete_Event_SelectionCustomer
        End Get
        Set
            _rad_RunningDelete_Event_SelectionCustomer = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Für Lieferanten"
    ''' <summary>
    ''' Caption for the distributor option, stored the same way as the customer option.
    ''' </summary>
    Private _rad_RunningDelete_Event_SelectionDistributor As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Ereignisse - Löschung für Lieferanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Event_SelectionDistributor As Text
        Get
            Return _rad_RunningDelete_Event_SelectionDistributor
        End Get
        Set
            _rad_RunningDelete_Event_SelectionDistributor = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Für Vertreter"
    ''' <summary>
    ''' Caption for the agent option.
    ''' </summary>
    Private _rad_RunningDelete_Event_SelectionAgent As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Ereignisse - Löschung für Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Event_SelectionAgent As Text
        Get
            Return _rad_RunningDelete_Event_SelectionAgent
        End Get
        Set
            _rad_RunningDelete_Event_SelectionAgent = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Für Verbände"
    ''' <summary>
    ''' Caption for the association option.
    ''' </summary>
    Private _rad_RunningDelete_Event_SelectionAssociation As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Ereignisse - Löschung für Verbände' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Event_SelectionAssociation As Text
        Get
            Return _rad_RunningDelete_Event_SelectionAssociation
        End Get
        Set
            _rad_RunningDelete_Event_SelectionAssociation = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Mitarbeiter"
    ''' <summary>
    ''' Caption for the user (employee) option. Its region title lacks the "Für" prefix the other
    ''' radio regions use, but the property behaves the same.
    ''' </summary>
    Private _rad_RunningDelete_Event_SelectionUser As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Ereignisse - Löschung für Mitarbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Event_SelectionUser As Text
        Get
            Return _rad_RunningDelete_Event_SelectionUser
        End Get
        Set
            _rad_RunningDelete_Event_SelectionUser = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Für Hersteller"
    ''' <summary>
    ''' Caption for the producer option.
    ''' </summary>
    Private _rad_RunningDelete_Event_SelectionProducer As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Ereignisse - Löschung für Hersteller' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Event_SelectionProducer As Text
        Get
            Return _rad_RunningDelete_Event_SelectionProducer
        End Get
        Set
            _rad_RunningDelete_Event_SelectionProducer = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Für Artikel"
    ''' <summary>
    ''' Caption for the article option, the last of the seven radio-button captions.
    ''' </summary>
    Private _rad_RunningDelete_Event_SelectionArticle As Text

    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Ereignisse - Löschung für Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Event_SelectionArticle As Text
        Get
            Return _rad_RunningDelete_Event_SelectionArticle
        End Get
        Set
            _rad_RunningDelete_Event_SelectionArticle = Value
        End Set
    End Property
#End Region

#Region "Löschung fortlaufend - Löschung der Ereignisse - Nachricht Start"
    ''' <summary>
    ''' Message template for starting the running deletion, kept as a plain String rather than a
    ''' Text object.
    ''' </summary>
    Private _msg_RunningDelete_Event_Start As String

    ''' <summary>
    ''' The Description is built by joining strings with vbNewLine, so the property-grid help shows
    ''' several lines and lists the #return# and #ds# placeholders the message may contain.
    ''' </summary>
    <CategoryAttribute("RunningDelete_Event")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Ereignisse - Löschungen fortlaufend starten' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch" & vbNewLine &
                 "Platzhalter #ds# - für Anzahl der zu löschenden Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Event_Start As String
        Get
            ' Returns the template exactly as stored; this property replaces no placeholders. For
            ' example, storing "Delete #ds# records?#return#Continue?" returns that same text, and
            ' turning #ds# into a count or #return# into a line break is left to the code that
            ' shows the message.
            Return _msg_RunningDelete_Event_Start
        End Get
        Set
            ' Stores the template unchanged with no check, so a template without #ds# is accepted
            ' just as well as one with it.
            _msg_RunningDelete_Event_Start = Value
        End Set
    End Property

#End Region

#End Region

End Class
