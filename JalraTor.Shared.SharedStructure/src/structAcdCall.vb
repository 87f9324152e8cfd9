Imports JalraTor.Shared.SharedStructure.CSStructure
Partial Public Class CSStructure
    ' Eingehende Gespräche nach TypeOfCall = New ODER TypeOfCall = WaitQueue (=recall)
    '. Startzeit ist üblicherweise der selbe Wert wie Create_Time_Call. Von der CAPI wird ein CON_IND erzeugt, sobald das Gespräch an den Agent weiter gelegt wird.
    ' Dieses wird als Start_Time_Call erkannt. Allerdings erzeugt die CAPI auf der CAPI Seite keinen Ruf ( CON_IND), wenn von einem Agent manuell an einen anderen weitergeleitet wird.
    ' Um einen ACD Call manuell intern weiterzuleiten, ist es daher erforderlich 2 ACD_Calls anzulegen: einen für das Ankommen von einem
    ' externen Teilnehmer und einen anderen für den Transfer by Join. Welchen Agent, bzw. Queue dann der externe Teilnehmer sprechen soll,
    ' ist hierbei unbedeutend.
    Public Structure structAcdCall
        Dim IdKey As Long
        Dim TypeOfCall As enumCti_TypeOfCall
        Dim CallingParty_AddrIdKey As Long
        Dim CallingParty_Number As String
        Dim CalledParty_AcdGroupIdKey As Long
        Dim CalledParty_Number As String
        Dim CreateTimeCall As DateTime
        ''' <summary>
        ''' Nullable, unlike CreateTimeCall, because per the note above a start time only comes
        ''' with CON_IND, which a manual forward between agents does not produce.
        ''' </summary>
        Dim StartTimeCall As Nullable(Of Date)
        Dim EndTimeCall As Nullable(Of Date)
        ''' <summary>
        ''' This is a plain Long, so an unset value reads 0 rather than Nothing.
        ''' </summary>
        Dim RelatedEventIdKey As Long
        Dim PLCI As Long
    End Structure
End Class
