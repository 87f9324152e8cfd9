' Adds read-only figures for reporting that are derived from the agreement's other data: upseller
' team-leader titles, Agent1 provision rates, per-article classification and value sums, the sales
' reduction, and the provision reduction with its note and display text. Each getter reads other
' members of the class when it is called, and only Reduction keeps its result, in _Reduction. The
' provision reduction value, note and display text all depend on ProvisionReduction_Type, so that
' type decides whether the stored value and note are used at all.
Imports JalraTor.Shared.SharedStructure.CSMath
Imports CSStructure
Imports System.ComponentModel

Namespace Excel.Statistic.DORLAZA
    Partial Public Class clsAgreementInfoWithAddInfos
        Inherits clsAgreementBillingInfo
        Implements ICloneable
        Implements INotifyPropertyChanged

#Region "Agents"
        Public ReadOnly Property Upseller1_Teamleiter_Title As String
            Get
                ' Returns an empty string rather than Nothing when no upseller is attached;
                ' Upseller2 below follows the same rule.
                If Upseller1 IsNot Nothing Then
                    Return Upseller1.TeamLeader_Title
                Else
                    Return String.Empty
                End If
            End Get
        End Property
        Public ReadOnly Property Upseller2_Teamleiter_Title As String
            Get
                If Upseller2 IsNot Nothing Then
                    Return Upseller2.TeamLeader_Title
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public ReadOnly Property Agent1_Prov_Base As Nullable(Of Decimal)
            Get
                ' IsRepeated picks which Agent1 rate counts as the base: the repeat-agreement rate
                ' for repeated agreements, otherwise the new-agreement rate.
                If IsRepeated Then
                    Return Agent1_Prov_RepeatAgreement
                Else
                    Return Agent1_Prov_NewAgreement
                End If
            End Get
        End Property
        Public ReadOnly Property Agent1_Prov_CustomerCare As Nullable(Of Decimal)
            Get
                ' Although the type is nullable, the getter never returns Nothing: with no Agent1
                ' the result is 0. The repeat variant below behaves the same way.
                Dim value As Decimal = 0
                If Agent1 IsNot Nothing Then value += Agent1.Prov_CustomerCare

                Return value
            End Get
        End Property
        Public ReadOnly Property Agent1_Prov_CustomerCare_Repeat As Nullable(Of Decimal)
            Get
                Dim value As Decimal = 0
                If Agent1 IsNot Nothing Then value += Agent1.Prov_CustomerCare_Repeat

                Return value
            End Get
        End Property

        ''' <summary>
        ''' Nur Pauschal Artikel
        ''' </summary>
        Public ReadOnly Property Article_FlatRate_Value As Decimal
            Get
                Dim value As Decimal = 0
                ' Sums the values of those of the three article slots classed as flat rate, and a
                ' slot with no value adds nothing. With no matching slot the sum is 0. E.g.
                ' flat-rate slots worth 100 and 50 plus a production slot worth 30 give 150.
                If Article1_IsFlatRateArticle AndAlso Art1_Value IsNot Nothing Then value += Art1_Value.Value
                If Article2_IsFlatRateArticle AndAlso Art2_Value IsNot Nothing Then value += Art2_Value.Value
                If Article3_IsFlatRateArticle AndAlso Art3_Value IsNot Nothing Then value += Art3_Value.Value
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Nur Produktions Artikel
        ''' </summary>
        Public ReadOnly Property Article_Production_Value As Decimal
            Get
                Dim value As Decimal = 0
                ' Same summation as the flat-rate sum, filtered by the production classification
                ' instead.
                If Article1_IsProductionArticle AndAlso Art1_Value IsNot Nothing Then value += Art1_Value.Value
                If Article2_IsProductionArticle AndAlso Art2_Value IsNot Nothing Then value += Art2_Value.Value
                If Article3_IsProductionArticle AndAlso Art3_Value IsNot Nothing Then value += Art3_Value.Value
                Return value
            End Get
        End Property

        Public ReadOnly Property Article1_IsFlatRateArticle As Boolean
            Get
                ' Classification is delegated to IsFlateRateArticle and IsProductionArticle with
                ' the slot's article key; the six properties differ only in slot and test.
                Return IsFlateRateArticle(Art1_IdKey)
            End Get
        End Property
        Public ReadOnly Property Article1_IsProductionArticle As Boolean
            Get
                Return IsProductionArticle(Art1_IdKey)
            End Get
        End Property
        Public ReadOnly Property Article2_IsFlatRateArticle As Boolean
            Get
                Return IsFlateRateArticle(Art2_IdKey)
            End Get
        End Property
        Public ReadOnly Property Article2_IsProductionArticle As Boolean
            Get
                Return IsProductionArticle(Art2_IdKey)
            End Get
        End Property

        Public ReadOnly Property Article3_IsFlatRateArticle As Boolean
            Get
                Return IsFlateRateArticle(Art3_Idkey)
            End Get
        End Property
        Public ReadOnly Property Article3_IsProductionArticle As Boolean
            Get
                Return IsProductionArticle(Art3_Idkey)
            End Get
        End Property
#End Region

        Public ReadOnly Property Reduction As Decimal
            Get
                ' Computed as FullSales minus FullSalesNetto on the first read and then kept in
                ' _Reduction, so later changes to either sales figure are not reflected while
                ' _Reduction holds a value.
                If Not _Reduction.HasValue Then
                    _Reduction = FullSales - FullSalesNetto
                End If
                Return _Reduction.Value
            End Get
        End Property

        Public Property ProvisionReduction_Type As enumInputCharacter
        ''' <summary>
        ''' Raw entered amount; read it through ProvisionReduction_Value, which applies the type and
        ''' the count.
        ''' </summary>
        Public Property _ProvisionReduction_Value As Decimal
        Public ReadOnly Property ProvisionReduction_Value As Decimal
            Get
                Dim value As Decimal = 0
                ' Any type other than Percent or Sum yields 0, whatever amount is stored.
                Select Case ProvisionReduction_Type
                    Case enumInputCharacter.Percent, enumInputCharacter.Sum
                        value = _ProvisionReduction_Value
                    Case Else
                End Select

                If ProvisionReduction_Type = enumInputCharacter.Sum Then
                    ' A Sum is a per-unit amount, scaled by CountValue and rounded to two places:
                    ' 12.50 with CountValue 3 becomes 37.50. A percent is never scaled.
                    If CountValue <> 1 Then
                        value = CsRound((value * CountValue), 2, enumSalesIdentifier.None)
                    End If
                End If

                Return value
            End Get
        End Property
        Public Property _ProvisionReduction_Note As String
        Public ReadOnly Property ProvisionReduction_Note As String
            Get
                Dim value As String = String.Empty
                ' The stored note is returned only for Percent or Sum; any other type gives an
                ' empty string.
                Select Case ProvisionReduction_Type
                    Case enumInputCharacter.Percent, enumInputCharacter.Sum
                        value = _ProvisionReduction_Note
                    Case Else
                End Select

                Return value
            End Get
        End Property
        Public ReadOnly Property ProvisionReduction_ValueDisplay As String
            Get
                Dim value As String = String.Empty
                Select Case ProvisionReduction_Type
                    Case enumInputCharacter.Percent
                        ' Both formats follow the current culture. The percent is printed as
                        ' stored, while a sum is the count-scaled total with two decimals and a
                        ' euro sign.
                        value = String.Format("{0} %", ProvisionReduction_Value)
                    Case enumInputCharacter.Sum
                        value = String.Format("{0:F2} €", ProvisionReduction_Value)
                    Case Else
                End Select

                Return value
            End Get
        End Property
    End Class
End Namespace
