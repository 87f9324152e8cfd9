' Three ConvertData overloads, chosen by argument types, turn customer or address records into
' AmbientKunde, Adresse or Ansprechpartner.
Namespace CSInterface.DORLAZA.Evrevo
    Public Interface iController_Evrevo

        Function ConvertData(Data As CSStructure.clsEvrevoCuomsters) As AmbientKunde
        Function ConvertData(Data As CSStructure.clsAddress) As Adresse
        Function ConvertData(Data As CSStructure.clsAddress, CompanyName As String) As Ansprechpartner

    End Interface
End Namespace
