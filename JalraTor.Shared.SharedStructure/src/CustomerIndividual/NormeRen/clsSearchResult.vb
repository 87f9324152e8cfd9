' Flat data holder for one search hit, with no logic. The Main fields identify the hit, and
' SearchResultType comes from the imported CSStructure enums. Separate nullable Event, Reminder
' and Agreement groups let one shape carry different kinds of result.
Imports CSStructure

Namespace CustomerIndividual.NormeRen
Public Class clsSearchResult
    Public Property SearchResultType As enumSearchResult
    Public Property Main_IdKey As Long
    Public Property Main_MatchCode As String
    Public Property Customer_UserAgent_IdKey As Nullable(Of Long)
    Public Property Customer_UserAgent_Name As String
    ''' <summary>
    ''' Nullable, so a result without a user agent holds Nothing here rather than the enum's default
    ''' zero value.
    ''' </summary>
    Public Property Customer_UserAgent_State As Nullable(Of enumBackofficeUserState)

    Public Property Event_IdKey As Nullable(Of Long)
    Public Property Event_Title As String
    Public Property Event_SearchText1 As String
    Public Property Event_SearchText2 As String
    Public Property Event_SearchText3 As String

    Public Property Reminder_IdKey As Nullable(Of Long)
    Public Property Reminder_Title As String
    Public Property Reminder_Text As String

    ''' <summary>
    ''' Object and main-type id/match-code pairs follow the same layout as the matching properties
    ''' on clsAgreement.
    ''' </summary>
    Public Property Agreement_IdKey As Nullable(Of Long)
    Public Property Agreement_Name As String
    Public Property Agreement_Link As String
    Public Property Agreement_LinkArchiv As String
    Public Property Agreement_Object_IdKey As Nullable(Of Long)
    Public Property Agreement_Object_MatchCode As String
    Public Property Agreement_ObjectMainType_IdKey As Nullable(Of Long)
    Public Property Agreement_ObjectMainType_MatchCode As String

End Class

End Namespace
