Imports CSStructure

Namespace Dashboard
  ''' <summary>
  ''' Dashboard entry for one production job. Through ProductionType it stands either for an order
  ''' document position or for a free booking.
  ''' </summary>
  Public Class clsDashboardItemProduction
    Implements ICloneable
    Implements iDashboardEntry

    Public Property ProductionType As enumDashboardItemProcutionType = enumDashboardItemProcutionType.None
    ''' <summary>
    ''' Endzeit, in Minuten
    ''' </summary>
    ''' <returns></returns>
    Public Property TimeAtWorking As Integer?
    ''' <summary>
    ''' gerechnete endzeit, aus den Angegebenen Schritten mit zeiten und geschwindigkeiten
    ''' </summary>
    ''' <returns></returns>
    Public Property TimeCalculatetBySteps As Integer
    Public Property AmountFullDone As Double?

    Public Property CountMaxSteps As Integer
    Public Property CurrentStep As Integer
    Public Property Amount As Integer
    Public Property TargetDate As Date?

    ''' <summary>
    ''' Wird gesetzt, wenn es sich um einen Beleg (Auftrag,...) handelt!
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_IdKey As Long?
    Public Property DocumentPosition_IdKey As Long?
    ''' <summary>
    ''' Personalisierter Beleg 
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_ProcessNumber As String
    ''' <summary>
    ''' Wird gesetzt, wenn es sich um eine  Freie Buchung handelt!
    ''' </summary>
    ''' <returns></returns>
    Public Property Booking_IdKey As Long?
    ''' <summary>
    ''' Kunde
    ''' </summary>
    ''' <returns></returns>
    Public Property Main_Idkey As Long?
    Public Property Main_MatchCode As String
    ''' <summary>
    ''' Artikel bzw. Produktionsart
    ''' </summary>
    ''' <returns></returns>
    Public Property Article_IdKey As Long
    Public Property Article_MatchCode As String
    Public Property Article_Name1 As String
    Public Property Article_Name2 As String
    Public Property Article_Name3 As String
    Public Property Article_Name4 As String
    Public Property Article_Name5 As String


    ''' <summary>
    ''' Vergleicht, ob ein solches Element im Dashboard grösser ist, als das übergebene.
    ''' </summary>
    ''' <param name="Item"></param>
    ''' <returns></returns>
    ''' <remarks>Davon abhängig ist die Sortierung im Dashboard</remarks>
    Public Function IsLower(Item As iDashboardEntry) As Boolean _
                                        Implements iDashboardEntry.IsLower

      Dim Result As Boolean = False

      ' Returning Nothing from a Boolean gives False. A null entry is never lower, and an entry of
      ' another type falls through to False as well.
      If Item Is Nothing Then Return Nothing
      If TypeOf Item Is clsDashboardItemProduction Then

        Dim Obj As clsDashboardItemProduction = CType(Item, clsDashboardItemProduction)

        Result = Result = Me.TargetDate.IsLower(Obj.TargetDate)

      End If

      Return Result

    End Function

    ''' <summary>
    ''' Vergleicht, ob ein solches Element im Dashboard grösser ist, als das übergebene.
    ''' </summary>
    ''' <param name="Item"></param>
    ''' <returns></returns>
    ''' <remarks>Davon abhängig ist die Sortierung im Dashboard</remarks>
    Public Function IsUpper(Item As iDashboardEntry) As Boolean _
                                        Implements iDashboardEntry.IsUpper

      Dim Result As Boolean = False

      ' As in IsLower: null gives False, and an entry of another type also ends with False.
      If Item Is Nothing Then Return Nothing
      If TypeOf Item Is clsDashboardItemProduction Then

        Dim Obj As clsDashboardItemProduction = CType(Item, clsDashboardItemProduction)

        Result = Result = Me.TargetDate.IsUpper(Obj.TargetDate)

      End If

      Return Result

    End Function

    ''' <summary>
    ''' Ermittelt, ob die Parameter gleich sind.
    ''' </summary>
    ''' <param name="Item"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsEqual(Item As iDashboardEntry) As Boolean _
                                        Implements iDashboardEntry.IsEqual
      Dim Result As Boolean = False

      If Item Is Nothing Then Return Nothing
      If TypeOf Item Is clsDashboardItemProduction Then

        Dim Obj As clsDashboardItemProduction = CType(Item, clsDashboardItemProduction)
        ' Matching requires the same ProductionType. Booking entries compare Booking_IdKey. Order
        ' entries compare DocumentPosition_IdKey, not Document_IdKey, so positions of one order
        ' stay distinct. Any other type, including None, never matches, even itself.
        If Obj.ProductionType = Me.ProductionType Then
          If Obj.ProductionType = enumDashboardItemProcutionType.Booking Then
            ' Object.Equals on boxed Long? values treats two unset keys as equal. Two bookings
            ' without a Booking_IdKey therefore match each other.
            Result = Object.Equals(Obj.Booking_IdKey, Me.Booking_IdKey)
          ElseIf Obj.ProductionType = enumDashboardItemProcutionType.Order Then
            Result = Object.Equals(Obj.DocumentPosition_IdKey, Me.DocumentPosition_IdKey)
          End If
        End If

      End If

      Return Result

    End Function

    ''' <summary>
    ''' All properties are value types, nullables or Strings, so the copy shares nothing mutable
    ''' with the original. New properties must be added to this list.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
      Dim NewItem As New clsDashboardItemProduction

      With NewItem
        .Amount = Me.Amount
        .AmountFullDone = Me.AmountFullDone
        .Article_IdKey = Me.Article_IdKey
        .Article_MatchCode = Me.Article_MatchCode
        .Article_Name1 = Me.Article_Name1
        .Article_Name2 = Me.Article_Name2
        .Article_Name3 = Me.Article_Name3
        .Article_Name4 = Me.Article_Name4
        .Article_Name5 = Me.Article_Name5
        .Booking_IdKey = Me.Booking_IdKey
        .CountMaxSteps = Me.CountMaxSteps
        .CurrentStep = Me.CurrentStep
        .DocumentPosition_IdKey = Me.DocumentPosition_IdKey
        .Document_IdKey = Me.Document_IdKey
        .Document_ProcessNumber = Me.Document_ProcessNumber
        .Main_Idkey = Me.Main_Idkey
        .Main_MatchCode = Me.Main_MatchCode
        .ProductionType = Me.ProductionType
        .TargetDate = Me.TargetDate
        .TimeAtWorking = Me.TimeAtWorking
        .TimeCalculatetBySteps = Me.TimeCalculatetBySteps
      End With

      Return NewItem
    End Function
  End Class
End Namespace
