' Declares the contract for building a new customer match code from default input and the
' customer's data.
Namespace CSInterface.DORLAZA.Evrevo
    Public Interface iController_Customer
        ''' <summary>
        ''' Generate new MatchCode
        ''' </summary>
        Function GenerateMatchCode(clsDefaultInput_Customer As CSStructure.clsDefaultInput, Data As AmbientKunde) As String

    End Interface
End Namespace
