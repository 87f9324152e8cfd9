' Extends clsMoreVisit with nullable series and meeting ids that both start at 0, not Nothing.
Partial Public Class CSStructure

    <Serializable()> Public Class clsMoreMeetingVisit
        Inherits clsMoreVisit

        Public Property SeriesID As Long? = 0
        Public Property MeetingID As Long? = 0

    End Class
End Class
