Imports System.Runtime.Serialization

Namespace CustomerIndividual.Brarino.More
''' <summary>
''' Several fields come as a text value with a nullable key beside it: Salutation/SalutationIdKey,
''' Department/DepartmentIdKey and Role/RoleIdKey. Nothing in this class keeps each pair in
''' agreement, so whoever writes one must also set or clear the other. A key of Nothing means no
''' link and is serialized as nil. MainID and ID default to 0, Birthday to Nothing. Because
''' initializers are skipped on deserialization, a string missing from the payload arrives as
''' Nothing, not "".
''' </summary>
<DataContract()>
Public Class clsMoreMainPartner

#Region "Grunddaten"

    ''' <summary>
    ''' Key
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property ID As Int64 = 0

    ''' <summary>
    ''' Key zum Kunden
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property MainID As Int64 = 0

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

    ''' <summary>
    ''' Abteilung (Person arbeitet in dieser Abteilung - nur als kleines Hinweis im Kundenadresstamm evtl. zu lesen)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Department As String = ""

    ''' <summary>
    ''' XKey zur Abteilung (Person arbeitet in dieser Abteilung - nur als kleines Hinweis im Kundenadresstamm evtl. zu lesen)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property DepartmentIdKey As Int64? = Nothing

    ''' <summary>
    ''' Rolle
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Role As String = ""

    ''' <summary>
    ''' XKey zur Rolle
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property RoleIdKey As Int64? = Nothing

    ''' <summary>
    ''' Geburtstag
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Birthday As Date? = Nothing

    ''' <summary>
    ''' Wertigkeit
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Valence As String = ""

    ''' <summary>
    ''' Sonstiges
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Others As String = ""

#End Region

End Class
End Namespace
