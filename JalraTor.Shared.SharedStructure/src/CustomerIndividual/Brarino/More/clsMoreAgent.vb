Imports System.Runtime.Serialization

Namespace CustomerIndividual.Brarino.More
''' <summary>
''' CustomerIDs starts as an empty list only when the object is built with New. After
''' deserialization it is Nothing if the payload lacks the member, so check for Nothing before
''' adding to it or looping over it. The list itself does not stop duplicate IDs. CostPlaceID is
''' nullable, while CategoryIndex defaults to 0.
''' </summary>
<DataContract()>
Public Class clsMoreAgent

#Region "Public Properties"

    ''' <summary>
    ''' Key
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property ID As Int64 = 0

    ''' <summary>
    ''' Matchcode zum App Login
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Matchcode As String = ""

    ''' <summary>
    ''' Passwort zum App Login
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Password As String = ""

    ''' <summary>
    ''' X für den Agenten
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property CostPlaceID As Int64? = Nothing

    ''' <summary>
    ''' Kategorie Index
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property CategoryIndex As Integer = 0

    ''' <summary>
    ''' Anrede
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Salutation As String = ""

    ''' <summary>
    ''' XKey zur Anrede
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property SalutationIdKey As Int64? = Nothing

    ''' <summary>
    ''' Titel
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Title As String = ""

    ''' <summary>
    ''' Vorname
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Firstname As String = ""

    ''' <summary>
    ''' Nachname
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Lastname As String = ""

    ''' <summary>
    ''' Kunden
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property CustomerIDs As New List(Of Int64)

#End Region

End Class
End Namespace
