Imports CSStructure

Namespace Dashboard


  ''' <summary>
  ''' Einträge für die Bereiche
  ''' - Provision stornieren
  ''' - Provision beenden
  ''' </summary>
  ''' <remarks></remarks>
  Public Class clsAgreementEntryStopInfo
    Inherits clsAgreementEntry
    Implements iDashboardEntry

#Region "Felder"
    ''' <summary>
    ''' Chooses the date used for ordering. ProvStop uses LockInfoProvision_Stop_Date and ProvStorno
    ''' uses LockInfoProvision_Storno_Date. Any other value makes IsLower and IsUpper return False.
    ''' </summary>
    Public Property DisplayType As enumAgreementEntryStopInfoDisplayType

#End Region 'Felder

#Region "Funktionen"

    Public Overrides Function Clone() As Object
      ' DisplayType is declared in this class, so it is copied here after CloneOfT.
      Dim Obj As clsAgreementEntryStopInfo = Me.CloneOfT(Of clsAgreementEntryStopInfo)
      Obj.DisplayType = Me.DisplayType
      Return Obj
    End Function


    ''' <summary>
    ''' Vergleicht, ob ein solches Element im Dashboard grösser ist, als das übergebene.
    ''' </summary>
    ''' <param name="Item"></param>
    ''' <returns></returns>
    ''' <remarks>Davon abhängig ist die Sortierung im Dashboard</remarks>
    Public Overrides Function IsLower(Item As iDashboardEntry) As Boolean
      ' Only Me.DisplayType is read. A ProvStop entry compared with a ProvStorno entry still
      ' compares stop dates on both sides.
      If TypeOf Item Is clsAgreementEntryStopInfo Then

        Dim Obj As clsAgreementEntryStopInfo = CType(Item, clsAgreementEntryStopInfo)

        If Me.DisplayType = enumAgreementEntryStopInfoDisplayType.ProvStop Then
          Return Me.LockInfoProvision_Stop_Date.IsLower(Obj.LockInfoProvision_Stop_Date)

        ElseIf Me.DisplayType = enumAgreementEntryStopInfoDisplayType.ProvStorno Then
          Return Me.LockInfoProvision_Storno_Date.IsLower(Obj.LockInfoProvision_Storno_Date)

        Else
          Return False

        End If

      Else
        ' Items of any other type, including Nothing, go to the base class comparison.
        Return MyBase.IsLower(Item)

      End If
    End Function

    Public Overrides Function IsUpper(Item As iDashboardEntry) As Boolean
      If TypeOf Item Is clsAgreementEntryStopInfo Then

        Dim Obj As clsAgreementEntryStopInfo = CType(Item, clsAgreementEntryStopInfo)

        If Me.DisplayType = enumAgreementEntryStopInfoDisplayType.ProvStop Then
          Return Me.LockInfoProvision_Stop_Date.IsUpper(Obj.LockInfoProvision_Stop_Date)

        ElseIf Me.DisplayType = enumAgreementEntryStopInfoDisplayType.ProvStorno Then
          Return Me.LockInfoProvision_Storno_Date.IsUpper(Obj.LockInfoProvision_Storno_Date)

        Else
          Return False

        End If

      Else
        Return MyBase.IsUpper(Item)

      End If
    End Function


    ''' <summary>
    ''' Vergleicht ob das Element gleich dem übergebenen ist. 
    ''' </summary>
    ''' <param name="Item"></param>
    ''' <returns></returns>
    ''' <remarks>Wird benötigt um Vergleiche durchzuführen,. vor allem in List(Of iDasboardEntry) z.b. Contains usw.</remarks>
    Public Overrides Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
      If TypeOf Item Is clsAgreementEntryStopInfo Then
        Dim Obj As clsAgreementEntryStopInfo = CType(Item, clsAgreementEntryStopInfo)
        ' DisplayType is not compared. A stop entry and a storno entry for the same AgreementIdKey
        ' count as equal, for example in List.Contains.
        Return (Me.AgreementIdKey = Obj.AgreementIdKey)

      Else
        Return MyBase.IsEqual(Item)

      End If
    End Function


#End Region 'Funktionen

  End Class
End Namespace
