Imports System.Runtime.Serialization

Namespace CustomerIndividual.Brarino.More
''' <summary>
''' Only members marked DataMember are serialized, and each travels under its property name, so
''' renaming a property breaks existing payloads. DataContractSerializer does not run field
''' initializers when it deserializes. If a member is missing from the payload, ID comes back as 0
''' rather than -1, and the strings come back as Nothing rather than "". Code reading these objects
''' should handle both values.
''' </summary>
<DataContract()>
Public Class clsMoreCustomer

    ''' <summary>
    ''' Key
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property ID As Int64 = -1

    ''' <summary>
    ''' Kundennummer
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property CustomerNumber As String = ""

    ''' <summary>
    ''' Matchcode
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Matchcode As String = ""

    ''' <summary>
    ''' Firma1
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Company1 As String = ""

    ''' <summary>
    ''' Firma2
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Company2 As String = ""

    ''' <summary>
    ''' Firma3
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Company3 As String = ""

    ''' <summary>
    ''' Postleitzahl
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Postcode As String = ""

    ''' <summary>
    ''' Ort
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property City As String = ""

    ''' <summary>
    ''' Straße
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Street As String = ""

    ''' <summary>
    ''' Land
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Country As String = ""

    ''' <summary>
    ''' Webseite
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Website As String = ""

    ''' <summary>
    ''' Email
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Email As String = ""

    ''' <summary>
    ''' Telefon
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Phone As String = ""

    ''' <summary>
    ''' Fax
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Fax As String = ""

End Class
End Namespace
