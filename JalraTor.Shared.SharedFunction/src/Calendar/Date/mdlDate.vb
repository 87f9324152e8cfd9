' Date and date-range helpers for values typed as iDateRange, whose StartDate and EndDate are
' nullable. LowerEqual and GreaterEqual are the basic comparisons: IsInRange combines them into an
' overlap test, and Contains adds a containment check on top of IsInRange. GetRepeartDates uses
' Contains to find which yearly repeats of a date fall inside a range, and GetItemsInRange filters
' a sequence through IsInRange. GetFirstDayByWeek turns a week number into a start date from an
' offset table. GetWeekOfYear uses it to correct the year that the culture calendar's week number
' belongs to. The last three functions forward unchanged to same-named functions in the
' SharedStructure mdlDate module.
Imports JalraTor.Shared.SharedStructure.Calendar.Date
Imports System.Text.RegularExpressions
Imports JalraTor.Shared.SharedStructure.CSStructure

Namespace Calendar.Date
    ''' <summary>
    ''' Handle dates
    ''' </summary>
    ''' <remarks></remarks>
    Public Module mdlDate


        ''' <summary>
        ''' return date [date one] is lower or equal than [date two]
        ''' </summary>
        ''' <param name="Date1"></param>
        ''' <param name="Date2"></param>
        ''' <returns>Boolean</returns>
        ''' <remarks></remarks>
        Public Function LowerEqual(ByVal Date1 As Date?, ByVal Date2 As Date?, Optional ByVal WithOutYear As Boolean = False, Optional ByVal WithTime As Boolean = False) As Boolean

            ' If either date is missing the result is False, so Nothing never counts as lower or
            ' equal, not even against another Nothing.
            If Date1.HasValue AndAlso Date2.HasValue Then
                If WithOutYear Then
                    ' The year is ignored and only month and day are compared. Both values exist
                    ' here, so sameMonth is never Nothing. Example: 5 March against 10 March of
                    ' another year gives same month and 5 <= 10, so True.
                    Dim sameMonth As Boolean? = (Date1?.Month = Date2?.Month)
                    If sameMonth = True AndAlso (Date1?.Day <= Date2?.Day) Then Return True
                    ' An earlier month wins whatever the days are: 28 February against 1 March is
                    ' True. A later month, or the same month with a later day, falls through to
                    ' False.
                    If Date1?.Month < Date2?.Month Then Return True
                    Return False
                Else
                    ' With WithTime the full timestamps are compared, time of day included.
                    If WithTime AndAlso Date1.Value <= Date2.Value Then Return True

                    ' Without WithTime only the calendar day counts: 10 January 18:00 against 10
                    ' January 08:00 gives True, because both .Date values are equal.
                    If WithTime = False AndAlso Date1?.Date <= Date2?.Date Then Return True

                    Return False
                End If
            Else
                Return False
            End If

        End Function

        ''' <summary>
        ''' return date [date one] is greater or equal than [date two]
        ''' </summary>
        ''' <param name="Date1"></param>
        ''' <param name="Date2"></param>
        ''' <returns>Boolean</returns>
        ''' <remarks></remarks>
        Public Function GreaterEqual(ByVal Date1 As Date?, ByVal Date2 As Date?, Optional ByVal WithOutYear As Boolean = False, Optional ByVal WithTime As Boolean = False) As Boolean

            ' Mirror of LowerEqual with the comparisons reversed, and again False when either date
            ' is missing.
            If Date1.HasValue AndAlso Date2.HasValue Then
                If WithOutYear Then
                    Dim sameMonth As Boolean? = (Date1?.Month = Date2?.Month)
                    ' Example ignoring the year: 10 March against 5 March is True, and 1 April
                    ' against 31 March is True through the month test below.
                    If sameMonth = True AndAlso (Date1?.Day >= Date2?.Day) Then Return True
                    If Date1?.Month > Date2?.Month Then Return True
                    Return False
                Else
                    ' Full timestamp comparison, used only when WithTime is set.
                    If WithTime AndAlso Date1.Value >= Date2.Value Then Return True

                    ' Day-only comparison: 10 January 08:00 against 10 January 18:00 counts as
                    ' greater or equal.
                    If WithTime = False AndAlso Date1?.Date >= Date2?.Date Then Return True

                    Return False
                End If
            Else
                Return False
            End If

        End Function

        ''' <summary>
        ''' Check if range1 specifed by (min) [date one] in range [date two] or (max) [date one] in range [date two]
        ''' </summary>
        ''' <param name="Range1"></param>
        ''' <param name="Range2"></param>
        ''' <returns>Boolean</returns>
        ''' <remarks></remarks>
        Public Function IsInRange(ByVal Range1 As iDateRange, ByVal Range2 As iDateRange, Optional ByVal WithOutYear As Boolean = False _
                                  , Optional ByVal WithTime As Boolean = False) As Boolean
            ' The result is the Or of three clauses, and Or evaluates all three. The clauses are:
            ' Range1 has both ends and overlaps Range2, Range1's start lies in Range2, or Range1's
            ' end lies in Range2. A Range1 with only one end can therefore still match through the
            ' second or third clause.
            If Range1 IsNot Nothing AndAlso Range2 IsNot Nothing Then
                If WithTime Then
                    ' With time, each end date is pulled back one millisecond, so end points are
                    ' exclusive. Example: Range1 08:00-10:00 and Range2 10:00-12:00. Clause one
                    ' fails because 09:59:59.999 is not >= 10:00, and the other two fail the same
                    ' way, so the result is False.
                    Return (Range1.StartDate IsNot Nothing AndAlso Range1.EndDate IsNot Nothing AndAlso LowerEqual(Range1.StartDate, Range2.EndDate.Value.AddMilliseconds(-1), WithOutYear, WithTime) AndAlso GreaterEqual(Range1.EndDate.Value.AddMilliseconds(-1), Range2.StartDate, WithOutYear, WithTime)) _
                        Or (Range1.StartDate IsNot Nothing AndAlso GreaterEqual(Range1.StartDate, Range2.StartDate, WithOutYear, WithTime) AndAlso LowerEqual(Range1.StartDate, Range2.EndDate.Value.AddMilliseconds(-1), WithOutYear, WithTime)) _
                        Or (Range1.EndDate IsNot Nothing AndAlso GreaterEqual(Range1.EndDate.Value.AddMilliseconds(-1), Range2.StartDate, WithOutYear, WithTime) AndAlso LowerEqual(Range1.EndDate.Value.AddMilliseconds(-1), Range2.EndDate.Value.AddMilliseconds(-1), WithOutYear, WithTime))
                Else
                    ' At day level the ends are inclusive, so touching ranges overlap. Example:
                    ' Range1 1-5 January and Range2 5-9 January. Clause one holds because 1 <= 9
                    ' and 5 >= 5, so the result is True.
                    Return (Range1.StartDate IsNot Nothing AndAlso Range1.EndDate IsNot Nothing AndAlso LowerEqual(Range1.StartDate, Range2.EndDate, WithOutYear, WithTime) AndAlso GreaterEqual(Range1.EndDate, Range2.StartDate, WithOutYear, WithTime)) _
                            Or (Range1.StartDate IsNot Nothing AndAlso GreaterEqual(Range1.StartDate, Range2.StartDate, WithOutYear, WithTime) AndAlso LowerEqual(Range1.StartDate, Range2.EndDate, WithOutYear, WithTime)) _
                            Or (Range1.EndDate IsNot Nothing AndAlso GreaterEqual(Range1.EndDate, Range2.StartDate, WithOutYear, WithTime) AndAlso LowerEqual(Range1.EndDate, Range2.EndDate, WithOutYear, WithTime))
                End If
            Else
                ' A missing range on either side never counts as in range.
                Return False
            End If
        End Function


        ''' <summary>
        ''' Keeps the items of BaseItems that overlap targetRange, with each item passed as Range1
        ''' to IsInRange. The Where is deferred, so the test runs when the result is enumerated and
        ''' sees BaseItems as it is then. A Nothing targetRange or BaseItems returns Nothing, not an
        ''' empty sequence.
        ''' </summary>
        Public Function GetItemsInRange(Of T As iDateRange)(ByVal targetRange As iDateRange, ByVal BaseItems As IEnumerable(Of T),
                                                            Optional ByVal WithOutYear As Boolean = False, Optional ByVal WithTime As Boolean = False) As IEnumerable(Of T)
            If targetRange IsNot Nothing AndAlso BaseItems IsNot Nothing Then
                Return BaseItems.Where(Function(obj) mdlDate.IsInRange(obj, targetRange, WithOutYear, WithTime)).Select(Function(obj) obj)
            Else
                Return Nothing
            End If

        End Function
        ''' <summary>
        ''' Reads an hour and minute out of free text and places them on BaseDate's day. Example:
        ''' "09:30" gives 9:30, "930" gives 9:30, "1745" gives 17:45 and "8" gives 8:00. "9:30" is
        ''' four characters with a colon, so it matches no branch and gives midnight.
        ''' </summary>
        Public Function GetDateTime(ByVal BaseDate As Date, ByVal ConvertString As String) As Date?
            ' The pattern matches runs of digits and colons, and it also yields empty matches at
            ' every other character. Joining all matches therefore just drops every character that
            ' is neither a digit nor a colon.
            Dim matches As MatchCollection = Regex.Matches(ConvertString, "([0-9]|:)*")
            Dim AllValues As String = String.Join("", matches.Cast(Of Match).Select(Function(obj) obj.Value).ToArray)

            Dim Hour As Integer = 0
            Dim minute As Integer = 0
            ' Only the exact HH:MM shape, with the colon at index 2, is split into hour and
            ' minute.
            If AllValues.Length = 5 AndAlso AllValues.IndexOf(":") = 2 Then
                Dim hr_min() As String = AllValues.Split(New String() {":"}, StringSplitOptions.RemoveEmptyEntries)
                Hour = Convert.ToInt32(hr_min(0))
                minute = Convert.ToInt32(hr_min(1))
            ElseIf (AllValues.Length = 1 Or AllValues.Length = 2) AndAlso AllValues.IndexOf(":") < 0 Then
                Hour = Convert.ToInt32(AllValues)
            ElseIf (AllValues.Length = 3 Or AllValues.Length = 4) AndAlso AllValues.IndexOf(":") < 0 Then
                Hour = Convert.ToInt32(AllValues.Substring(0, AllValues.Length - 2))
                minute = Convert.ToInt32(AllValues.Substring(AllValues.Length - 2))
            End If
            ' Out-of-range parts are reset to 0 instead of raising: "2575" yields hour 25 and
            ' minute 75, and both become 0, giving midnight.
            If minute > 59 Then minute = 0
            If Hour > 23 Then Hour = 0

            ' BaseDate's own time is discarded and seconds are always 0. Although the return type
            ' is nullable, this path always returns a value.
            Return New DateTime(BaseDate.Year, BaseDate.Month, BaseDate.Day, Hour, minute, 0)
        End Function

        ''' <summary>
        ''' Return Minutes of range entry
        ''' </summary>
        ''' <param name="rng"></param>
        ''' <returns>Minutes</returns>
        ''' <remarks></remarks>
        Public Function GetMinuteRange(ByVal rng As iDateRange) As Integer?
            ' Stays Nothing unless the range and both of its ends exist.
            Dim ret As Integer? = Nothing
            If rng IsNot Nothing AndAlso rng.StartDate IsNot Nothing AndAlso rng.EndDate IsNot Nothing Then
                ' The minute count is negative when the end precedes the start. The week arguments
                ' do not affect a minute interval. CInt narrows the Long result, so a span over
                ' about 4,085 years (2^31 minutes) would overflow.
                ret = CInt(DateDiff(DateInterval.Minute, rng.StartDate.Value, rng.EndDate.Value, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays))
            End If
            Return ret
        End Function

        ''' <summary>
        ''' Return the middle of a daterange
        ''' </summary>
        ''' <param name="rng"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetMiddelDate(ByVal rng As iDateRange) As Date?
            Dim ret As Date? = Nothing
            ' Needs both ends with the start not after the end; otherwise Nothing is returned.
            If rng IsNot Nothing AndAlso rng.StartDate IsNot Nothing AndAlso rng.EndDate IsNot Nothing AndAlso rng.StartDate <= rng.EndDate Then
                ' The / operator keeps the half minute. Example: 08:00 to 09:15 is 75 minutes,
                ' half is 37.5, and the result is 08:37:30.
                Dim TimeSpanInMinutes As Double = DateDiff(DateInterval.Minute, rng.StartDate.Value, rng.EndDate.Value, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays) / 2
                ret = rng.StartDate.Value.AddMinutes(TimeSpanInMinutes)
            End If
            Return ret
        End Function

        ''' <summary>
        ''' Return if rng1 is Equal to rng2
        ''' </summary>
        ''' <param name="rng1"></param>
        ''' <param name="rng2"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IsEqual(ByVal rng1 As iDateRange, ByVal rng2 As iDateRange) As Boolean
            ' Starts as True, and any mismatch found below clears it. Start and end are checked
            ' independently.
            Dim ret As Boolean = True

            If rng1 IsNot Nothing AndAlso rng2 IsNot Nothing Then
                If rng1.StartDate IsNot Nothing AndAlso rng2.StartDate IsNot Nothing Then
                    ' The calendar days must match before the time of day is looked at.
                    If rng1.StartDate.Value.Date <> rng2.StartDate.Value.Date Then
                        ret = False
                    Else
                        ' Only hour and minute are compared, so 10:15:05 and 10:15:59 count as
                        ' equal.
                        If (rng1.StartDate.Value.Hour = rng2.StartDate.Value.Hour And rng1.StartDate.Value.Minute = rng2.StartDate.Value.Minute) = False Then
                            ret = False
                        End If

                    End If
                Else
                    ' Two missing starts match each other, but a missing start against a present
                    ' one does not.
                    If rng1.StartDate IsNot Nothing OrElse rng2.StartDate IsNot Nothing Then
                        ret = False
                    End If

                End If

                ' The end dates follow the same rules as the starts: same day, same hour and
                ' minute, or both missing.
                If rng1.EndDate IsNot Nothing AndAlso rng2.EndDate IsNot Nothing Then
                    If rng1.EndDate.Value.Date <> rng2.EndDate.Value.Date Then
                        ret = False
                    Else
                        If (rng1.EndDate.Value.Hour = rng2.EndDate.Value.Hour And rng1.EndDate.Value.Minute = rng2.EndDate.Value.Minute) = False Then
                            ret = False
                        End If

                    End If
                Else
                    If rng1.EndDate IsNot Nothing OrElse rng2.EndDate IsNot Nothing Then
                        ret = False
                    End If

                End If

            Else
                ' If either range is Nothing the ranges are never equal, even when both are
                ' Nothing.
                ret = False
            End If


            Return ret
        End Function

        ''' <summary>
        ''' Check if range2 is between a range1
        ''' </summary>
        ''' <param name="Range1"></param>
        ''' <param name="Range2"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Contains(ByVal Range1 As iDateRange, ByVal Range2 As iDateRange) As enumContainsInRange
            ' Stays None when either range is Nothing, or when no overlap is found below.
            Dim ret As enumContainsInRange = enumContainsInRange.None
            If Range1 IsNot Nothing AndAlso Range2 IsNot Nothing Then
                ' Both dates are compared by day only. Full needs Range1 to cover Range2 at
                ' both ends, so Range1 is the container and argument order matters. A missing
                ' start or end on either side fails this test, and the pair then falls to the
                ' overlap check.
                If LowerEqual(Date1:=Range1.StartDate, Date2:=Range2.StartDate) AndAlso GreaterEqual(Date1:=Range1.EndDate, Date2:=Range2.EndDate) Then
                    ret = enumContainsInRange.Full
                ElseIf IsInRange(Range1:=Range1, Range2:=Range2) Then
                    ' Partial relies on IsInRange at day level with Range1 as the first argument,
                    ' so a Range1 with only a start or only an end can still be Partial.
                    ret = enumContainsInRange.[Partial]
                End If
            End If

            Return ret
        End Function

        ''' <summary>
        ''' Add Range2 to Range 1
        ''' </summary>
        ''' <param name="Range1"></param>
        ''' <param name="Range2"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function AppendRange(ByVal Range1 As iDateRange, ByVal Range2 As iDateRange) As iDateRange
            ' Builds the covering range of both inputs: the earlier start and the later end.
            ' Example: 1-5 January and 3-10 January give 1-10 January. Disjoint 1-2 and 8-9
            ' January give 1-9 January, gap included. The inputs are not modified.
            Dim ret As iDateRange = Nothing
            If Range1 IsNot Nothing AndAlso Range2 IsNot Nothing Then
                Dim R As New SimpleDateRange
                If Range1.StartDate IsNot Nothing AndAlso Range2.StartDate IsNot Nothing Then
                    ' On equal starts Range2's start is taken, which has the same value.
                    If Range1.StartDate.Value < Range2.StartDate.Value Then
                        R.StartDate = Range1.StartDate
                    Else
                        R.StartDate = Range2.StartDate

                    End If

                Else
                    ' When only one start exists, that start is used. The result is open at the
                    ' start only if both inputs are open there.
                    If Range1.StartDate IsNot Nothing Then
                        R.StartDate = Range1.StartDate
                    Else
                        R.StartDate = Range2.StartDate
                    End If
                End If

                If Range1.EndDate IsNot Nothing AndAlso Range2.EndDate IsNot Nothing Then
                    ' On equal ends Range2's end is taken. A missing end on just one side is
                    ' likewise replaced by the other side's end below.
                    If Range1.EndDate.Value > Range2.EndDate.Value Then
                        R.EndDate = Range1.EndDate
                    Else
                        R.EndDate = Range2.EndDate

                    End If

                Else
                    If Range1.EndDate IsNot Nothing Then
                        R.EndDate = Range1.EndDate
                    Else
                        R.EndDate = Range2.EndDate
                    End If
                End If
                ret = R
            Else
                ' With exactly one range given, that same instance is returned rather than a new
                ' SimpleDateRange.
                If Range1 IsNot Nothing Then
                    ret = Range1
                ElseIf Range2 IsNot Nothing Then
                    ret = Range2

                End If
            End If
            ' Both inputs Nothing give Nothing. An attached debugger is stopped here, but no
            ' exception is raised.
            If ret Is Nothing Then
                If Diagnostics.Debugger.IsAttached Then Diagnostics.Debugger.Break()
            End If

            Return ret
        End Function

        ''' <summary>
        ''' Return the date of a first day
        ''' </summary>
        ''' <param name="week"></param>
        ''' <param name="calFirstDayOfWeek"></param>
        ''' <param name="calWeekRule"></param>
        ''' <returns>Date of first day by year/week</returns>
        ''' <remarks></remarks>
        Public Function GetFirstDayByWeek(ByVal week As clsTargetWeek, ByVal calWeekRule As Globalization.CalendarWeekRule,
                                          ByVal calFirstDayOfWeek As DayOfWeek) As Date
            ' Passes the week's Week and Year through; week must not be Nothing.
            Return GetFirstDayByWeek(week.Week, week.Year, calWeekRule, calFirstDayOfWeek)
        End Function
        ''' <summary>
        ''' Return the date of a first day
        ''' </summary>
        ''' <param name="Week"></param>
        ''' <param name="Year"></param>
        ''' <param name="calFirstDayOfWeek"></param>
        ''' <param name="calWeekRule"></param>
        ''' <returns>Date of first day by year/week</returns>
        ''' <remarks></remarks>
        Public Function GetFirstDayByWeek(ByVal Week As Integer, ByVal Year As Integer, ByVal calWeekRule As Globalization.CalendarWeekRule, ByVal calFirstDayOfWeek As DayOfWeek) As Date
            ' baseOffset is the day count from 1 January to the first day of week 1, and each
            ' later week adds seven days. Any rule not handled below, such as FirstDay, keeps
            ' offset 0, so week 1 starts on 1 January.
            Dim baseOffset As Integer = 0
            Dim NewYear As New Date(Year, 1, 1)

            Select Case calWeekRule
                ' Offsets run from -3 to 3. Week 1 starts on or before 1 January when at least
                ' four of its days fall in the new year. Example with Monday weeks: 1 January on a
                ' Thursday gives -3, the Monday before. 1 January on a Friday leaves only three
                ' days, so +3 moves to the Monday after.
                Case Globalization.CalendarWeekRule.FirstFourDayWeek
                    Select Case calFirstDayOfWeek
                        Case DayOfWeek.Monday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 0
                                Case DayOfWeek.Tuesday : baseOffset = -1
                                Case DayOfWeek.Wednesday : baseOffset = -2
                                Case DayOfWeek.Thursday : baseOffset = -3
                                Case DayOfWeek.Friday : baseOffset = 3
                                Case DayOfWeek.Saturday : baseOffset = 2
                                Case DayOfWeek.Sunday : baseOffset = 1
                            End Select
                        Case DayOfWeek.Tuesday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 1
                                Case DayOfWeek.Tuesday : baseOffset = 0
                                Case DayOfWeek.Wednesday : baseOffset = -1
                                Case DayOfWeek.Thursday : baseOffset = -2
                                Case DayOfWeek.Friday : baseOffset = -3
                                Case DayOfWeek.Saturday : baseOffset = 3
                                Case DayOfWeek.Sunday : baseOffset = 2
                            End Select
                        Case DayOfWeek.Wednesday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 2
                                Case DayOfWeek.Tuesday : baseOffset = 1
                                Case DayOfWeek.Wednesday : baseOffset = 0
                                Case DayOfWeek.Thursday : baseOffset = -1
                                Case DayOfWeek.Friday : baseOffset = -2
                                Case DayOfWeek.Saturday : baseOffset = -3
                                Case DayOfWeek.Sunday : baseOffset = 3
                            End Select
                        Case DayOfWeek.Thursday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 3
                                Case DayOfWeek.Tuesday : baseOffset = 2
                                Case DayOfWeek.Wednesday : baseOffset = 1
                                Case DayOfWeek.Thursday : baseOffset = 0
                                Case DayOfWeek.Friday : baseOffset = -1
                                Case DayOfWeek.Saturday : baseOffset = -2
                                Case DayOfWeek.Sunday : baseOffset = -3
                            End Select
                        Case DayOfWeek.Friday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = -3
                                Case DayOfWeek.Tuesday : baseOffset = 3
                                Case DayOfWeek.Wednesday : baseOffset = 2
                                Case DayOfWeek.Thursday : baseOffset = 1
                                Case DayOfWeek.Friday : baseOffset = 0
                                Case DayOfWeek.Saturday : baseOffset = -1
                                Case DayOfWeek.Sunday : baseOffset = -2
                            End Select
                        Case DayOfWeek.Saturday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = -2
                                Case DayOfWeek.Tuesday : baseOffset = -3
                                Case DayOfWeek.Wednesday : baseOffset = 3
                                Case DayOfWeek.Thursday : baseOffset = 2
                                Case DayOfWeek.Friday : baseOffset = 1
                                Case DayOfWeek.Saturday : baseOffset = 0
                                Case DayOfWeek.Sunday : baseOffset = -1
                            End Select
                        Case DayOfWeek.Sunday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = -1
                                Case DayOfWeek.Tuesday : baseOffset = -2
                                Case DayOfWeek.Wednesday : baseOffset = -3
                                Case DayOfWeek.Thursday : baseOffset = 3
                                Case DayOfWeek.Friday : baseOffset = 2
                                Case DayOfWeek.Saturday : baseOffset = 1
                                Case DayOfWeek.Sunday : baseOffset = 0
                            End Select
                    End Select

                ' Offsets run from 0 to 6, moving forward to the first occurrence of the chosen
                ' first day on or after 1 January.
                Case Globalization.CalendarWeekRule.FirstFullWeek
                    Select Case calFirstDayOfWeek
                        Case DayOfWeek.Monday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 0
                                Case DayOfWeek.Tuesday : baseOffset = 6
                                Case DayOfWeek.Wednesday : baseOffset = 5
                                Case DayOfWeek.Thursday : baseOffset = 4
                                Case DayOfWeek.Friday : baseOffset = 3
                                Case DayOfWeek.Saturday : baseOffset = 2
                                Case DayOfWeek.Sunday : baseOffset = 1
                            End Select
                        Case DayOfWeek.Tuesday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 1
                                Case DayOfWeek.Tuesday : baseOffset = 0
                                Case DayOfWeek.Wednesday : baseOffset = 6
                                Case DayOfWeek.Thursday : baseOffset = 5
                                Case DayOfWeek.Friday : baseOffset = 4
                                Case DayOfWeek.Saturday : baseOffset = 3
                                Case DayOfWeek.Sunday : baseOffset = 2
                            End Select
                        Case DayOfWeek.Wednesday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 2
                                Case DayOfWeek.Tuesday : baseOffset = 1
                                Case DayOfWeek.Wednesday : baseOffset = 0
                                Case DayOfWeek.Thursday : baseOffset = 6
                                Case DayOfWeek.Friday : baseOffset = 5
                                Case DayOfWeek.Saturday : baseOffset = 4
                                Case DayOfWeek.Sunday : baseOffset = 3
                            End Select
                        Case DayOfWeek.Thursday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 3
                                Case DayOfWeek.Tuesday : baseOffset = 2
                                Case DayOfWeek.Wednesday : baseOffset = 1
                                Case DayOfWeek.Thursday : baseOffset = 0
                                Case DayOfWeek.Friday : baseOffset = 6
                                Case DayOfWeek.Saturday : baseOffset = 5
                                Case DayOfWeek.Sunday : baseOffset = 4
                            End Select
                        Case DayOfWeek.Friday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 4
                                Case DayOfWeek.Tuesday : baseOffset = 3
                                Case DayOfWeek.Wednesday : baseOffset = 2
                                Case DayOfWeek.Thursday : baseOffset = 1
                                Case DayOfWeek.Friday : baseOffset = 0
                                Case DayOfWeek.Saturday : baseOffset = 6
                                Case DayOfWeek.Sunday : baseOffset = 5
                            End Select
                        Case DayOfWeek.Saturday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 5
                                Case DayOfWeek.Tuesday : baseOffset = 4
                                Case DayOfWeek.Wednesday : baseOffset = 3
                                Case DayOfWeek.Thursday : baseOffset = 2
                                Case DayOfWeek.Friday : baseOffset = 1
                                Case DayOfWeek.Saturday : baseOffset = 0
                                Case DayOfWeek.Sunday : baseOffset = 6
                            End Select
                        Case DayOfWeek.Sunday
                            Select Case NewYear.DayOfWeek
                                Case DayOfWeek.Monday : baseOffset = 6
                                Case DayOfWeek.Tuesday : baseOffset = 5
                                Case DayOfWeek.Wednesday : baseOffset = 4
                                Case DayOfWeek.Thursday : baseOffset = 3
                                Case DayOfWeek.Friday : baseOffset = 2
                                Case DayOfWeek.Saturday : baseOffset = 1
                                Case DayOfWeek.Sunday : baseOffset = 0
                            End Select
                    End Select
            End Select

            ' Example with FirstFourDayWeek, Monday weeks and 1 January on a Thursday: week 2
            ' gives -3 + 7 = 4, so 5 January, a Monday. Week is not range-checked: week 0 gives
            ' the day seven days before week 1, and large weeks run into later years.
            Return NewYear.AddDays(baseOffset + ((Week - 1) * 7))
        End Function

        ''' <summary>
        ''' Return Date list of BirhDay.Birthday between date range
        ''' </summary>
        ''' <param name="BirthDay"></param>
        ''' <param name="Range"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetRepeartDates(ByVal BirthDay As clsBirthdayData, ByVal Range As iDateRange) As List(Of Date)
            ' A missing birthday gives an empty list, not Nothing.
            If BirthDay IsNot Nothing Then
                Return GetRepeartDates(BaseDate:=BirthDay.Birthday, Range:=Range)
            Else
                Return New List(Of Date)

            End If
        End Function
        ''' <summary>
        ''' Return Date list of BaseDate between date range
        ''' </summary>
        ''' <param name="BaseDate"></param>
        ''' <param name="Range"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetRepeartDates(ByVal BaseDate As Date, ByVal Range As iDateRange) As List(Of Date)
            ' One candidate is built per calendar year the range touches, keeping BaseDate's month
            ' and day. A candidate is kept when Contains reports any overlap at day level.
            ' Example: BaseDate 3 January and a range from 15 December to 10 January. The
            ' candidate in the first year falls outside the range, and the one in the second year
            ' is kept.
            Dim ret As New List(Of Date)

            ' A missing end, or a start after the end, gives an empty list.
            If Range IsNot Nothing AndAlso Range.StartDate IsNot Nothing AndAlso Range.EndDate IsNot Nothing AndAlso Range.StartDate <= Range.EndDate Then
                ' A range across years tests every year from the start year to the end year, both
                ' included.
                If Range.StartDate.Value.Year < Range.EndDate.Value.Year Then
                    For y As Integer = Range.StartDate.Value.Year To Range.EndDate.Value.Year
                        Dim testdate As New Date(y, BaseDate.Month, BaseDate.Day)

                        ' Any result other than None, that is containment or overlap at day
                        ' level, keeps that year's date. Dates are added in ascending year order.
                        Select Case Contains(New SimpleDateRange(testdate), Range)
                            Case Is <> enumContainsInRange.None
                                ret.Add(testdate)
                        End Select

                    Next

                Else
                    ' Within one year only a single candidate can exist.
                    Dim testdate As New Date(Range.StartDate.Value.Year, BaseDate.Month, BaseDate.Day)

                    Select Case Contains(New SimpleDateRange(testdate), Range)
                        Case Is <> enumContainsInRange.None
                            ret.Add(testdate)
                    End Select
                End If

            End If

            Return ret

        End Function
        ''' <summary>
        ''' Return Date list of BaseDate between StartDate and EndDate 
        ''' </summary>
        ''' <param name="BaseDate"></param>
        ''' <param name="StartDate"></param>
        ''' <param name="EndDate"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetRepeartDates(ByVal BaseDate As Date, ByVal StartDate As Date, ByVal EndDate As Date) As List(Of Date)
            ' Wraps the two dates in a SimpleDateRange and uses the range overload, so the same
            ' rules apply.
            Return GetRepeartDates(BaseDate, New JalraTor.Shared.SharedStructure.Calendar.Date.SimpleDateRange(StartDate, EndDate))
        End Function
        ''' <summary>
        ''' Nothing in gives Nothing out. Otherwise the FirstFourDayWeek rule with Monday weeks is
        ''' used.
        ''' </summary>
        Public Function GetWeekOfYear(ByVal targetDate As Date?) As JalraTor.Shared.SharedStructure.Calendar.Date.clsTargetWeek
            If targetDate IsNot Nothing Then
                Return GetWeekOfYear(CDate(targetDate), Globalization.CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Monday)
            Else
                Return Nothing
            End If
        End Function
        ''' <summary>
        ''' Return WeekOfYear by targetDate, CalendarWeekRule and FirstDayOfWeek
        ''' </summary>
        ''' <param name="targetDate"></param>
        ''' <param name="calWeekRule"></param>
        ''' <param name="calFirstDayOfWeek"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetWeekOfYear(ByVal targetDate As Date, ByVal calWeekRule As Globalization.CalendarWeekRule, ByVal calFirstDayOfWeek As DayOfWeek) As clsTargetWeek

            ' The week number comes from the current culture's calendar and is first paired with
            ' targetDate's year. GetFirstDayByWeek then checks whether that pairing is plausible,
            ' and the December block may move the date into week 1 of the next year.
            Dim ret As clsTargetWeek = Nothing
            Dim targetWeek As Integer = Globalization.CultureInfo.CurrentCulture.Calendar.GetWeekOfYear(targetDate, calWeekRule, calFirstDayOfWeek)
            ret = New clsTargetWeek(targetWeek, targetDate.Year)
            Dim firstDate As Date = GetFirstDayByWeek(ret, calWeekRule, calFirstDayOfWeek)

            ' Year 1 week 1 skips the test, because stepping a further seven days back from its
            ' first day would leave the range Date can hold. An attached debugger is stopped
            ' instead.
            If Not (ret.Year = 1 And ret.Week = 1) Then
                Dim TestDate As Date = firstDate.AddDays(-7)
                ' If the week's start still lies more than seven days after the target, the number
                ' belongs to the previous year. Example: when 1 January is a Friday, the calendar
                ' reports week 53 for it. Week 53 computed in the same year starts the next
                ' January, so the year drops by one.
                If TestDate > targetDate Then
                    ret = New clsTargetWeek(targetWeek, targetDate.Year - 1)
                    firstDate = GetFirstDayByWeek(ret, calWeekRule, calFirstDayOfWeek)

                End If
            Else
                If Diagnostics.Debugger.IsAttached Then Diagnostics.Debugger.Break()
            End If

            Select Case calWeekRule
                Case Globalization.CalendarWeekRule.FirstFourDayWeek
                    ' This check applies only to dates after 1 December under FirstFourDayWeek.
                    ' lastDateTarget is the first day of the following week, so the DateDiff
                    ' counts that week's days in the new year. Example: a week starting Monday 29
                    ' December with 1 January on a Thursday has 4 such days, so the week becomes
                    ' week 1 of the next year. With 1 January on a Friday there are 3 days, and
                    ' the week stays unchanged.
                    If targetDate > New Date(targetDate.Year, 12, 1) Then
                        Dim firstDateTarget As Date = GetFirstDayByWeek(ret, calWeekRule, calFirstDayOfWeek)
                        Dim lastDateTarget As Date = firstDateTarget.AddDays(7)
                        Dim firstDateNext As New Date(targetDate.Year + 1, 1, 1)
                        If firstDateTarget.Year <> lastDateTarget.Year Then
                            If DateDiff(DateInterval.Day, firstDateNext, lastDateTarget, FirstDayOfWeek.Sunday) < 4 Then
                            Else
                                ret = New clsTargetWeek(1, targetDate.Year + 1)
                            End If
                        End If

                    End If
                ' FirstFullWeek, and any rule not listed here, get no end-of-year adjustment.
                Case Globalization.CalendarWeekRule.FirstFullWeek
            End Select
            Return ret
        End Function

        ''' <summary>
        ''' Return days in same month of range
        ''' </summary>
        ''' <param name="Date1"></param>
        ''' <param name="Date2"></param>
        ''' <param name="cult"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetDaysInRangeInSameMonth(ByVal Date1 As Date?, ByVal Date2 As Date?, ByVal cult As Globalization.CultureInfo) As Decimal
            ' Forwards the arguments unchanged to the SharedStructure function of the same name,
            ' which produces the whole result.
            Return JalraTor.Shared.SharedStructure.Calendar.Date.mdlDate.GetDaysInRangeInSameMonth(Date1, Date2, cult)
        End Function
        ''' <summary>
        ''' Check if month and year of two dates is same
        ''' </summary>
        ''' <param name="Date1"></param>
        ''' <param name="Date2"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IsSameMonth(ByVal Date1 As Date?, ByVal Date2 As Date?) As Boolean
            ' Forwards to the SharedStructure IsSameMonth; no logic of its own is added here.
            Return JalraTor.Shared.SharedStructure.Calendar.Date.mdlDate.IsSameMonth(Date1, Date2)
        End Function
        ''' <summary>
        ''' Check if two dates are on the same day
        ''' </summary>
        ''' <param name="Date1"></param>
        ''' <param name="Date2"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IsSameDay(ByVal Date1 As Date?, ByVal Date2 As Date?) As Boolean
            ' Forwards to the SharedStructure IsSameDay; no logic of its own is added here.
            Return JalraTor.Shared.SharedStructure.Calendar.Date.mdlDate.IsSameDay(Date1, Date2)
        End Function
    End Module
End Namespace
