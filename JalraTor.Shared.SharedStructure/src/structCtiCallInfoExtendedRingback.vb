' Holds the timing and party data of a ringback followed by a transfer. Only the creation time and
' server time are required; the start and end of each phase are nullable, so a phase that has not
' happened yet stays Nothing. The calling agent, the called agent and the partner each carry a
' key, an info string and a number.
Partial Public Class CSStructure
    Public Structure structCtiCallInfoExtendedRingback
        Dim CreateTimeRingback As DateTime
        Dim StartTimeRingback As Nullable(Of Date)
        Dim EndTimeRingback As Nullable(Of Date)
        Dim StartTimeTransfer As Nullable(Of Date)
        Dim EndTimeTransfer As Nullable(Of Date)
        Dim ServerTime As DateTime
        Dim CallingAgentIdKey As Long
        Dim CallingAgentInfoString As String
        Dim CallingAgentNr As String
        Dim CalledAgentIdKey As Long
        Dim CalledAgentInfoString As String
        Dim CalledAgentNr As String
        Dim TypeOfPartner As enumCti_TypeOfCaller
        Dim PartnerIdKey As Long
        Dim PartnerInfoString As String
        Dim PartnerNr As String
    End Structure
End Class
