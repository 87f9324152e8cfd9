' Data models for billing and incoming-payment statistics. clsBilling spreads a bill total over
' installment entries (clsBillingPayments), builds them on first use and filters them by a date
' window. clsIncomeingPayments holds one incoming payment with its derived net value and its
' bank/credit flags. clsIncomeingPaymentsStorno adds reversal data to it.
' clsIncomeingPaymentsWithAgreementInfos adds agreements and splits a payment into per-agreement
' copies, halving the amounts for multi-agent agreements. Both derived lists are cached on first
' read, so changes made to the source properties afterwards are not reflected in them.
Namespace Excel.Statistic.DORLAZA

    Public Class clsBilling

        Public Property IdKey As Long
        Public Property BillDate As Date
        Public Property SumTotal As Decimal
        ''' <summary>
        ''' Any value of 1 or less, including zero or a negative number, produces a single payment
        ''' on BillDate, so the division by SplitCounter is never reached with zero.
        ''' </summary>
        Public Property SplitCounter As Integer = 1
        Public Property CustomerIdKey As Long
        Public Property CustomerMatchCode As String

        Public Property ShowNumber As String = ""


        ''' <summary>
        ''' Filled on the first read of ListPayments and never rebuilt, so set IdKey, BillDate,
        ''' SumTotal and SplitCounter before anything reads the list.
        ''' </summary>
        Private _ListPayments As List(Of clsBillingPayments) = Nothing
        Public ReadOnly Property ListPayments As List(Of clsBillingPayments)
            Get
                If _ListPayments Is Nothing Then
                    _ListPayments = New List(Of clsBillingPayments)
                    ' Example: SumTotal 300, SplitCounter 3, BillDate 15 January gives entries on
                    ' 15 February, 15 March and 15 April of 100 each. The first installment falls
                    ' one month after the bill date, not on it. Shares are not rounded, so 100
                    ' over 3 gives 33.3333333333333333333333333 each.
                    If Me.SplitCounter > 1 Then
                        For i As Integer = 1 To Me.SplitCounter
                            _ListPayments.Add(New clsBillingPayments(Bill_IdKey:=Me.IdKey, TargetDate:=Me.BillDate.AddMonths(i), Value:=Me.SumTotal / Me.SplitCounter))
                        Next
                    Else
                        ' An unsplit bill keeps its full total on the bill date itself.
                        _ListPayments.Add(New clsBillingPayments(Bill_IdKey:=Me.IdKey, TargetDate:=Me.BillDate, Value:=Me.SumTotal))
                    End If
                End If
                Return _ListPayments
            End Get
        End Property

        Public Function GetPayments(StartDate As Date, EndDate As Date) As IEnumerable(Of clsBillingPayments)
            If ListPayments IsNot Nothing AndAlso ListPayments.Count > 0 Then
                ' The window is half-open: StartDate is included and EndDate is excluded. The
                ' Where result is lazy and is evaluated against the cached list when it is
                ' enumerated.
                Return ListPayments.Where(Function(obj) obj.TargetDate >= StartDate And obj.TargetDate < EndDate)
            Else
                Return ListPayments
            End If
        End Function

    End Class

    ''' <summary>
    ''' One installment of a bill, linked back to it through Bill_IdKey.
    ''' </summary>
    Public Class clsBillingPayments

        Public Property Bill_IdKey As Long
        Public Property TargetDate As Date
        Public Property Value As Decimal

        Public Sub New()
        End Sub
        Public Sub New(Bill_IdKey As Long, TargetDate As Date, Value As Decimal)

            Me.Bill_IdKey = Bill_IdKey
            Me.TargetDate = TargetDate
            Me.Value = Value
        End Sub
    End Class

    ''' <summary>
    ''' One incoming payment record. It is serializable and cloneable, and the two subclasses below
    ''' extend it.
    ''' </summary>
    <Serializable>
    Public Class clsIncomeingPayments
        Implements ICloneable

#Region "Propertys: From Database"
        ''' <summary>
        ''' IdKey des Datensatz
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property IdKey As Long
        ''' <summary>
        ''' KeyId des Dokuments aus der Datenbank
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Document_IdKey As Long?
        ''' <summary>
        ''' KeyId des Mitarbeiters, welche in diesem Falle vertreten wird
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Main_IdKey As Long?
        ''' <summary>
        ''' Datum des Eingangs
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property IncommingDate As Date
        ''' <summary>
        ''' Summe des Eingangs
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SumValue As Decimal = 0
        ''' <summary>
        ''' Benutzer MwSt für diesen Eingang
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property MwSt As Decimal = 19D
        ''' <summary>
        ''' ZugewiesenesObjekt: Agreement, Offer, Correction
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ObjectIdKey As Long? = Nothing
        ''' <summary>
        ''' PayType starts as None, which IsBankEnter maps to False.
        ''' </summary>
        Public Property PayType As CSStructure.enumPaymentCharacter = JalraTor.Shared.SharedStructure.CSStructure.enumPaymentCharacter.None
        Public Property PayTypeTitle As String
        ''' <summary>
        ''' Gibt an, um welchen Typ es sich bei diesem Eintrag handelt
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property BillType As CSStructure.enumDocumentType = JalraTor.Shared.SharedStructure.CSStructure.enumDocumentType.None
#End Region

#Region "Propertys: Calculated"
        ''' <summary>
        ''' Gibt den Summanden NETTO zurück, Bruttosumme hinter der Berechnung
        ''' Division aus Brutto / 1,19
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property SumValue_Netto As Decimal
            Get
                ' Recomputed on every read from SumValue and MwSt, so it follows later changes to
                ' either; the percentage rule itself lives in mdlMath.GetPercentValue.
                Return CSMath.mdlMath.GetPercentValue(Me.SumValue, Me.MwSt, JalraTor.Shared.SharedStructure.CSMath.enumPercentCalculate.ValueWithPercentToValue)
            End Get
        End Property

        Public ReadOnly Property BEZ As Boolean?
            Get
                Return IsBankEnter(Me.PayType)
            End Get
        End Property

        ''' <summary>
        ''' CashRegister and CashRegisterBalance give True; Bank and every other value give False.
        ''' Every path sets True or False, so callers of BEZ always receive a value.
        ''' </summary>
        Public Shared Function IsBankEnter(PayType As CSStructure.enumPaymentCharacter) As Boolean?
            IsBankEnter = Nothing
            Select Case PayType
                Case CSStructure.enumPaymentCharacter.CashRegister, CSStructure.enumPaymentCharacter.CashRegisterBalance : IsBankEnter = True
                Case CSStructure.enumPaymentCharacter.Bank : IsBankEnter = False
                Case Else : IsBankEnter = False
            End Select
        End Function

        Public ReadOnly Property IsCredit As Boolean
            Get
                Return _IsCredit(Me.BillType)
            End Get
        End Property

        ''' <summary>
        ''' The result starts as False and becomes True only for Credit and CreditFinish.
        ''' </summary>
        Public Shared Function _IsCredit(BillType As CSStructure.enumDocumentType) As Boolean
            _IsCredit = False
            Select Case BillType
                Case JalraTor.Shared.SharedStructure.CSStructure.enumDocumentType.Credit,
                     JalraTor.Shared.SharedStructure.CSStructure.enumDocumentType.CreditFinish
                    Return True
            End Select
        End Function
#End Region

        ''' <summary>
        ''' Copies every stored property field by field. The calculated properties follow from the
        ''' copied SumValue, MwSt, PayType and BillType. The subclasses repeat these assignments
        ''' instead of calling this method, so a new stored property must be added to all three
        ''' Clone methods.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Dim tmpItem As New clsIncomeingPayments

            'Daten aus Datenbank
            tmpItem.BillType = Me.BillType
            tmpItem.IdKey = Me.IdKey
            tmpItem.Main_IdKey = Me.Main_IdKey
            tmpItem.Document_IdKey = Me.Document_IdKey
            tmpItem.IncommingDate = Me.IncommingDate
            tmpItem.ObjectIdKey = Me.ObjectIdKey
            tmpItem.PayType = Me.PayType
            tmpItem.PayTypeTitle = Me.PayTypeTitle
            tmpItem.SumValue = Me.SumValue
            tmpItem.MwSt = Me.MwSt

            Return tmpItem
        End Function

    End Class

    ''' <summary>
    ''' Enthält die Storno Properties
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable>
    Public Class clsIncomeingPaymentsStorno
        Inherits clsIncomeingPayments
        Implements ICloneable


#Region "Storno"
        ''' <summary>
        ''' Set independently of StornoDate and StornoValue; nothing here ties the three together.
        ''' </summary>
        Public Property IsStorno As Boolean = False
        ''' <summary>
        ''' Datum der Stornobuchung
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property StornoDate As Date? = Nothing
        ''' <summary>
        ''' Summe die diese Zahlung Storniert
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property StornoValue As Decimal? = Nothing
        ''' <summary>
        ''' Summe die diese Zahlung Storniert NETTO
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property StornoValue_Netto As Decimal?
            Get
                ' Uses the same rule and the same MwSt as SumValue_Netto, so net storno and net
                ' sum stay comparable.
                If Me.StornoValue.HasValue Then
                    Return CSMath.mdlMath.GetPercentValue(Me.StornoValue.Value, Me.MwSt, JalraTor.Shared.SharedStructure.CSMath.enumPercentCalculate.ValueWithPercentToValue)
                Else
                    Return Nothing
                End If
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Returns a clsIncomeingPaymentsStorno, so the storno fields survive a clone made through
        ''' the base type.
        ''' </summary>
        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Dim tmpItem As New clsIncomeingPaymentsStorno

            'Daten aus Datenbank
            tmpItem.BillType = Me.BillType
            tmpItem.IdKey = Me.IdKey
            tmpItem.Main_IdKey = Me.Main_IdKey
            tmpItem.Document_IdKey = Me.Document_IdKey
            tmpItem.IncommingDate = Me.IncommingDate
            tmpItem.ObjectIdKey = Me.ObjectIdKey
            tmpItem.PayType = Me.PayType
            tmpItem.PayTypeTitle = Me.PayTypeTitle
            tmpItem.SumValue = Me.SumValue
            tmpItem.MwSt = Me.MwSt

            tmpItem.IsStorno = Me.IsStorno
            tmpItem.StornoDate = Me.StornoDate
            tmpItem.StornoValue = Me.StornoValue

            Return tmpItem
        End Function
    End Class

#Region "Incomming with agreements"
    ''' <summary>
    ''' Enthält die Storno Properties
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable>
    Public Class clsIncomeingPaymentsWithAgreementInfos
        Inherits clsIncomeingPaymentsStorno
        Implements ICloneable

#Region "Agreement Infos"
        Public Property Agreement_Production As clsAgreementInfoWithAddInfos = Nothing
        Public Property Agreement As clsAgreementInfoWithAddInfos = Nothing
        ''' <summary>
        ''' Agreement takes precedence over Agreement_Production. The split methods below use the
        ''' same order when they choose which slot to overwrite.
        ''' </summary>
        Public ReadOnly Property CurrentAgreement As clsAgreementInfoWithAddInfos
            Get
                If Me.Agreement IsNot Nothing Then
                    Return Me.Agreement
                ElseIf Me.Agreement_Production IsNot Nothing Then
                    Return Me.Agreement_Production
                Else
                    Return Nothing
                End If
            End Get
        End Property
#End Region

        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Dim tmpItem As New clsIncomeingPaymentsWithAgreementInfos

            'Daten aus Datenbank
            tmpItem.BillType = Me.BillType
            tmpItem.IdKey = Me.IdKey
            tmpItem.Main_IdKey = Me.Main_IdKey
            tmpItem.Document_IdKey = Me.Document_IdKey
            tmpItem.IncommingDate = Me.IncommingDate
            tmpItem.ObjectIdKey = Me.ObjectIdKey
            tmpItem.PayType = Me.PayType
            tmpItem.PayTypeTitle = Me.PayTypeTitle
            tmpItem.SumValue = Me.SumValue
            tmpItem.MwSt = Me.MwSt

            tmpItem.IsStorno = Me.IsStorno
            tmpItem.StornoDate = Me.StornoDate
            tmpItem.StornoValue = Me.StornoValue

            ' Each agreement is replaced by the result of its own Clone() rather than sharing the
            ' source's reference.
            If Me.Agreement_Production IsNot Nothing Then tmpItem.Agreement_Production = CType(Me.Agreement_Production.Clone(), clsAgreementInfoWithAddInfos)
            If Me.Agreement IsNot Nothing Then tmpItem.Agreement = CType(Me.Agreement.Clone(), clsAgreementInfoWithAddInfos)

            Return tmpItem
        End Function

        ''' <summary>
        ''' Splits only when the current agreement is multi-agent and its AgreementList holds
        ''' exactly two entries. Example: SumValue 500 and StornoValue 100 give two clones of 250
        ''' and 50 each, the first carrying AgreementList(0) and the second AgreementList(1). In
        ''' every other case the list holds Item itself, not a copy, and ByRef does not cause Item
        ''' to be reassigned.
        ''' </summary>
        Public Shared Function GetIncommingList(ByRef Item As clsIncomeingPaymentsWithAgreementInfos) As List(Of clsIncomeingPaymentsWithAgreementInfos)
            GetIncommingList = New List(Of clsIncomeingPaymentsWithAgreementInfos)
            If Item.CurrentAgreement IsNot Nothing AndAlso Item.CurrentAgreement.IsMultiAgent AndAlso
               Item.CurrentAgreement.AgreementList.Count = 2 Then
                Dim tmpList As List(Of clsAgreementInfoWithAddInfos) = Item.CurrentAgreement.AgreementList

                Dim tmpFirstItem As clsIncomeingPaymentsWithAgreementInfos = CType(Item.Clone, clsIncomeingPaymentsWithAgreementInfos)
                Dim tmpSecondItem As clsIncomeingPaymentsWithAgreementInfos = CType(Item.Clone, clsIncomeingPaymentsWithAgreementInfos)
                ' The sub-agreement goes into whichever slot CurrentAgreement was read from, so
                ' each clone's CurrentAgreement becomes its own person's agreement.
                If Item.Agreement IsNot Nothing Then
                    tmpFirstItem.Agreement = tmpList(0)
                    tmpSecondItem.Agreement = tmpList(1)
                ElseIf Item.Agreement_Production IsNot Nothing Then
                    tmpFirstItem.Agreement_Production = tmpList(0)
                    tmpSecondItem.Agreement_Production = tmpList(1)
                End If

                ' Halves are not rounded; for example, 0.01 becomes 0.005 on each clone.
                tmpFirstItem.SumValue = tmpFirstItem.SumValue / 2
                tmpSecondItem.SumValue = tmpSecondItem.SumValue / 2

                ' Only a storno value that is present is halved, and it is cut in the same
                ' proportion as SumValue.
                If tmpFirstItem.StornoValue IsNot Nothing Then
                    tmpFirstItem.StornoValue = tmpFirstItem.StornoValue / 2
                End If
                If tmpSecondItem.StornoValue IsNot Nothing Then
                    tmpSecondItem.StornoValue = tmpSecondItem.StornoValue / 2
                End If

                GetIncommingList.Add(tmpFirstItem)
                GetIncommingList.Add(tmpSecondItem)
            Else
                GetIncommingList.Add(Item)
            End If
        End Function
        ''' <summary>
        ''' Produces one clone per agreement returned by GetAgreementListByTeamLeader, and an empty
        ''' list if that call returns none. Example: three agreements, one of them multi-agent, with
        ''' SumValue 400 give clones of 400, 400 and 200. Without a current agreement, the list
        ''' holds the source item itself.
        ''' </summary>
        Public Shared Function GetIncommingListByTeamLeader(ByRef _Item As clsIncomeingPaymentsWithAgreementInfos) As List(Of clsIncomeingPaymentsWithAgreementInfos)
            GetIncommingListByTeamLeader = New List(Of clsIncomeingPaymentsWithAgreementInfos)
            If _Item.CurrentAgreement IsNot Nothing Then
                Dim tmpAgreementList As List(Of clsAgreementInfoWithAddInfos) = clsAgreementInfoWithAddInfos.GetAgreementListByTeamLeader(_Item.CurrentAgreement)
                For Each tmpAgreement As clsAgreementInfoWithAddInfos In tmpAgreementList
                    Dim tmpItem As clsIncomeingPaymentsWithAgreementInfos = CType(_Item.Clone(), clsIncomeingPaymentsWithAgreementInfos)
                    If _Item.Agreement IsNot Nothing Then
                        tmpItem.Agreement = tmpAgreement
                    ElseIf _Item.Agreement_Production IsNot Nothing Then
                        tmpItem.Agreement_Production = tmpAgreement
                    End If

                    ' The halving depends on each listed agreement, not on the source's current
                    ' agreement.
                    If tmpAgreement.IsMultiAgent Then
                        tmpItem.SumValue = tmpItem.SumValue / 2
                        If tmpItem.StornoValue IsNot Nothing Then
                            tmpItem.StornoValue = tmpItem.StornoValue / 2
                        End If
                    End If
                    GetIncommingListByTeamLeader.Add(tmpItem)
                Next
            Else
                GetIncommingListByTeamLeader.Add(_Item)
            End If
        End Function
        ''' <summary>
        ''' Bei einem Multiagent wird der Betrag auf die beiden Personen aufgeteilt
        ''' </summary>
        ''' <remarks></remarks>
        Private _IncommingList As List(Of clsIncomeingPaymentsWithAgreementInfos) = Nothing
        ''' <summary>
        ''' Built once from Me on first read. When no split applies, the list contains Me itself, so
        ''' changes made through the list reach this object.
        ''' </summary>
        Public ReadOnly Property IncommingList As List(Of clsIncomeingPaymentsWithAgreementInfos)
            Get
                If _IncommingList Is Nothing Then
                    _IncommingList = GetIncommingList(Me)
                End If
                Return _IncommingList
            End Get
        End Property
        Private _TeamLeaderIncommingList As List(Of clsIncomeingPaymentsWithAgreementInfos)
        ''' <summary>
        ''' A separate cache using the team-leader split, independent of IncommingList; each is
        ''' built on its own first read.
        ''' </summary>
        Public ReadOnly Property TeamLeaderIncommingList As List(Of clsIncomeingPaymentsWithAgreementInfos)
            Get
                If _TeamLeaderIncommingList Is Nothing Then
                    _TeamLeaderIncommingList = GetIncommingListByTeamLeader(Me)
                End If
                Return _TeamLeaderIncommingList
            End Get
        End Property

    End Class
#End Region

End Namespace
