' Holds one delivery address as a data contract: identifiers, three company name lines, postal
' address, contact details and a category index. Every property is a data member, so each property
' name is part of the serialized shape.
Imports System.Runtime.Serialization

Namespace CustomerIndividual.Brarino.More
<DataContract()>
Public Class clsMoreDelivery

    <DataMember> Public Property ID As Long
    <DataMember> Public Property DeliveryNumber As String
    <DataMember> Public Property DeliveryShort As String
    <DataMember> Public Property Matchcode As String

    <DataMember> Public Property Company1 As String
    <DataMember> Public Property Company2 As String
    <DataMember> Public Property Company3 As String
    <DataMember> Public Property Postcode As String
    <DataMember> Public Property City As String
    <DataMember> Public Property Street As String
    <DataMember> Public Property Country As String
    <DataMember> Public Property Website As String
    <DataMember> Public Property Email As String
    <DataMember> Public Property Phone As String
    <DataMember> Public Property Fax As String



    <DataMember> Public Property CategoryIndex As Integer

    ''' <summary>
    ''' A constructed instance starts with every string empty and both numbers zero, so callers can
    ''' read text properties without a null check. DataContractSerializer does not run constructors,
    ''' so members absent from incoming data stay Nothing.
    ''' </summary>
    Public Sub New()
        Me.ID = 0
        Me.DeliveryNumber = ""
        Me.DeliveryShort = ""
        Me.Matchcode = ""
        Me.Company1 = ""
        Me.Company2 = ""
        Me.Company3 = ""
        Me.Postcode = ""
        Me.City = ""
        Me.Street = ""
        Me.Country = ""
        Me.Website = ""
        Me.Email = ""
        Me.Phone = ""
        Me.Fax = ""
        Me.CategoryIndex = 0
    End Sub

End Class
End Namespace
