' Pairs a distributor's id and match code with an optional dispatch id and identifier.
Partial Public Class CSStructure

    Public Class clsHelpClass_DistributorDispatch

        Public Property Distributor_IdKey As Long
        Public Property Distributor_MatchCode As String
        Public Property Dispatch_IdKey As Long?
        Public Property Dispatch_Identifier As String
    End Class
End Class
