' Plain data holders for CRM-style events, with no logic. clsEvents carries dates, texts and
' paired id/match-code references to a creator and a customer. It reaches its category through a
' clsEventType object.
Namespace CustomerIndividual.NormeRen
Public Class clsEvents

    Public Property IdKey As Long
    Public Property StartDate As Nullable(Of Date)
    Public Property EndDate As Nullable(Of Date)
    Public Property ActionTitle As String
    Public Property AgentName As String
    Public Property TextInfoRtf As String
    Public Property SearchText1 As String
    Public Property SearchText2 As String
    Public Property SearchText3 As String
    ''' <summary>
    ''' Reference-typed and not set by any constructor, so it is Nothing until assigned; check it
    ''' before reading Title or the flags.
    ''' </summary>
    Public Property EventType As clsEventType
    Public Property Creater_IdKey As Long
    Public Property Creater_MatchCode As String
    Public Property Customer_IdKey As Long
    Public Property Customer_MatchCode As String
    Public Property DataCounter As Integer


End Class

Public Class clsEventType
    Public Property IdKey As Long
    Public Property Title As String
    Public Property IsCrmActiv As Boolean
    Public Property IsCrmEditActive As Boolean
End Class

End Namespace
