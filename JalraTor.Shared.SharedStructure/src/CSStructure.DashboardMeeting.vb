' Defines plain data types for a CMDB dashboard: a cloneable display setting for failed QM
' documents, three calendar entry kinds (meeting, vacation, holiday), and a filter with day
' counts, display types per kind and an optional user key. The three entry classes share one
' ordering scheme through IsLower, IsUpper and IsEqual, and each accepts any iDashboardMeeting, so
' entries of different kinds can be compared with each other. Each comparison uses start dates
' when both entries have one, otherwise end dates, and otherwise falls into a fixed default. Each
' entry reports its kind through a read-only MeetingType, so callers can tell kinds apart without
' type checks.
Partial Public Class CSStructure

#Region "CMDB Dashboard"
#Region "Document"

    ''' <summary>
    ''' Display settings for one dashboard element; every field is a value type (Long, two enums,
    ''' the Color structure, Integer), so the field-by-field Clone yields a fully independent copy.
    ''' </summary>
    Public Class clsWfDashboard_Document_QMFailed
        Implements ICloneable
        Public Index As Long
        ''' <summary>
        ''' New instances start invisible and unsorted until a caller sets otherwise.
        ''' </summary>
        Public DisplayStyle As enumDashboardDisplayStyle = enumDashboardDisplayStyle.Invisible
        Public Sort As enumSort = enumSort.None
        Public BackgroundColor As Drawing.Color
        Public Backlash As Integer = 7
        ''' <summary>
        ''' A field added to the class must also be copied here, or clones silently get that field's
        ''' default instead (7 for Backlash).
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim R As New clsWfDashboard_Document_QMFailed
            R.Index = Me.Index
            R.DisplayStyle = Me.DisplayStyle
            R.Sort = Me.Sort
            R.BackgroundColor = Me.BackgroundColor
            R.Backlash = Me.Backlash
            Return R
        End Function
    End Class

#End Region

#Region "Meeting - User - Calender"

    ''' <summary>
    ''' Calendar meeting entry; both dates are nullable, and the comparisons below only use a date
    ''' pair when both entries have that date set.
    ''' </summary>
    Public Class clsDashboardMeeting_Meeting
        Implements iDashboardMeeting
        ''' <summary>
        ''' The auto-property initializer fixes the kind to Meeting, and being read-only it cannot
        ''' be changed afterwards.
        ''' </summary>
        Public ReadOnly Property MeetingType As enumDashboardMeetingType = enumDashboardMeetingType.Meeting Implements iDashboardMeeting.MeetingType
        Public Property IdKey As Long Implements iDashboardMeeting.IdKey
        Public Property DateStart As Date? Implements iDashboardMeeting.DateStart
        Public Property DateEnd As Date? Implements iDashboardMeeting.DateEnd
        Public Property Title As String
        Public Property Note As String
        Public Property BackgroundColor As String
        Public Property FrontColor As String
        Public Property EventType_IdKey As Long
        Public Property EventType_Title As String

        ''' <summary>
        ''' True when this entry starts later than Item, comparing full date and time; example: this
        ''' starts at 14:00 and Item at 09:00 on the same day, so the result is True.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            If Item IsNot Nothing AndAlso TypeOf Item Is iDashboardMeeting Then
                Dim i As iDashboardMeeting = CType(Item, iDashboardMeeting)
                If Me.DateStart.HasValue AndAlso i.DateStart.HasValue Then
                    Return Me.DateStart > i.DateStart
                ElseIf Me.DateEnd.HasValue AndAlso i.DateEnd.HasValue Then
                    Return Me.DateEnd > i.DateEnd
                End If
            Else
                ' Nothing, or an entry that is not an iDashboardMeeting, never counts as lower.
                Return False
            End If
        End Function

        ''' <summary>
        ''' Mirrors IsLower with earlier-than, but undecidable cases return True, so the two are not
        ''' exact opposites: with no shared date IsLower gives False while IsUpper gives True.
        ''' </summary>
        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item IsNot Nothing AndAlso TypeOf Item Is iDashboardMeeting Then
                Dim i As iDashboardMeeting = CType(Item, iDashboardMeeting)
                If Me.DateStart.HasValue AndAlso i.DateStart.HasValue Then
                    Return Me.DateStart < i.DateStart
                ElseIf Me.DateEnd.HasValue AndAlso i.DateEnd.HasValue Then
                    Return Me.DateEnd < i.DateEnd
                Else
                    Return True
                End If
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Only the calendar day is compared through .Date, so starts at 09:00 and 17:00 on one day
        ''' are equal here even though IsUpper reports the 09:00 entry as earlier.
        ''' </summary>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item IsNot Nothing AndAlso TypeOf Item Is iDashboardMeeting Then
                Dim i As iDashboardMeeting = CType(Item, iDashboardMeeting)
                If Me.DateStart.HasValue AndAlso i.DateStart.HasValue Then
                    Return Me.DateStart.Value.Date = i.DateStart.Value.Date
                ElseIf Me.DateEnd.HasValue AndAlso i.DateEnd.HasValue Then
                    ' With no shared start or end, execution leaves the If without a Return and
                    ' the result is the default False.
                    Return Me.DateEnd.Value.Date = i.DateEnd.Value.Date
                End If
            Else
                Return False
            End If
        End Function
    End Class

    ''' <summary>
    ''' Vacation entry with the same comparison logic as the meeting class; a change to the ordering
    ''' rules has to be made in all three entry classes to keep mixed lists consistent.
    ''' </summary>
    Public Class clsDashboardMeeting_Vacation
        Implements iDashboardMeeting
        ''' <summary>
        ''' Fixed to Vacation for every instance.
        ''' </summary>
        Public ReadOnly Property MeetingType As enumDashboardMeetingType = enumDashboardMeetingType.Vacation Implements iDashboardMeeting.MeetingType
        Public Property IdKey As Long Implements iDashboardMeeting.IdKey
        Public Property DateStart As Date? Implements iDashboardMeeting.DateStart
        Public Property DateEnd As Date? Implements iDashboardMeeting.DateEnd
        Public Property User_IdKey As Long
        Public Property User_MatchCode As String
        ''' <summary>
        ''' Nullable, unlike the Long User_IdKey, so a vacation entry can exist with no value here.
        ''' </summary>
        Public Property SonDay_IdKey As Long?
        Public Property SonDay_Title As String
        Public Property SonDay_Type As Integer
        Public Property Status As Integer
        Public Property BackgroundColor As String
        Public Property FrontColor As String

        ''' <summary>
        ''' Later start, or later end when starts are not both set, gives True; no shared date falls
        ''' through to False.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            If Item IsNot Nothing AndAlso TypeOf Item Is iDashboardMeeting Then
                Dim i As iDashboardMeeting = CType(Item, iDashboardMeeting)
                If Me.DateStart.HasValue AndAlso i.DateStart.HasValue Then
                    Return Me.DateStart > i.DateStart
                ElseIf Me.DateEnd.HasValue AndAlso i.DateEnd.HasValue Then
                    Return Me.DateEnd > i.DateEnd
                End If
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Returns True whenever no comparison is possible, as in the other entry classes.
        ''' </summary>
        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item IsNot Nothing AndAlso TypeOf Item Is iDashboardMeeting Then
                Dim i As iDashboardMeeting = CType(Item, iDashboardMeeting)
                If Me.DateStart.HasValue AndAlso i.DateStart.HasValue Then
                    Return Me.DateStart < i.DateStart
                ElseIf Me.DateEnd.HasValue AndAlso i.DateEnd.HasValue Then
                    Return Me.DateEnd < i.DateEnd
                Else
                    Return True
                End If
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Day-level match only; time of day is ignored.
        ''' </summary>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item IsNot Nothing AndAlso TypeOf Item Is iDashboardMeeting Then
                Dim i As iDashboardMeeting = CType(Item, iDashboardMeeting)
                If Me.DateStart.HasValue AndAlso i.DateStart.HasValue Then
                    Return Me.DateStart.Value.Date = i.DateStart.Value.Date
                ElseIf Me.DateEnd.HasValue AndAlso i.DateEnd.HasValue Then
                    Return Me.DateEnd.Value.Date = i.DateEnd.Value.Date
                End If
            Else
                Return False
            End If
        End Function
    End Class

    ''' <summary>
    ''' Holiday entry; the Is* Boolean flags are independent values set by callers, and nothing in
    ''' this class checks them against IsOwnFederalState or IsAllFederalState.
    ''' </summary>
    Public Class clsDashboardMeeting_Holyday
        Implements iDashboardMeeting
        ''' <summary>
        ''' Fixed to Holyday for every instance.
        ''' </summary>
        Public ReadOnly Property MeetingType As enumDashboardMeetingType = enumDashboardMeetingType.Holyday Implements iDashboardMeeting.MeetingType
        Public Property IdKey As Long Implements iDashboardMeeting.IdKey
        Public Property DateStart As Date? Implements iDashboardMeeting.DateStart
        Public Property DateEnd As Date? Implements iDashboardMeeting.DateEnd
        Public Property Title As String
        Public Property IsOwnFederalState As Boolean
        Public Property IsAllFederalState As Boolean
        Public Property IsBB As Boolean
        Public Property IsBE As Boolean
        Public Property IsBW As Boolean
        Public Property IsBY As Boolean
        Public Property IsHB As Boolean
        Public Property IsHE As Boolean
        Public Property IsHH As Boolean
        Public Property IsMV As Boolean
        Public Property IsNI As Boolean
        Public Property IsNW As Boolean
        Public Property IsRP As Boolean
        Public Property IsSH As Boolean
        Public Property IsSL As Boolean
        Public Property IsSN As Boolean
        Public Property IsST As Boolean
        Public Property IsTH As Boolean
        Public Property BackgroundColor As String
        Public Property FrontColor As String

        ''' <summary>
        ''' Same later-than rule as the other entry kinds, with False when no date pair exists.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            If Item IsNot Nothing AndAlso TypeOf Item Is iDashboardMeeting Then
                Dim i As iDashboardMeeting = CType(Item, iDashboardMeeting)
                If Me.DateStart.HasValue AndAlso i.DateStart.HasValue Then
                    Return Me.DateStart > i.DateStart
                ElseIf Me.DateEnd.HasValue AndAlso i.DateEnd.HasValue Then
                    Return Me.DateEnd > i.DateEnd
                End If
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Same earlier-than rule, with True for Nothing, other entry types or no shared date.
        ''' </summary>
        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item IsNot Nothing AndAlso TypeOf Item Is iDashboardMeeting Then
                Dim i As iDashboardMeeting = CType(Item, iDashboardMeeting)
                If Me.DateStart.HasValue AndAlso i.DateStart.HasValue Then
                    Return Me.DateStart < i.DateStart
                ElseIf Me.DateEnd.HasValue AndAlso i.DateEnd.HasValue Then
                    Return Me.DateEnd < i.DateEnd
                Else
                    Return True
                End If
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Same-day comparison; a missing date pair yields False.
        ''' </summary>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item IsNot Nothing AndAlso TypeOf Item Is iDashboardMeeting Then
                Dim i As iDashboardMeeting = CType(Item, iDashboardMeeting)
                If Me.DateStart.HasValue AndAlso i.DateStart.HasValue Then
                    Return Me.DateStart.Value.Date = i.DateStart.Value.Date
                ElseIf Me.DateEnd.HasValue AndAlso i.DateEnd.HasValue Then
                    Return Me.DateEnd.Value.Date = i.DateEnd.Value.Date
                End If
            Else
                Return False
            End If
        End Function
    End Class

    Partial Public Class clsFilterDashboardMeeting
        ''' <summary>
        ''' Both day counts are nullable, so an unset value stays distinguishable from zero.
        ''' </summary>
        Public Property AfterDays As Integer?
        Public Property BeforDays As Integer?
        ''' <summary>
        ''' Meetings and vacations default to Own and holidays to OwnFederalState, while User_IdKey
        ''' stays Nothing until set.
        ''' </summary>
        Public Property Meeting_DisplayType As enumWorkflowUserDashboardCalendarDisplayTypeMeetingVacation = enumWorkflowUserDashboardCalendarDisplayTypeMeetingVacation.Own
        Public Property Vacation_DisplayType As enumWorkflowUserDashboardCalendarDisplayTypeMeetingVacation = enumWorkflowUserDashboardCalendarDisplayTypeMeetingVacation.Own
        Public Property UserHolyday_DisplayType As enumWorkflowUserDashboardCalendarDisplayTypeHolyday = enumWorkflowUserDashboardCalendarDisplayTypeHolyday.OwnFederalState
        Public Property User_IdKey As Long?
    End Class

#End Region

#End Region

End Class
