' Filter for events by main key, date range, user keys and creator user keys; every member is
' declared to start as Nothing, so a new instance sets no criterion at all.
Imports System.Collections.Generic
Imports JalraTor.Shared.SharedStructure.CustomerIndividual.NormeRen

Namespace CustomerIndividual.NormeRen
    Public Class clsFilter_NormeRen_Events

        Property MainIdKey As Nullable(Of Long) = Nothing

        Property FromDate As Nullable(Of DateTime) = Nothing
        Property ToDate As Nullable(Of DateTime) = Nothing

        ''' <summary>
        ''' Nothing here is distinct from an empty list, which a consumer may treat differently.
        ''' </summary>
        Property LstUserIdKeys As List(Of Long) = Nothing
        ''' <summary>
        ''' So wird gleichzeitig fürs Löschen die Berchtigung abgefragt
        ''' </summary>
        Property LstCreaterUserIdKeys As List(Of Long) = Nothing

    End Class
End Namespace
