Namespace Calendar
    ''' <summary>
    ''' The only member is a Long Target_IdKey, which implementers must expose read-write.
    ''' </summary>
    Public Interface iReferences
        Property Target_IdKey As Long
    End Interface

End Namespace
