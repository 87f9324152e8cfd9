' Carries address lookup criteria for one main record; MainIdKey and onlyActive are non-nullable,
' so they start at 0 and False.
Imports CSStructure

Namespace DatabaseFilter
Public Class clsFilter_GetMainAddressData
    Public Property MainIdKey As Long
    Public Property SearchTerm As String
    Public Property MainDisplayKey As enumMainDisplayKey
    Public Property AddressIdentifier As CSStructure.enumAddressIdentifier
    Public Property onlyActive As Boolean
End Class
End Namespace
