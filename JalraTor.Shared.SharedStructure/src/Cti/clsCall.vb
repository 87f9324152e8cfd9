' Represents one call with its handle, direction, caller type, the two parties, a hold flag and
' ACD details. Runtime and CallPartner are recomputed from the stored fields on every read.
Namespace Cti
    Public Class clsCall
        Public Property IdKey As Long
        Public Property Handle As String

        Public Property Direction As CSStructure.enumCti_TypeOfCall
        Public Property CallType As CSStructure.enumCti_TypeOfCaller

        Public Property StartTime As Date?
        Public Property EndTime As Date?
        Public ReadOnly Property Runtime As TimeSpan
            Get
                ' With no StartTime the result is zero. Otherwise the runtime counts up to Now
                ' while the call has no valid end.
                If Me.StartTime.HasValue Then
                    Dim DisplayEndTime = Now
                    ' An EndTime is used only if it lies after StartTime. For example, start 10:00
                    ' and end 09:59 still measures up to Now, while end 10:03 gives exactly 3
                    ' minutes.
                    If Me.EndTime.HasValue AndAlso Me.StartTime.Value < Me.EndTime.Value Then
                        DisplayEndTime = Me.EndTime.Value
                    End If
                    Return DisplayEndTime - Me.StartTime.Value
                End If
                Return New TimeSpan
            End Get
        End Property

        Public Property CallerAgent As clsCallAgent = Nothing
        Public Property CalledAgent As clsCallAgent = Nothing
        Public ReadOnly Property CallPartner As clsCallAgent
            Get
                ' The partner is the caller for inbound calls and the called party for outbound
                ' calls. Any other direction yields Nothing.
                If Me.Direction = CSStructure.enumCti_TypeOfCall.Inbound Then
                    Return Me.CallerAgent
                ElseIf Me.Direction = CSStructure.enumCti_TypeOfCall.Outbound Then
                    Return Me.CalledAgent
                Else
                    Return Nothing
                End If
            End Get
        End Property

        Public Property IsHold As Boolean


        Public Property AcdCall_IdKey As Long
        Public Property AcdCall_CallerNumber As String
        Public Property AcdCall_CallerAdrIdKey As Long?
        Public Property AcdCall_AcdGrp As clsAcdGroup = Nothing
    End Class
End Namespace
