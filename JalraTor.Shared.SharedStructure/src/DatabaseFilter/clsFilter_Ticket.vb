' Ticket filter. Because IsClosed starts False rather than Nothing, the filter selects open
' tickets unless it is changed.
Namespace DatabaseFilter
Public Class clsFilter_Ticket
    Public Property IsClosed() As Nullable(Of Boolean) = False
    Public Property Main_IdKey() As Nullable(Of Long) = Nothing
    Public Property SearchTerm As String = Nothing
    'Nur Tickets von bestimmten Contactperson 
    Public Property ContactPerson_IdKey() As Nullable(Of Long) = Nothing
End Class
End Namespace
