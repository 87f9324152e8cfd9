' Carries criteria for fast-access entries by login, entry type, main record and last-access
' range.
Imports JalraTor.[Shared].SharedStructure.FastAccess

Namespace DatabaseFilter
Public Class clsFilter_FastAccessEntry
    Public Property Login_IdKey As Nullable(Of Long) = Nothing
    ''' <summary>
    ''' Not nullable: Nothing here yields 0, so this and Login_UserGroupIdKey start at 0, never
    ''' Nothing.
    ''' </summary>
    Public Property Login_UserIdKey As Long = Nothing
    Public Property Login_UserGroupIdKey As Long = Nothing
    Public Property EntryType As Nullable(Of enumFastAccessType) = Nothing

    Public Property Main_IdKey As Nullable(Of Long)
    Public Property MainDisplayKey As Nullable(Of CSStructure.enumMainDisplayKey)
    Public Property LastAccess_From As Nullable(Of Date)
    Public Property LastAccess_To As Nullable(Of Date)
End Class
End Namespace
