' Filter settings for a protocol search, with nullable ids and a check that the three ids are
' usable.
Partial Public Class CSStructure

    Public Class clsFilter_MoreProtocolSearch

        ''' <summary>
        ''' Nullable, so a caller can leave it Nothing, but it starts as True. IsOkay does not look
        ''' at it.
        ''' </summary>
        Public Property IsActive As Boolean? = True

        Public Property EventType_IdKey As Long? = Nothing
        Public Property Delivery_IdKey As Long? = Nothing
        Public Property Customer_IdKey As Long? = Nothing


        ''' <summary>
        ''' Returns True only when all three ids have a value above zero. For example, EventType 5,
        ''' Delivery 0 and Customer 9 gives False, as does any Nothing.
        ''' </summary>
        Public Function IsOkay() As Boolean
            Dim Result As Boolean = True

            If Not (EventType_IdKey.HasValue AndAlso EventType_IdKey > 0) Then
                Result = False
            End If

            If Not (Delivery_IdKey.HasValue AndAlso Delivery_IdKey > 0) Then
                Result = False
            End If

            If Not (Customer_IdKey.HasValue AndAlso Customer_IdKey > 0) Then
                Result = False
            End If

            Return Result
        End Function
    End Class
End Class
