' Holds the settings of a recurring meeting series as a data contract: start, duration read as
' minutes, how the series ends, and separate daily, weekly, monthly and yearly recurrence rules.
' GetDurabilityString turns the duration into German text, and ToString does the same for the rule
' chosen by SeriesType. Clone copies every stored property into a new instance, and IsEquals
' compares two series property by property. Both methods name each property one at a time, so a
' new property must be added to each of them to be copied or compared.
Option Strict Off

Imports System.Runtime.Serialization

Namespace Calendar

    ''' <summary>
    ''' Outlook like Serie
    ''' </summary>
    <DataContract>
    Public Class clsMeetingSeries
        Implements ICloneable

        ''' <summary>
        ''' Compared by IsEquals only when its WithIdKey argument is True; Clone always copies it.
        ''' </summary>
        <DataMember>
        Public Property IdKey As Long

        <DataMember>
        Public Property StartDate As Date? = Nothing
        ''' <summary>
        ''' Length in minutes, which GetDurabilityString measures against 60 and 60 * 24. A negative
        ''' value falls into the minutes branch, so -5 gives "-5 Minuten".
        ''' </summary>
        <DataMember>
        Public Property Durability As Integer = 0



        ''' <summary>
        ''' Picks one of three units by size: under 60 minutes, under 1440 minutes (one day), or
        ''' days. A fraction is written after a comma as hundredths of the larger unit, not as
        ''' leftover minutes or hours. Its digits are the rounded value's text with the leading zero
        ''' and decimal separator cut off.
        ''' </summary>
        Public Function GetDurabilityString() As String
            Dim xRet As String = ""

            If Durability < 60 Then
                ' Zero gives "0 Minuten"; only exactly 1 takes the singular "Minute".
                xRet = CStr(Durability) & " Minute" & If(Durability = 1, "", "n")
            ElseIf Durability < (60 * 24) Then
                'Stunde oder Stunden
                Dim xMinutesRest As Integer = Durability Mod 60
                ' Taking away the remainder leaves a multiple of 60, so xHour is a whole number
                ' and CStr prints it without decimals.
                Dim xHoursX As Integer = Durability - xMinutesRest
                Dim xHour As Double = xHoursX / 60

                ' Example: 90 minutes leaves a remainder of 30, and 30/60 = 0.5, whose text
                ' without its first two characters is "5", giving "1,5 Stunden". 125 minutes gives
                ' 5/60 rounded to 0.08, giving "2,08 Stunden". Any remainder from 1 to 59 rounds
                ' to between 0.02 and 0.98, so Substring(2) always has digits to take. Only
                ' exactly 60 minutes reads "1 Stunde".
                xRet = CStr(xHour) & If(xMinutesRest > 0, "," & System.Math.Round(xMinutesRest / 60, 2, MidpointRounding.AwayFromZero).ToString().Substring(2), "") & " Stunde" & If(xHour = 1 And xMinutesRest = 0, "", "n")
            Else
                'Tage oder Tag
                Dim xHoursRest As Integer = Durability Mod (60 * 24)
                Dim xDaysX As Integer = Durability - xHoursRest
                ' As in the hours branch, xDaysX is a multiple of 1440, so xDay is a whole number
                ' of days before any carry.
                Dim xDay As Double = xDaysX / (60 * 24)
                ' The leftover minutes become a fraction of a day rounded to hundredths.
                ' Remainders of 7 minutes or less round to 0 and are dropped, while 8 minutes
                ' already gives 0.01.
                Dim xDayRest As Double = System.Math.Round(xHoursRest / (60 * 24), 2, MidpointRounding.AwayFromZero)
                If xDayRest = 1 Then xDay += 1 : xDayRest = 0

                ' Example: 2160 minutes is one full day plus 720 minutes, and 720/1440 = 0.5,
                ' giving "1,5 Tage". A fraction that rounds to 0 is left out and one that rounds
                ' to 1 counts as the next day, so 1441 minutes give "1 Tag" and 2879 "2 Tage".
                ' The singular "Tag" is used only when the text shows exactly one day.
                xRet = CStr(xDay) & If(xDayRest > 0, "," & xDayRest.ToString().Substring(2), "") & " Tag" & If(xDay = 1 And xDayRest = 0, "", "e")
            End If

            Return xRet
        End Function


        ''' <summary>
        ''' Consulted by IsEquals only when EndType is TargetDate; Clone copies it whatever the end
        ''' type.
        ''' </summary>
        <DataMember>
        Public Property EndDate As Date? = Nothing
        ''' <summary>
        ''' Decides which end field IsEquals compares: EndCounter for Counter, EndDate for
        ''' TargetDate, and neither for any other value.
        ''' </summary>
        <DataMember>
        Public Property EndType As enumSeriesType_EndType = enumSeriesType_EndType.None
        ''' <summary>
        ''' Compared only when EndType is Counter. DataContractSerializer runs no constructor or
        ''' initializer, so a payload without this member leaves 0 rather than 10. The same holds
        ''' for the other initialized properties.
        ''' </summary>
        <DataMember>
        Public Property EndCounter As Integer = 10


        ''' <summary>
        ''' Chooses which group of SeriesType_* settings ToString describes. IsEquals still compares
        ''' every group, whatever this value is.
        ''' </summary>
        <DataMember>
        Public Property SeriesType As enumSeriesType = enumSeriesType.Dayly


        ''' <summary>
        ''' jeder x. Tag
        ''' </summary>
        <DataMember>
        Public Property SeriesType_Dayly_Range As Integer = 1
        ''' <summary>
        ''' ToString writes text only for Ever and WorkDay; any other value leaves the daily
        ''' description empty.
        ''' </summary>
        <DataMember>
        Public Property SeriesType_Dayly_Type As enumSeriesType_DaylyType = enumSeriesType_DaylyType.Ever

        ''' <summary>
        ''' A range of 1 or less is shown as plain "Jede Woche".
        ''' </summary>
        <DataMember>
        Public Property SeriesType_Weekly_Range As Integer = 1
        <DataMember>
        Public Property SeriesType_Weekly_IsMonday As Boolean = False
        <DataMember>
        Public Property SeriesType_Weekly_IsTuesday As Boolean = False
        <DataMember>
        Public Property SeriesType_Weekly_IsWednesday As Boolean = False
        <DataMember>
        Public Property SeriesType_Weekly_IsThursday As Boolean = False
        <DataMember>
        Public Property SeriesType_Weekly_IsFriday As Boolean = False
        <DataMember>
        Public Property SeriesType_Weekly_IsSaturday As Boolean = False
        <DataMember>
        Public Property SeriesType_Weekly_IsSunday As Boolean = False

        ''' <summary>
        ''' Counts the weekday flags that are set, giving 0 to 7. It is worked out on each read and
        ''' is not a DataMember, so it is neither serialized nor copied by Clone, though a clone
        ''' gives the same count because the flags are copied.
        ''' </summary>
        Public ReadOnly Property Weekly_CounterOfDaysInWeek As Integer
            Get
                'Anzahl der Tage pro Woche
                Dim xRet As Integer = 0
                If SeriesType_Weekly_IsMonday = True Then xRet = xRet + 1
                If SeriesType_Weekly_IsTuesday = True Then xRet = xRet + 1
                If SeriesType_Weekly_IsWednesday = True Then xRet = xRet + 1
                If SeriesType_Weekly_IsThursday = True Then xRet = xRet + 1
                If SeriesType_Weekly_IsFriday = True Then xRet = xRet + 1
                If SeriesType_Weekly_IsSaturday = True Then xRet = xRet + 1
                If SeriesType_Weekly_IsSunday = True Then xRet = xRet + 1

                Return xRet
            End Get
        End Property


        ''' <summary>
        ''' DayRange describes the month by a day number taken from SeriesType_Monthly_DaysRange.
        ''' DayType describes it by position and kind of day, taken from the two EnumRange
        ''' properties.
        ''' </summary>
        <DataMember>
        Public Property SeriesType_Monthly_Type As enumSeriesType_DaysDisplayType = enumSeriesType_DaysDisplayType.DayRange
        <DataMember>
        Public Property SeriesType_Monthly_MonthRange As Integer = 1
        <DataMember>
        Public Property SeriesType_Monthly_DaysRange As Integer = 1
        <DataMember>
        Public Property SeriesType_Monthly_EnumRange As enumSeriesType_RangeType = enumSeriesType_RangeType.First
        <DataMember>
        Public Property SeriesType_Monthly_EnumRange_DayType As enumSeriesType_DayType = enumSeriesType_DayType.Day


        ''' <summary>
        ''' The yearly settings are serialized, cloned and compared, but ToString writes no text for
        ''' a yearly series.
        ''' </summary>
        <DataMember>
        Public Property SeriesType_Yearly_Type As enumSeriesType_DaysDisplayType = enumSeriesType_DaysDisplayType.DayRange
        <DataMember>
        Public Property SeriesType_Yearly_YearRange As Integer = 1
        <DataMember>
        Public Property SeriesType_Yearly_DaysRange As Integer = 1
        <DataMember>
        Public Property SeriesType_Yearly_MonthRange As Integer = 1
        <DataMember>
        Public Property SeriesType_Yearly_EnumRange As enumSeriesType_RangeType = enumSeriesType_RangeType.First
        <DataMember>
        Public Property SeriesType_Yearly_EnumRange_DayType As enumSeriesType_DayType = enumSeriesType_DayType.Day



        ''' <summary>
        ''' Describes in German only the recurrence rule of the current SeriesType; start, duration
        ''' and end settings are left out. Any combination with no matching branch returns an empty
        ''' string.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim x As New System.Text.StringBuilder

            ' Nothing converts to the enum's zero value, so a SeriesType whose underlying value is
            ' 0 gives an empty string.
            If SeriesType <> Nothing Then
                Select Case SeriesType
                    Case enumSeriesType.Dayly

                        Select Case SeriesType_Dayly_Type
                            Case enumSeriesType_DaylyType.Ever
                                ' A range of 1 or less, including 0 or a negative value, gives the
                                ' plain wording. The working-day case below follows the same rule.
                                If SeriesType_Dayly_Range > 1 Then
                                    x.Append("Jeder " & SeriesType_Dayly_Range & " Tag")
                                Else
                                    x.Append("Jeden Tag")
                                End If

                            Case enumSeriesType_DaylyType.WorkDay
                                If SeriesType_Dayly_Range > 1 Then
                                    x.Append("Jeder " & SeriesType_Dayly_Range & " Arbeitstag")
                                Else
                                    x.Append("Jeden Arbeitstag")
                                End If

                        End Select


                    Case enumSeriesType.Weekly
                        '                    Jeden Donnerstag

                        If SeriesType_Weekly_IsMonday = True Or SeriesType_Weekly_IsTuesday = True Or SeriesType_Weekly_IsWednesday = True _
                        Or SeriesType_Weekly_IsThursday = True Or SeriesType_Weekly_IsFriday = True Or SeriesType_Weekly_IsSaturday = True Or SeriesType_Weekly_IsSunday = True Then 'Sonst dürfte diese Series nicht existent sein

                            ' Reached only when at least one weekday flag is set; with none, the
                            ' weekly text stays empty. Example: range 2 with Monday and Thursday
                            ' set gives "Jede 2 Woche, Montags, Donnerstags". Day names always
                            ' follow Monday-to-Sunday order, each after a comma.
                            If SeriesType_Weekly_Range > 1 Then
                                x.Append("Jede " & SeriesType_Weekly_Range & " Woche")
                            Else
                                x.Append("Jede Woche")
                            End If

                            ' With all seven flags set, the text is " jeden Tag" instead of seven
                            ' day names.
                            If SeriesType_Weekly_IsMonday = True And SeriesType_Weekly_IsTuesday = True And SeriesType_Weekly_IsWednesday = True _
                            And SeriesType_Weekly_IsThursday = True And SeriesType_Weekly_IsFriday = True And SeriesType_Weekly_IsSaturday = True And SeriesType_Weekly_IsSunday = True Then
                                x.Append(" jeden Tag")
                            Else
                                If SeriesType_Weekly_IsMonday = True Then
                                    x.Append(", Montags")
                                End If
                                If SeriesType_Weekly_IsTuesday = True Then
                                    x.Append(", Dienstags")
                                End If
                                If SeriesType_Weekly_IsWednesday = True Then
                                    x.Append(", Mittwochs")
                                End If
                                If SeriesType_Weekly_IsThursday = True Then
                                    x.Append(", Donnerstags")
                                End If
                                If SeriesType_Weekly_IsFriday = True Then
                                    x.Append(", Freitags")
                                End If
                                If SeriesType_Weekly_IsSaturday = True Then
                                    x.Append(", Samstags")
                                End If
                                If SeriesType_Weekly_IsSunday = True Then
                                    x.Append(", Sonntags")
                                End If
                            End If

                        End If

                    Case enumSeriesType.Monthly

                        Select Case SeriesType_Monthly_Type
                            Case enumSeriesType_DaysDisplayType.DayRange

                                ' Example: DaysRange 15 with MonthRange 1 gives "Am 15. Tag jedes
                                ' Monats", while MonthRange 3 gives "Am 15. Tag jedes 3Monats".
                                x.AppendFormat("Am {0}. Tag jedes {1}Monats", SeriesType_Monthly_DaysRange, If(SeriesType_Monthly_MonthRange > 1, SeriesType_Monthly_MonthRange, ""))


                            Case enumSeriesType_DaysDisplayType.DayType

                                'Am {0} Dienstag jedes {1}Monats
                                Dim xRange As String = ""
                                Dim xDay As String = ""

                                ' An enum value not listed here leaves xRange empty. The same
                                ' holds for xDay below, and the empty word then shows as a gap in
                                ' the text.
                                Select Case SeriesType_Monthly_EnumRange
                                    Case enumSeriesType_RangeType.First
                                        xRange = "ersten"
                                    Case enumSeriesType_RangeType.Second
                                        xRange = "zweiten"
                                    Case enumSeriesType_RangeType.Third
                                        xRange = "dritten"
                                    Case enumSeriesType_RangeType.Fourth
                                        xRange = "vierten"
                                    Case enumSeriesType_RangeType.Last
                                        xRange = "letzten"
                                End Select

                                Select Case SeriesType_Monthly_EnumRange_DayType
                                    Case enumSeriesType_DayType.Day
                                        xDay = "Tag"
                                    Case enumSeriesType_DayType.WorkDay
                                        xDay = "Arbeitstag"
                                    Case enumSeriesType_DayType.WeekendDay
                                        xDay = "Wochenendtag"
                                    Case enumSeriesType_DayType.Monday
                                        xDay = "Montag"
                                    Case enumSeriesType_DayType.Tuesday
                                        xDay = "Dienstag"
                                    Case enumSeriesType_DayType.Wednesday
                                        xDay = "Mittwoch"
                                    Case enumSeriesType_DayType.Thursday
                                        xDay = "Donnerstag"
                                    Case enumSeriesType_DayType.Friday
                                        xDay = "Freitag"
                                    Case enumSeriesType_DayType.Saturday
                                        xDay = "Samstag"
                                    Case enumSeriesType_DayType.Sunday
                                        xDay = "Sonntag"
                                End Select

                                ' The placeholders are filled out of order: {0} is the position,
                                ' {2} the kind of day and {1} the month interval. Example: Second,
                                ' Tuesday and MonthRange 1 give "Am zweiten Dienstag jedes
                                ' Monats".
                                x.AppendFormat("Am {0} {2} jedes {1}Monats", xRange, If(SeriesType_Monthly_MonthRange > 1, SeriesType_Monthly_MonthRange, ""), xDay)
                        End Select


                    ' Nothing is appended for a yearly series, so the result is an empty string.
                    Case enumSeriesType.Yearly

                End Select
            End If

            Return x.ToString
        End Function


        ''' <summary>
        ''' Copies each DataMember property into a new instance. Every copied value is a value type
        ''' or a nullable date, so the clone shares no changeable state with the original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim x As New clsMeetingSeries
            With x
                .IdKey = Me.IdKey
                .StartDate = Me.StartDate
                .Durability = Me.Durability
                .EndDate = Me.EndDate
                .EndType = Me.EndType
                .EndCounter = Me.EndCounter
                .SeriesType = Me.SeriesType
                .SeriesType_Dayly_Range = Me.SeriesType_Dayly_Range
                .SeriesType_Dayly_Type = Me.SeriesType_Dayly_Type
                .SeriesType_Weekly_Range = Me.SeriesType_Weekly_Range
                .SeriesType_Weekly_IsMonday = Me.SeriesType_Weekly_IsMonday
                .SeriesType_Weekly_IsTuesday = Me.SeriesType_Weekly_IsTuesday
                .SeriesType_Weekly_IsWednesday = Me.SeriesType_Weekly_IsWednesday
                .SeriesType_Weekly_IsThursday = Me.SeriesType_Weekly_IsThursday
                .SeriesType_Weekly_IsFriday = Me.SeriesType_Weekly_IsFriday
                .SeriesType_Weekly_IsSaturday = Me.SeriesType_Weekly_IsSaturday
                .SeriesType_Weekly_IsSunday = Me.SeriesType_Weekly_IsSunday
                .SeriesType_Monthly_Type = Me.SeriesType_Monthly_Type
                .SeriesType_Monthly_MonthRange = Me.SeriesType_Monthly_MonthRange
                .SeriesType_Monthly_DaysRange = Me.SeriesType_Monthly_DaysRange
                .SeriesType_Monthly_EnumRange = Me.SeriesType_Monthly_EnumRange
                .SeriesType_Monthly_EnumRange_DayType = Me.SeriesType_Monthly_EnumRange_DayType
                .SeriesType_Yearly_Type = Me.SeriesType_Yearly_Type
                .SeriesType_Yearly_YearRange = Me.SeriesType_Yearly_YearRange
                .SeriesType_Yearly_DaysRange = Me.SeriesType_Yearly_DaysRange
                .SeriesType_Yearly_MonthRange = Me.SeriesType_Yearly_MonthRange
                .SeriesType_Yearly_EnumRange = Me.SeriesType_Yearly_EnumRange
                .SeriesType_Yearly_EnumRange_DayType = Me.SeriesType_Yearly_EnumRange_DayType
            End With

            Return x
        End Function


        ''' <summary>
        ''' Instance form of the shared overload, with this object as the first operand.
        ''' </summary>
        Public Function IsEquals(val As clsMeetingSeries, Optional WithIdKey As Boolean = False) As Boolean
            Return IsEquals(Me, val, WithIdKey)
        End Function

        ''' <summary>
        ''' Returns False when either argument is Nothing, even when both are. Otherwise every check
        ''' runs and a mismatch only clears xRet, so the result is True only when all compared
        ''' members agree. The SeriesType_* settings of every group are compared whatever SeriesType
        ''' is, so two daily series that differ only in an unused weekly flag are unequal.
        ''' </summary>
        Public Shared Function IsEquals(val1 As clsMeetingSeries, val2 As clsMeetingSeries, Optional WithIdKey As Boolean = False) As Boolean
            Dim xRet As Boolean = True

            If val1 IsNot Nothing AndAlso val2 IsNot Nothing Then
                With val1
                    If WithIdKey AndAlso .IdKey <> val2.IdKey Then xRet = False
                    If .Durability <> val2.Durability Then xRet = False

                    If .EndType <> val2.EndType Then
                        xRet = False
                    Else
                        ' EndCounter and EndDate count only under the end type that uses them;
                        ' under any other EndType, two series that differ in them still match.
                        Select Case .EndType
                            Case enumSeriesType_EndType.Counter
                                If .EndCounter <> val2.EndCounter Then xRet = False
                            Case enumSeriesType_EndType.TargetDate
                                ' A date on one side only marks the series as unequal; two
                                ' missing dates are equal. Only the date part is compared, so
                                ' time of day is ignored.
                                If Not Nullable.Equals(.EndDate?.Date, val2.EndDate?.Date) Then xRet = False
                        End Select
                    End If

                    If .EndType <> val2.EndType Then xRet = False
                    If .SeriesType <> val2.SeriesType Then xRet = False
                    If .SeriesType_Dayly_Range <> val2.SeriesType_Dayly_Range Then xRet = False
                    If .SeriesType_Dayly_Type <> val2.SeriesType_Dayly_Type Then xRet = False
                    If .SeriesType_Monthly_DaysRange <> val2.SeriesType_Monthly_DaysRange Then xRet = False
                    If .SeriesType_Monthly_EnumRange <> val2.SeriesType_Monthly_EnumRange Then xRet = False
                    If .SeriesType_Monthly_EnumRange_DayType <> val2.SeriesType_Monthly_EnumRange_DayType Then xRet = False
                    If .SeriesType_Monthly_MonthRange <> val2.SeriesType_Monthly_MonthRange Then xRet = False
                    If .SeriesType_Monthly_Type <> val2.SeriesType_Monthly_Type Then xRet = False
                    If .SeriesType_Weekly_IsFriday <> val2.SeriesType_Weekly_IsFriday Then xRet = False
                    If .SeriesType_Weekly_IsMonday <> val2.SeriesType_Weekly_IsMonday Then xRet = False
                    If .SeriesType_Weekly_IsSaturday <> val2.SeriesType_Weekly_IsSaturday Then xRet = False
                    If .SeriesType_Weekly_IsSunday <> val2.SeriesType_Weekly_IsSunday Then xRet = False
                    If .SeriesType_Weekly_IsThursday <> val2.SeriesType_Weekly_IsThursday Then xRet = False
                    If .SeriesType_Weekly_IsTuesday <> val2.SeriesType_Weekly_IsTuesday Then xRet = False
                    If .SeriesType_Weekly_IsWednesday <> val2.SeriesType_Weekly_IsWednesday Then xRet = False
                    If .SeriesType_Weekly_Range <> val2.SeriesType_Weekly_Range Then xRet = False
                    If .SeriesType_Yearly_DaysRange <> val2.SeriesType_Yearly_DaysRange Then xRet = False
                    If .SeriesType_Yearly_EnumRange <> val2.SeriesType_Yearly_EnumRange Then xRet = False
                    If .SeriesType_Yearly_EnumRange_DayType <> val2.SeriesType_Yearly_EnumRange_DayType Then xRet = False
                    If .SeriesType_Yearly_MonthRange <> val2.SeriesType_Yearly_MonthRange Then xRet = False
                    If .SeriesType_Yearly_Type <> val2.SeriesType_Yearly_Type Then xRet = False
                    If .SeriesType_Yearly_YearRange <> val2.SeriesType_Yearly_YearRange Then xRet = False
                    ' The StartDate comparison follows the same rule: time of day is ignored, and
                    ' a date on one side only is a difference.
                    If Not Nullable.Equals(.StartDate?.Date, val2.StartDate?.Date) Then xRet = False
                End With
            Else
                xRet = False
            End If

            Return xRet
        End Function

    End Class

End Namespace
