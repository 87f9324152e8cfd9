' Defines three calendar entry types: public holidays (clsHoliday), per-tenant special-day
' categories (clsSpecialDayGroup) and user special-day requests (clsUserSpecialday). clsHoliday
' records a single date and uses sixteen boolean flags to say in which German federal states the
' holiday applies. clsUserSpecialday belongs to a person and points at a clsSpecialDayGroup, from
' which it takes its category id, name and title text. Holidays and user entries expose their
' dates through iDateRange, and user entries also serve as iCalEvent calendar events. Each class
' copies itself through Clone.
Imports JalraTor.[Shared].SharedStructure.Calendar.[Date]

Namespace Calendar

    ''' <summary>
    ''' Feiertage
    ''' </summary>
    Public Class clsHoliday
        Implements ICloneable, iDateRange

        ''' <summary>
        ''' Starts as an unsaved record: IdKey -1 means no id yet, no date is set and no federal
        ''' state is flagged.
        ''' </summary>
        Public Sub New()
            IdKey = -1
            Name = ""
            TargetDate = Nothing

            Art = 0
            BW = False
            BY = False
            BE = False
            BB = False
            HB = False
            HH = False
            HE = False
            MV = False
            NI = False
            NW = False
            RP = False
            SL = False
            SN = False
            ST = False
            SH = False
            TH = False
        End Sub
        Public Property IdKey As Long
        Public Property Name As String
        ''' <summary>
        ''' A holiday is a one-day range: this single property serves as both the StartDate and the
        ''' EndDate of iDateRange.
        ''' </summary>
        Public Property TargetDate As Date? Implements iDateRange.StartDate, iDateRange.EndDate
        Public Property Art As Integer
        Public Property BW As Boolean
        Public Property BY As Boolean
        Public Property BE As Boolean
        Public Property BB As Boolean
        Public Property HB As Boolean
        Public Property HH As Boolean
        Public Property HE As Boolean
        Public Property MV As Boolean
        Public Property NI As Boolean
        Public Property NW As Boolean
        Public Property RP As Boolean
        Public Property SL As Boolean
        Public Property SN As Boolean
        Public Property ST As Boolean
        Public Property SH As Boolean
        Public Property TH As Boolean
        Public Property IsOverAll As Boolean
            Get
                ' True only when all sixteen state flags are True. If just one flag such as TH is
                ' False, the holiday is not nationwide.
                Return BW And BY And BE And BB And HB And HH And HE And MV And NI And NW And RP And SL And SN And ST And SH And TH
            End Get
            Set(value As Boolean)

                ' Assigning True sets every flag. Assigning False changes nothing, so existing
                ' flags stay as they are and must be cleared one by one.
                If value Then
                    BW = True
                    BY = True
                    BE = True
                    BB = True
                    HB = True
                    HH = True
                    HE = True
                    MV = True
                    NI = True
                    NW = True
                    RP = True
                    SL = True
                    SN = True
                    ST = True
                    SH = True
                    TH = True
                End If
            End Set
        End Property

        ''' <summary>
        ''' Accepts either the two-letter code or the full state name, so "NW" and
        ''' "Nordrhein-Westfalen" both return NW. Any other string returns False.
        ''' </summary>
        Public Function IsOwneState(FederalStateDE As String) As Boolean
            Dim Result As Boolean = False
            Select Case FederalStateDE
                Case "BW", "Baden-Württemberg" : Result = BW
                Case "BY", "Bayern" : Result = BY
                Case "BE", "Berlin" : Result = BE
                Case "BB", "Brandenburg" : Result = BB
                Case "HB", "Bremen" : Result = HB
                Case "HH", "Hamburg" : Result = HH
                Case "HE", "Hessen" : Result = HE
                Case "MV", "Mecklenburg-Vorpommern" : Result = MV
                Case "NI", "Niedersachsen" : Result = NI
                Case "NW", "Nordrhein-Westfalen" : Result = NW
                Case "RP", "Rheinland-Pfalz" : Result = RP
                Case "SL", "Saarland" : Result = SL
                Case "SN", "Sachsen" : Result = SN
                Case "ST", "Sachsen-Anhalt" : Result = ST
                Case "SH", "Schleswig-Holstein" : Result = SH
                Case "TH", "Thüringen" : Result = TH
            End Select
            Return Result
        End Function

        ''' <summary>
        ''' Copies every field into a new instance. All fields are value types or strings, so the
        ''' copy shares no mutable state with the source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim Result As New clsHoliday

            With Result
                .IdKey = IdKey
                .Name = Name
                .TargetDate = TargetDate

                .Art = Art
                .BW = BW
                .BY = BY
                .BE = BE
                .BB = BB
                .HB = HB
                .HH = HH
                .HE = HE
                .MV = MV
                .NI = NI
                .NW = NW
                .RP = RP
                .SL = SL
                .SN = SN
                .ST = ST
                .SH = SH
                .TH = TH
            End With

            Return Result
        End Function
    End Class

    ''' <summary>
    ''' Mandantenabhängige Spezialtage einrichten
    ''' </summary>
    Public Class clsSpecialDayGroup
        Inherits clsGroupType
        Implements ICloneable

        ''' <summary>
        ''' A new group has no holiday type, needs no admin input or confirmation, and counts as one
        ''' day (DayValue 1).
        ''' </summary>
        Public Sub New()
            Me.HolidayType = enumHolidayType.None
            Me.ConfirmationAdmin = False
            Me.InputAdmin = False
            Me.HolidayCalculation = False
            Me.DayValue = 1
        End Sub

        Public Property HolidayType As enumHolidayType
        Public Property ConfirmationAdmin As Boolean
        Public Property InputAdmin As Boolean
        Public Property HolidayCalculation As Boolean
        ''' <summary>
        ''' A Decimal, so a group can count as a fraction of a day, for example 0.5.
        ''' </summary>
        Public Property DayValue As Decimal

        ''' <summary>
        ''' Overrides the base Clone. It copies the id and name from clsGroupType plus this class's
        ''' own settings. The colours are cloned only when set, so a null Backcolor or Fontcolor
        ''' stays null in the copy.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Dim Result As New clsSpecialDayGroup
            With Result
                .IdKey = IdKey
                .GroupName = GroupName

                .HolidayType = HolidayType
                .ConfirmationAdmin = ConfirmationAdmin
                .InputAdmin = InputAdmin
                .DayValue = DayValue
                .HolidayCalculation = HolidayCalculation
                .Backcolor = Backcolor?.Clone()
                .Fontcolor = Fontcolor?.Clone()
            End With

            Return Result
        End Function
    End Class

    ''' <summary>
    ''' Benutzer Spezialtage
    ''' </summary>
    Public Class clsUserSpecialday
        Implements ICloneable, iDateRange, iCalEvent

        Public Property IdKey As Long
        Public Property HptIdKey As Long
        Public Property HptName As String

        ''' <summary>
        ''' Holds the category of this entry. The IdKey and name getters below read from this
        ''' object.
        ''' </summary>
        Public Property SpecialDayGroup As clsSpecialDayGroup

        ''' <summary>
        ''' Returns -1 when no group is assigned, which matches the -1 used for unsaved ids in the
        ''' constructors.
        ''' </summary>
        Public ReadOnly Property SpecialDayGroupIdKey As Long
            Get
                If SpecialDayGroup IsNot Nothing Then
                    Return SpecialDayGroup.IdKey
                End If

                Return -1
            End Get
        End Property

        Public ReadOnly Property SpecialDayName As String
            Get
                If SpecialDayGroup IsNot Nothing Then
                    Return SpecialDayGroup.GroupName
                End If
                Return ""
            End Get
        End Property
        ''' <summary>
        ''' Builds the caption from the status and the owner's name. If HolidayStatus is Accepted,
        ''' the group name comes first, e.g. "Urlaub von" plus HptName. A rejected request gets the
        ''' "Abgelehnter Antrag" prefix, and any other status, including the default Request, gets
        ''' plain "Antrag". HptName must not be Nothing here, which is why the constructor sets it
        ''' to an empty string.
        ''' </summary>
        Public ReadOnly Property Title As String
            Get
                Dim Result As String = String.Empty
                If HolidayStatus = enumHolidayStatus.Accepted Then
                    Result = $"{SpecialDayName} von " & HptName.ToString
                ElseIf HolidayStatus = enumHolidayStatus.Rejected Then
                    Result = $"Abgelehnter Antrag von " & HptName.ToString
                Else
                    Result = $"Antrag von " & HptName.ToString
                End If


                Return Result
            End Get
        End Property

        Public Property HolidayStatus As enumHolidayStatus

        ''' <summary>
        ''' Der die Bewilligung oder Genehmigung vorgenommen hat
        ''' </summary>
        Public Property EditorIdKey As Long?

        Public Property IsFullday As Boolean
        Public Property Description As String


        Public Property StartDate As Date? Implements iDateRange.StartDate
        Public Property EndDate As Date? Implements iDateRange.EndDate

        Public Property ColorShema As clsColorShema

        Public Property Icon As Byte()

        ''' <summary>
        ''' Reads StartDate.Value, so it throws InvalidOperationException while StartDate is still
        ''' Nothing. Set the dates before using the entry as a calendar event.
        ''' </summary>
        Public ReadOnly Property StartTime As Date Implements iCalEvent.StartTime
            Get
                Return StartDate.Value
            End Get
        End Property

        ''' <summary>
        ''' Same rule as StartTime: EndDate must have a value before this is read.
        ''' </summary>
        Public ReadOnly Property EndTime As Date Implements iCalEvent.EndTime
            Get
                Return EndDate.Value
            End Get
        End Property

        Public ReadOnly Property Location As String
            Get
                Return String.Empty
            End Get
        End Property
        Public ReadOnly Property UseAlarm As Boolean Implements iCalEvent.UseAlarm
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property Priority As enumPriority
            Get
                Return enumPriority.None
            End Get
        End Property

        ''' <summary>
        ''' The calendar category is the special-day group's name, or an empty string when there is
        ''' no group.
        ''' </summary>
        Public ReadOnly Property Category As String Implements iCalEvent.Category
            Get
                Return SpecialDayName
            End Get
        End Property


        ''' <summary>
        ''' A new entry is an open request (status Request, no editor) for a full day. It has no
        ''' dates yet and gets its own empty colour schema.
        ''' </summary>
        Public Sub New()
            IdKey = -1
            HptIdKey = -1
            HptName = ""
            SpecialDayGroup = Nothing


            HolidayStatus = enumHolidayStatus.Request
            EditorIdKey = Nothing


            IsFullday = True
            Description = ""
            StartDate = Nothing
            EndDate = Nothing

            ColorShema = New clsColorShema
            Icon = Nothing
        End Sub

        ''' <summary>
        ''' SpecialDayGroup is deep-copied through its Clone. ColorShema and the Icon byte array are
        ''' assigned directly, so the copy shares the same array with the source, and any change to
        ''' its bytes shows in both entries.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim Result As New clsUserSpecialday
            With Result
                .HolidayStatus = HolidayStatus
                .IdKey = IdKey
                .HptIdKey = HptIdKey
                .HptName = HptName
                .SpecialDayGroup = SpecialDayGroup?.Clone
                .EditorIdKey = EditorIdKey

                .IsFullday = IsFullday
                .Description = Description
                .StartDate = StartDate
                .EndDate = EndDate

                .ColorShema = ColorShema
                .Icon = Icon
            End With

            Return Result
        End Function
    End Class


End Namespace
