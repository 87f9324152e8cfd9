Partial Public Class CSStructure
    ' Ein Command hat auch ein Handle, welches jedoch nicht zu einem Call gehören muss.
    Public Structure structCtiServerTapiCommand
        Dim IdKey As Long
        Dim DeviceID As Long
        Dim Handle As Long
        Dim Command As TapiCommand
        Dim Nr As String
        ''' <summary>
        ''' Not nullable, so an unset command carries DateTime.MinValue here.
        ''' </summary>
        Dim CreateTime As DateTime
    End Structure
End Class
