Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSStructure
    Public Structure structAcdWaitqueue
        Dim IdKey As Long
        Dim CallIdKey As Long  ' ACD-Call für diesen Wartenden
        Dim StartTimeWaitQueue As clsCSDate
        Dim EndTimeWaitQueue As clsCSDate
        Dim CAPI_PLCI As Long  ' zum Ringen
        Dim CAPI_MsgNrForECT As Long ' Ist erstmal egal, wird beim Ringen zugewiesen und später beim Transfer manuell benötigt
        Dim CalledMainIdKey As Long
        Dim CalledPhoneNumber As String   ' Zur Anzeige #Rufend: kann auch von CAPI oder CTI-Client
        ''' <summary>
        ''' Defaults to False, so a queue entry counts as not connected until this is set
        ''' explicitly.
        ''' </summary>
        Dim ConnectedSuccessfulToAcdUser As Boolean
    End Structure
End Class
