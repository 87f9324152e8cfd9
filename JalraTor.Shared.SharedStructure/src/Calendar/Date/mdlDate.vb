Namespace Calendar.Date

    ''' <summary>
    ''' A calendar week of a year.
    ''' </summary>
    <Serializable>
    Public Class clsTargetWeek
        Public Property Week As Integer
        Public Property Year As Integer

        Public Sub New(ByVal Week As Integer, ByVal Year As Integer)
            Me.Week = Week
            Me.Year = Year
        End Sub

        ''' <summary>
        ''' "05/2024".
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Week.ToString("00") & "/" & Year.ToString
        End Function
    End Class

    ''' <summary>
    ''' A plain date range.
    ''' </summary>
    Public Class SimpleDateRange
        Implements iDateRange

        Public Property StartDate As Date? Implements iDateRange.StartDate
        Public Property EndDate As Date? Implements iDateRange.EndDate

        Public Sub New()
        End Sub

        ''' <summary>
        ''' A range of one day.
        ''' </summary>
        Public Sub New(ByVal TargetDate As Date?)
            Me.New(TargetDate, TargetDate)
        End Sub

        Public Sub New(ByVal StartDate As Date?, ByVal EndDate As Date?)
            Me.StartDate = StartDate
            Me.EndDate = EndDate
        End Sub
    End Class

    ''' <summary>
    ''' Date helpers of the data model.
    ''' </summary>
    Public Module mdlDate

        ''' <summary>
        ''' True when both dates exist and share month and year.
        ''' </summary>
        Public Function IsSameMonth(ByVal Date1 As Date?, ByVal Date2 As Date?) As Boolean
            Return Date1.HasValue AndAlso Date2.HasValue AndAlso Date1.Value.Year = Date2.Value.Year AndAlso Date1.Value.Month = Date2.Value.Month
        End Function

        ''' <summary>
        ''' True when both dates exist and fall on the same day.
        ''' </summary>
        Public Function IsSameDay(ByVal Date1 As Date?, ByVal Date2 As Date?) As Boolean
            Return Date1.HasValue AndAlso Date2.HasValue AndAlso Date1.Value.Date = Date2.Value.Date
        End Function

        ''' <summary>
        ''' Days from Date1 to Date2, both counted, when both lie in the same month of the
        ''' culture's calendar; otherwise 0.
        ''' </summary>
        Public Function GetDaysInRangeInSameMonth(ByVal Date1 As Date?, ByVal Date2 As Date?, ByVal cult As Globalization.CultureInfo) As Decimal
            If Not Date1.HasValue OrElse Not Date2.HasValue Then Return 0
            Dim tmpCalendar As Globalization.Calendar = If(cult, Globalization.CultureInfo.CurrentCulture).Calendar
            If tmpCalendar.GetYear(Date1.Value) <> tmpCalendar.GetYear(Date2.Value) OrElse
               tmpCalendar.GetMonth(Date1.Value) <> tmpCalendar.GetMonth(Date2.Value) Then Return 0
            Return Math.Abs((Date2.Value.Date - Date1.Value.Date).Days) + 1
        End Function

        ''' <summary>
        ''' Whole months from StartDate to the day after EndDate: 01.01.-31.12. gives 12,
        ''' 15.03.-14.04. gives 1. An end before the start can give -1. Nothing when a date is
        ''' missing.
        ''' </summary>
        Public Function RuntimeInMonth(ByVal StartDate As Date?, ByVal EndDate As Date?) As Integer?
            If Not StartDate.HasValue OrElse Not EndDate.HasValue Then Return Nothing
            Dim tmpStart As Date = StartDate.Value.Date
            Dim tmpEnd As Date = EndDate.Value.Date.AddDays(1)
            Dim tmpMonths As Integer = (tmpEnd.Year - tmpStart.Year) * 12 + tmpEnd.Month - tmpStart.Month
            If tmpEnd.Day < tmpStart.Day Then tmpMonths -= 1
            Return tmpMonths
        End Function

    End Module
End Namespace
