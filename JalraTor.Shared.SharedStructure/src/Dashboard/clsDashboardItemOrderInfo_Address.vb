' Address of an order, tagged with an identifier, a name, a postcode and a city. It can be cloned
' so that dashboard entries can copy their address lists.
Namespace Dashboard
    ''' <summary>
    ''' Klasse für klsDashboardItemOrderInfo respektive klsDashboard_Customer_Order. Jeder Auftrag kann bis zu 3 Adressen für unterschiedliche Zwecke besitzen. 
    ''' </summary>
    Public Class clsDashboardItemOrderInfo_Address
        Implements ICloneable

        ''' <summary>
        ''' Defaults to None, so an address that was never tagged can be told apart from a tagged
        ''' one.
        ''' </summary>
        Public Property AddressIdentifier() As csStructure.enumAddressIdentifier = CSStructure.enumAddressIdentifier.None
        Public Property Name1 As String
        Public Property ZIP As String
        Public Property City As String

        ''' <summary>
        ''' Copies all four properties into a new instance.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpAddress As New clsDashboardItemOrderInfo_Address
            With tmpAddress
                .AddressIdentifier = AddressIdentifier
                .Name1 = Name1
                .City = City
                .ZIP = ZIP
            End With

            Return tmpAddress
        End Function
    End Class
End Namespace
