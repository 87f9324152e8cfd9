' Filter for open tasks, with a done flag, an optional date range, user keys, a main key and one
' key to leave out of the results.
Imports System.Collections.Generic
Imports JalraTor.Shared.SharedStructure.CustomerIndividual.NormeRen

Namespace CustomerIndividual.NormeRen
    Public Class clsFilter_NormeRen_CurrentTasks

        ''' <summary>
        ''' Unlike the other nullable members, this one starts as False rather than Nothing.
        ''' </summary>
        Property IsDone As Nullable(Of Boolean) = False
        Property FromDate As Nullable(Of DateTime) = Nothing
        Property ToDate As Nullable(Of DateTime) = Nothing
        Property LstUserIdKeys As List(Of Long)

        Property MainIdKey As Nullable(Of Long) = Nothing
        Property WithOutIdKey As Nullable(Of Long)
    End Class
End Namespace
