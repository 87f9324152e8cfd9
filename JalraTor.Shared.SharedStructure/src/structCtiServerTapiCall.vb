Partial Public Class CSStructure
    ' AcdCallID ist de ACDCall für den Call mit (DeviceID, CallID)
    ' Bei einem Transfer nach der Connection stimmt AcdCallID nicht, daher wird der dann gewünschte ACD-Call sofort nach dem große Transfer
    ' in AcdCallID eingetragen. Dadurch ist bei einem Transfer auch erkennbar, nach welchem ACD-Call die beiden CallIDs gehen.
    ' OnHold ist nicht eindeting gefüllt, da es ja diese Information nicht generell so gibt, nur der Device kann in Callstate ONHOLD sein,
    ' die Verknüpfung zu unserer CallID kommt erst danach. Daher wird OnHold auch nicht permanten abgefragt.
    Public Structure structCtiServerTapiCall
        Dim IdKey As Long
        Dim DeviceID As Long
        Dim Handle As Long
        Dim CallID As Long
        Dim CreateTime As DateTime
        ''' <summary>
        ''' CreateTime is not nullable, but StartTime and EndTime are, so an unset time stays
        ''' distinct from DateTime.MinValue.
        ''' </summary>
        Dim StartTime As Nullable(Of Date)
        Dim EndTime As Nullable(Of Date)
        Dim CallDirection As TapiCallDirection
        Dim CallType As TapiCallType
        ''' <summary>
        ''' The Calling and Called field groups mirror each other, and their keys are plain
        ''' Long, so unset keys read 0.
        ''' </summary>
        Dim CallingDeviceID As Long
        Dim CallingNr As String
        Dim CallingPartnerType As TapiCallPartnerType
        Dim CallingMainIdKey As Long
        Dim CallingAddressIdKey As Long
        Dim CalledDeviceID As Long
        Dim CalledNr As String
        Dim CalledPartnerType As TapiCallPartnerType
        Dim CalledMainIdKey As Long
        Dim CalledAddressIdKey As Long
        Dim OnHold As Boolean
        Dim AcdCallID As Nullable(Of Long)
        Dim EndedValid As Boolean
        ''' <summary>
        ''' Each of the four ringback and transfer links is nullable and can be set on its own.
        ''' </summary>
        Dim OwnRingbackIdKey As Nullable(Of Long)
        Dim OwnTransferIdKey As Nullable(Of Long)
        Dim ForeignRingbackIdKey As Nullable(Of Long)
        Dim ForeignTransferIdKey As Nullable(Of Long)
    End Structure
End Class
