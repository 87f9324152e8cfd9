' Holds a snapshot of one agent: identity, workstation telephony link, ACD status and group, admin
' flag, and any current call. Status duration is measured against ServerTime from the same
' snapshot, not against the local clock.
Namespace Cti
    Public Class clsAgentInfo
        ' ALLGEMEIN
        Public Property ServerTime As DateTime

        ' AGENT
        Public Property Main_IdKey As Long
        Public Property Main_MatchCode As String

        ' VERBINDUNG
        Public Property Computer_IdKey As Long?
        Public Property Computer_Name As String
        Public Property Computer_TapiIndex As Long?
        Public Property Computer_TapiNr As String
        Public Property Computer_TapiName As String

        ' STATUS
        Public Property Status_IdKey As Long?
        Public Property Status_State As CSStructure.enumCti_AcdUserState?
        Public Property Status_Date As Date?
        Public ReadOnly Property Status_TimeIn As TimeSpan
            Get
                ' The time in status is ServerTime minus Status_Date. For example, a status set at
                ' 10:00 with server time 10:05 gives 5 minutes. With no status date the result is
                ' zero. If ServerTime is left at its default, the result is negative.
                If Me.Status_Date.HasValue Then
                    Return Me.ServerTime - Me.Status_Date.Value
                Else
                    Return New TimeSpan
                End If
            End Get
        End Property

        ' ACD
        Public Property IsAcdAdmin As Boolean
        Public Property UserAcdGrp As clsAcdGroup

        ' ANRUF
        Public Property CurrentCall As clsCall = Nothing
    End Class
End Namespace
