' Defines a date-range and event-type filter together with a flat export row whose customer,
' agent, delivery and area manager fields are held as plain values. The only computed member joins
' the street parts into one line.
Namespace CSInterface.Wolf
  Public Class clsFilter_MissingMeeting

    Public Property StartDate As Date
    Public Property EndDate As Date

    ''' <summary>
    ''' No initializer creates this list, so it is Nothing until a caller assigns one.
    ''' </summary>
    Public Property EventType_IdKey As List(Of Long)

  End Class

  Public Class clsExport_MissingMeeting

    Public Property Meeting_IdKey As Long
    Public Property Meeting_StartDate As Date?
    Public Property LastDate As Date?

    Public Property Customer_IdKey As Long?
    Public Property Customer_MatchCode As String
    Public Property Customer_Name1 As String
    Public Property Customer_Nr As String
    Public Property Customer_CountryKng As String
    Public Property Customer_Zip As String
    Public Property Customer_City As String
    Public Property Customer_Street As String
    Public Property Customer_StreetNr As String
    Public Property Customer_StreetNrAddOn As String
    Public ReadOnly Property Customer_StreetText As String
      Get
        Dim tmplist = New List(Of String)({Me.Customer_Street, Me.Customer_StreetNr, Me.Customer_StreetNrAddOn})
        ' Parts that are Nothing, empty or whitespace-only are dropped before joining with single
        ' spaces, so Street "Main", StreetNr Nothing and AddOn "b" give "Main b"; if all three are
        ' blank the result is an empty string.
        Return String.Join(" ", tmplist.Where(Function(obj) Not String.IsNullOrWhiteSpace(obj)).Select(Function(obj) obj).ToArray)
      End Get
    End Property

    Public Property Agent_IdKey As Long
    Public Property Agent_MatchCode As String
    Public Property Agent_MailAdr As String
    Public Property Delivery_IdKey As Long
    Public Property Delivery_MatchCode As String
    Public Property ContactRhythmus As Integer?

    Public Property AreaManager_IdKey As Long?
    Public Property AreaManager_MatchCode As String
    Public Property AreaManager_MailAdr As String

  End Class

End Namespace
