
Namespace Excel.Statistic.DORLAZA

    Partial Public Class clsAgreementInfoWithAddInfos
        Inherits clsAgreementBillingInfo

        ''' <summary>
        ''' Splits one billing record into one record per involved sales role. Each role is carried
        ''' in the Agent1 and TeamLeader1/TeamLeader2 fields, with Agent1_IdKey_Type telling which
        ''' role it is. Item itself is only read. When a split happens every returned record is a
        ''' clone. The list holds one to four records, always in the order main agent, Agent3,
        ''' Upseller1, Upseller2.
        ''' </summary>
        Public Shared Function GetAgreementListByAgent(ByRef Item As clsAgreementInfoWithAddInfos) As List(Of clsAgreementInfoWithAddInfos)

            Dim tmplist = New List(Of clsAgreementInfoWithAddInfos)

            Dim matMod As Decimal = 1
            Dim matMod1 As Decimal = 0
            Dim matMod2 As Decimal = 0
            Dim matMod3 As Decimal = 0

            ' A role counts as present only when its key has a value of zero or more. A missing or
            ' negative key leaves that role out of the split. Agent3 is decided by Agent3_IdKey
            ' and the two upsellers by Upseller1_IdKey and Upseller2_IdKey. Their team leader keys
            ' play no part in this decision.
            Dim CanAgent3 As Boolean = (Item.Agent3_IdKey.HasValue AndAlso Item.Agent3_IdKey.Value >= 0)
            Dim CanTeamLeader1 As Boolean = (Item.Upseller1_IdKey.HasValue AndAlso Item.Upseller1_IdKey.Value >= 0)
            Dim CanTeamLeader2 As Boolean = (Item.Upseller2_IdKey.HasValue AndAlso Item.Upseller2_IdKey.Value >= 0)

            ' Divisors for each combination of extra roles: matMod is the main agent's share,
            ' matMod1 Agent3's, matMod2 Upseller1's and matMod3 Upseller2's. In the seven listed
            ' branches the reciprocals add up to one, so the split records together keep the
            ' original totals. With PositionFullValue 1000, all three roles give 250 to each of
            ' four records. Agent3 with Upseller1 gives 250, 250 and 500 for Upseller1. Both
            ' upsellers without Agent3 give 500 for the main agent and 250 for each upseller. A
            ' single extra role gives 500 and 500. In these seven branches a divisor of zero only
            ' belongs to a role that is absent.
            If CanAgent3 = True And CanTeamLeader1 = True And CanTeamLeader2 = True Then
                matMod = 4
                matMod1 = 4
                matMod2 = 4
                matMod3 = 4
            ElseIf CanAgent3 = False And CanTeamLeader1 = True And CanTeamLeader2 = True Then
                matMod = 2
                matMod1 = 0
                matMod2 = 4
                matMod3 = 4
            ElseIf CanAgent3 = True And CanTeamLeader1 = True And CanTeamLeader2 = False Then
                matMod = 4
                matMod1 = 4
                matMod2 = 2
                matMod3 = 0
            ElseIf CanAgent3 = False And CanTeamLeader1 = True And CanTeamLeader2 = False Then
                matMod = 2
                matMod1 = 0
                matMod2 = 2
                matMod3 = 0
            ElseIf CanAgent3 = True And CanTeamLeader1 = False And CanTeamLeader2 = False Then
                matMod = 2
                matMod1 = 2
                matMod2 = 0
                matMod3 = 0
            ElseIf CanAgent3 = True And CanTeamLeader1 = False And CanTeamLeader2 = True Then
                matMod = 4
                matMod1 = 4
                matMod2 = 0
                matMod3 = 2
            ElseIf CanAgent3 = False And CanTeamLeader1 = False And CanTeamLeader2 = True Then
                matMod = 2
                matMod1 = 0
                matMod2 = 0
                matMod3 = 2
            Else
                ' With no extra role the main share stays whole, and the record is returned below
                ' without a split.
                matMod = 1
                matMod1 = 0
                matMod2 = 0
                matMod3 = 0
            End If

            ' One present role is enough to split. The main-agent record is then always built, and
            ' each role record only when that role's own flag is set.
            If CanAgent3 = True Or CanTeamLeader1 = True Or CanTeamLeader2 = True Then

                ' This is the main agent's copy. It is cloned from Item so that Item keeps its
                ' full amounts and role fields, which the role copies below read from. Its Agent1
                ' fields, team leaders and Agent1_IdKey_Type stay as cloned. Only the shares
                ' change and the other roles are cleared.
                Dim tmpAgent3Obj As clsAgreementInfoWithAddInfos = Item.Clone

                '-- Splitt
                tmpAgent3Obj.PositionFullValue /= matMod
                ' This and the line above split the amounts by the main share. PositionFullValue
                ' 1000 and PositionNettoFullValue 840 become 250 and 210 when all three extra
                ' roles are present.
                tmpAgent3Obj.PositionNettoFullValue /= matMod

                ' The Art and Incoming values are divided only when set, so an empty value stays
                ' empty.
                If tmpAgent3Obj.Art1_Value IsNot Nothing Then tmpAgent3Obj.Art1_Value /= matMod
                If tmpAgent3Obj.Art2_Value IsNot Nothing Then tmpAgent3Obj.Art2_Value /= matMod
                If tmpAgent3Obj.Art3_Value IsNot Nothing Then tmpAgent3Obj.Art3_Value /= matMod

                If tmpAgent3Obj.Incoming_RepeatPosition IsNot Nothing Then tmpAgent3Obj.Incoming_RepeatPosition /= matMod
                If tmpAgent3Obj.Incoming_SingelPosition IsNot Nothing Then tmpAgent3Obj.Incoming_SingelPosition /= matMod

                ' The focus bonus base and the production flat-rate lower limit use the same share
                ' as the amounts, so limit and amounts keep their ratio in every record. A limit
                ' of 400 with amounts of 1000 becomes 100 with 250.
                tmpAgent3Obj.FocusBoni_Mvp /= matMod
                tmpAgent3Obj.Agent1_Prov_ProductionFlatRateArticle_LowerLimit /= matMod

                ' The main agent's record keeps no Agent3 or upseller data. That data appears only
                ' in the role records built below.
                tmpAgent3Obj.Agent3_IdKey = Nothing
                tmpAgent3Obj.Agent3 = Nothing
                tmpAgent3Obj.Agent3_Advance_Base = Nothing
                tmpAgent3Obj.Agent3_AdvanceMaxMonth = Nothing
                tmpAgent3Obj.Agent3_Prov_RepeatAgreement = Nothing
                tmpAgent3Obj.Agent3_Prov_NewAgreement = Nothing
                tmpAgent3Obj.Agent3_Prov_BillingMode_Year = Nothing
                tmpAgent3Obj.Agent3_Prov_BillingMode_SingelSplit = Nothing
                tmpAgent3Obj.Agent3_Prov_BillingMode_Singel = Nothing
                tmpAgent3Obj.Agent3_Prov_BillingMode_Quarter = Nothing
                tmpAgent3Obj.Agent3_Prov_BillingMode_Month = Nothing
                tmpAgent3Obj.Agent3_Prov_BillingMode_HalfYear = Nothing
                tmpAgent3Obj.Agent3_Prov_ToShedule = Nothing
                tmpAgent3Obj.Agent3_Prov_FocusBoni = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_FocusBoni = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_FocusBoni = Nothing
                tmpAgent3Obj.Agent3_Prov_ProductionArticle = Nothing
                tmpAgent3Obj.Agent3_Prov_FlatRateArticle = Nothing
                tmpAgent3Obj.Agent3_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                tmpAgent3Obj.Agent3_TeamLeader1_IdKey = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1 = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_IdKey = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2 = Nothing

                tmpAgent3Obj.Agent3_TeamLeader1_Advance_Base = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_AdvanceMaxMonth = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_RepeatAgreement = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_NewAgreement = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_BillingMode_Year = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_BillingMode_Singel = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_BillingMode_Month = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                tmpAgent3Obj.Agent3_Teamleader1_Prov_ToShedule = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_ProductionArticle = Nothing
                tmpAgent3Obj.Agent3_TeamLeader1_Prov_FlatRateArticle = Nothing

                tmpAgent3Obj.Agent3_TeamLeader2_Advance_Base = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_AdvanceMaxMonth = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_RepeatAgreement = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_NewAgreement = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_BillingMode_Year = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_BillingMode_Singel = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_BillingMode_Month = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                tmpAgent3Obj.Agent3_Teamleader2_Prov_ToShedule = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_ProductionArticle = Nothing
                tmpAgent3Obj.Agent3_TeamLeader2_Prov_FlatRateArticle = Nothing

                ' Upseller1 and its team leaders are cleared from the main agent's record.
                tmpAgent3Obj.Upseller1 = Nothing

                tmpAgent3Obj.Upseller1_IdKey = Nothing
                tmpAgent3Obj.Upseller1_Advance_Base = Nothing
                tmpAgent3Obj.Upseller1_AdvanceMaxMonth = Nothing
                tmpAgent3Obj.Upseller1_Prov_RepeatAgreement = Nothing
                tmpAgent3Obj.Upseller1_Prov_NewAgreement = Nothing
                tmpAgent3Obj.Upseller1_Prov_BillingMode_Year = Nothing
                tmpAgent3Obj.Upseller1_Prov_BillingMode_SingelSplit = Nothing
                tmpAgent3Obj.Upseller1_Prov_BillingMode_Singel = Nothing
                tmpAgent3Obj.Upseller1_Prov_BillingMode_Quarter = Nothing
                tmpAgent3Obj.Upseller1_Prov_BillingMode_Month = Nothing
                tmpAgent3Obj.Upseller1_Prov_BillingMode_HalfYear = Nothing
                tmpAgent3Obj.Upseller1_Prov_ToShedule = Nothing
                tmpAgent3Obj.Upseller1_Prov_FocusBoni = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_FocusBoni = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_FocusBoni = Nothing
                tmpAgent3Obj.Upseller1_Prov_ProductionArticle = Nothing
                tmpAgent3Obj.Upseller1_Prov_FlatRateArticle = Nothing
                tmpAgent3Obj.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                tmpAgent3Obj.Upseller1_TeamLeader1_IdKey = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1 = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_IdKey = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2 = Nothing

                tmpAgent3Obj.Upseller1_TeamLeader1_Advance_Base = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_AdvanceMaxMonth = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_RepeatAgreement = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_NewAgreement = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_BillingMode_Year = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_BillingMode_Singel = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_BillingMode_Month = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                tmpAgent3Obj.Upseller1_Teamleader1_Prov_ToShedule = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_ProductionArticle = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader1_Prov_FlatRateArticle = Nothing

                tmpAgent3Obj.Upseller1_TeamLeader2_Advance_Base = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_AdvanceMaxMonth = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_RepeatAgreement = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_NewAgreement = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_BillingMode_Year = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_BillingMode_Singel = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_BillingMode_Month = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                tmpAgent3Obj.Upseller1_Teamleader2_Prov_ToShedule = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_ProductionArticle = Nothing
                tmpAgent3Obj.Upseller1_TeamLeader2_Prov_FlatRateArticle = Nothing
                ' Upseller2 is cleared here, and its key, rates and team leaders below.
                tmpAgent3Obj.Upseller2 = Nothing
                '-------------------------------------------------------------------------------------------#
                tmpAgent3Obj.Upseller2_IdKey = Nothing
                tmpAgent3Obj.Upseller2_Advance_Base = Nothing
                tmpAgent3Obj.Upseller2_AdvanceMaxMonth = Nothing
                tmpAgent3Obj.Upseller2_Prov_RepeatAgreement = Nothing
                tmpAgent3Obj.Upseller2_Prov_NewAgreement = Nothing
                tmpAgent3Obj.Upseller2_Prov_BillingMode_Year = Nothing
                tmpAgent3Obj.Upseller2_Prov_BillingMode_SingelSplit = Nothing
                tmpAgent3Obj.Upseller2_Prov_BillingMode_Singel = Nothing
                tmpAgent3Obj.Upseller2_Prov_BillingMode_Quarter = Nothing
                tmpAgent3Obj.Upseller2_Prov_BillingMode_Month = Nothing
                tmpAgent3Obj.Upseller2_Prov_BillingMode_HalfYear = Nothing
                tmpAgent3Obj.Upseller2_Prov_ToShedule = Nothing
                tmpAgent3Obj.Upseller2_Prov_FocusBoni = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_FocusBoni = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_FocusBoni = Nothing
                tmpAgent3Obj.Upseller2_Prov_ProductionArticle = Nothing
                tmpAgent3Obj.Upseller2_Prov_FlatRateArticle = Nothing
                tmpAgent3Obj.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                tmpAgent3Obj.Upseller2_TeamLeader1_IdKey = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1 = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_IdKey = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2 = Nothing

                tmpAgent3Obj.Upseller2_TeamLeader1_Advance_Base = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_AdvanceMaxMonth = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_RepeatAgreement = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_NewAgreement = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_BillingMode_Year = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_BillingMode_Singel = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_BillingMode_Month = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                tmpAgent3Obj.Upseller2_Teamleader1_Prov_ToShedule = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_ProductionArticle = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader1_Prov_FlatRateArticle = Nothing

                tmpAgent3Obj.Upseller2_TeamLeader2_Advance_Base = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_AdvanceMaxMonth = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_RepeatAgreement = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_NewAgreement = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_BillingMode_Year = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_BillingMode_Singel = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_BillingMode_Month = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                tmpAgent3Obj.Upseller2_Teamleader2_Prov_ToShedule = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_ProductionArticle = Nothing
                tmpAgent3Obj.Upseller2_TeamLeader2_Prov_FlatRateArticle = Nothing

                ' Divided by the same main share as the amounts, so count and amounts of this
                ' record stay in proportion.
                tmpAgent3Obj.CountValue /= matMod

                ' The main record always goes into the list first, ahead of any role record.
                tmplist.Add(tmpAgent3Obj)
                '----------------------------------------------------------------------------------------------------------------

                '--- agent 3 -----------------------------------------------------------------------------------------------------
                If CanAgent3 = True Then
                    ' This is Agent3's record. It is cloned from Item, not from the main copy, so
                    ' its shares are divided from the undivided original values and its Agent3
                    ' fields are still filled when they are read.
                    Dim tmpTeamLeaderItem03 As clsAgreementInfoWithAddInfos = Item.Clone

                    ' Agent1 is replaced only when an Agent3 object is loaded. The key on the next
                    ' line is taken over in either case.
                    If tmpTeamLeaderItem03.Agent3 IsNot Nothing Then
                        tmpTeamLeaderItem03.Agent1 = tmpTeamLeaderItem03.Agent3.Clone
                    End If
                    ' Reads Agent3_IdKey from this copy, so this line must stay above the point
                    ' where the copy's Agent3 fields are cleared.
                    tmpTeamLeaderItem03.Agent1_Idkey = tmpTeamLeaderItem03.Agent3_IdKey

                    ' Marks which role this record stands for, since after the clearing below
                    ' Agent1 is the only agent left in it.
                    tmpTeamLeaderItem03.Agent1_IdKey_Type = enumAgent1IdKeyType.Agent3

                    '-- Splitt
                    tmpTeamLeaderItem03.PositionFullValue /= matMod1
                    ' This and the line above split by Agent3's share. 1000 becomes 500 when
                    ' Agent3 is the only extra role and 250 when all three are present.
                    tmpTeamLeaderItem03.PositionNettoFullValue /= matMod1

                    If tmpTeamLeaderItem03.Art1_Value IsNot Nothing Then tmpTeamLeaderItem03.Art1_Value /= matMod1
                    If tmpTeamLeaderItem03.Art2_Value IsNot Nothing Then tmpTeamLeaderItem03.Art2_Value /= matMod1
                    If tmpTeamLeaderItem03.Art3_Value IsNot Nothing Then tmpTeamLeaderItem03.Art3_Value /= matMod1

                    If tmpTeamLeaderItem03.Incoming_RepeatPosition IsNot Nothing Then tmpTeamLeaderItem03.Incoming_RepeatPosition /= matMod1
                    If tmpTeamLeaderItem03.Incoming_SingelPosition IsNot Nothing Then tmpTeamLeaderItem03.Incoming_SingelPosition /= matMod1


                    ' Agent3's advances and commission rates move into the Agent1 slots, read from
                    ' Item. Rates are taken over whole; only amounts, counts and limits are
                    ' divided.
                    tmpTeamLeaderItem03.Agent1_Advance_Base = Item.Agent3_Advance_Base
                    tmpTeamLeaderItem03.Agent1_AdvanceMaxMonth = Item.Agent3_AdvanceMaxMonth
                    tmpTeamLeaderItem03.Agent1_Prov_RepeatAgreement = Item.Agent3_Prov_RepeatAgreement
                    tmpTeamLeaderItem03.Agent1_Prov_NewAgreement = Item.Agent3_Prov_NewAgreement
                    tmpTeamLeaderItem03.Agent1_Prov_BillingMode_Year = Item.Agent3_Prov_BillingMode_Year
                    tmpTeamLeaderItem03.Agent1_Prov_BillingMode_SingelSplit = Item.Agent3_Prov_BillingMode_SingelSplit
                    tmpTeamLeaderItem03.Agent1_Prov_BillingMode_Singel = Item.Agent3_Prov_BillingMode_Singel
                    tmpTeamLeaderItem03.Agent1_Prov_BillingMode_Quarter = Item.Agent3_Prov_BillingMode_Quarter
                    tmpTeamLeaderItem03.Agent1_Prov_BillingMode_Month = Item.Agent3_Prov_BillingMode_Month
                    tmpTeamLeaderItem03.Agent1_Prov_BillingMode_HalfYear = Item.Agent3_Prov_BillingMode_HalfYear
                    tmpTeamLeaderItem03.Agent1_Prov_ToShedule = Item.Agent3_Prov_ToShedule
                    tmpTeamLeaderItem03.Agent1_Prov_FocusBoni = Item.Agent3_Prov_FocusBoni
                    tmpTeamLeaderItem03.Agent1_TeamLeader1_Prov_FocusBoni = Item.Agent3_TeamLeader1_Prov_FocusBoni
                    tmpTeamLeaderItem03.Agent1_TeamLeader2_Prov_FocusBoni = Item.Agent3_TeamLeader2_Prov_FocusBoni

                    ' FocusBoni_Mvp still holds the full value cloned from Item, so this gives
                    ' Agent3's share independent of the main record.
                    tmpTeamLeaderItem03.FocusBoni_Mvp /= matMod1

                    tmpTeamLeaderItem03.Agent1_Prov_ProductionArticle = Item.Agent3_Prov_ProductionArticle
                    tmpTeamLeaderItem03.Agent1_Prov_FlatRateArticle = Item.Agent3_Prov_FlatRateArticle
                    ' The lower limit comes from Agent3's own limit, not from the main agent's,
                    ' and is divided by Agent3's share. A limit of 400 becomes 100 when all three
                    ' roles are present and 200 when Agent3 is the only extra role.
                    tmpTeamLeaderItem03.Agent1_Prov_ProductionFlatRateArticle_LowerLimit = Item.Agent3_Prov_ProductionFlatRateArticle_LowerLimit / matMod1

                    ' Counts take Agent3's share, the same divisor as its amounts.
                    tmpTeamLeaderItem03.CountValue /= matMod1

                    ' Agent3's first team leader goes into the TeamLeader1 slot. The key is always
                    ' copied, even when it is empty. The object is copied only when Item has one;
                    ' otherwise TeamLeader1 keeps the object cloned from Item.
                    tmpTeamLeaderItem03.TeamLeader1_IdKey = Item.Agent3_TeamLeader1_IdKey
                    If Item.Agent3_TeamLeader1 IsNot Nothing Then
                        tmpTeamLeaderItem03.TeamLeader1 = Item.Agent3_TeamLeader1.Clone
                    End If
                    tmpTeamLeaderItem03.TeamLeader1_Advance_Base = Item.Agent3_TeamLeader1_Advance_Base
                    tmpTeamLeaderItem03.TeamLeader1_AdvanceMaxMonth = Item.Agent3_TeamLeader1_AdvanceMaxMonth
                    tmpTeamLeaderItem03.TeamLeader1_Prov_RepeatAgreement = Item.Agent3_TeamLeader1_Prov_RepeatAgreement
                    tmpTeamLeaderItem03.TeamLeader1_Prov_NewAgreement = Item.Agent3_TeamLeader1_Prov_NewAgreement
                    tmpTeamLeaderItem03.TeamLeader1_Prov_BillingMode_Year = Item.Agent3_TeamLeader1_Prov_BillingMode_Year
                    tmpTeamLeaderItem03.TeamLeader1_Prov_BillingMode_SingelSplit = Item.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit
                    tmpTeamLeaderItem03.TeamLeader1_Prov_BillingMode_Singel = Item.Agent3_TeamLeader1_Prov_BillingMode_Singel
                    tmpTeamLeaderItem03.TeamLeader1_Prov_BillingMode_Quarter = Item.Agent3_TeamLeader1_Prov_BillingMode_Quarter
                    tmpTeamLeaderItem03.TeamLeader1_Prov_BillingMode_Month = Item.Agent3_TeamLeader1_Prov_BillingMode_Month
                    tmpTeamLeaderItem03.TeamLeader1_Prov_BillingMode_HalfYear = Item.Agent3_TeamLeader1_Prov_BillingMode_HalfYear
                    tmpTeamLeaderItem03.Teamleader1_Prov_ToShedule = Item.Agent3_Teamleader1_Prov_ToShedule
                    tmpTeamLeaderItem03.TeamLeader1_Prov_ProductionArticle = Item.Agent3_TeamLeader1_Prov_ProductionArticle
                    tmpTeamLeaderItem03.TeamLeader1_Prov_FlatRateArticle = Item.Agent3_TeamLeader1_Prov_FlatRateArticle


                    ' Agent3's second team leader goes into the TeamLeader2 slot, by the same
                    ' rule: the key is always copied, the object only when present.
                    tmpTeamLeaderItem03.TeamLeader2_IdKey = Item.Agent3_TeamLeader2_IdKey
                    If Item.Agent3_TeamLeader2 IsNot Nothing Then
                        tmpTeamLeaderItem03.TeamLeader2 = Item.Agent3_TeamLeader2.Clone
                    End If
                    tmpTeamLeaderItem03.TeamLeader2_Advance_Base = Item.Agent3_TeamLeader2_Advance_Base
                    tmpTeamLeaderItem03.TeamLeader2_AdvanceMaxMonth = Item.Agent3_TeamLeader2_AdvanceMaxMonth
                    tmpTeamLeaderItem03.TeamLeader2_Prov_RepeatAgreement = Item.Agent3_TeamLeader2_Prov_RepeatAgreement
                    tmpTeamLeaderItem03.TeamLeader2_Prov_NewAgreement = Item.Agent3_TeamLeader2_Prov_NewAgreement
                    tmpTeamLeaderItem03.TeamLeader2_Prov_BillingMode_Year = Item.Agent3_TeamLeader2_Prov_BillingMode_Year
                    tmpTeamLeaderItem03.TeamLeader2_Prov_BillingMode_SingelSplit = Item.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit
                    tmpTeamLeaderItem03.TeamLeader2_Prov_BillingMode_Singel = Item.Agent3_TeamLeader2_Prov_BillingMode_Singel
                    tmpTeamLeaderItem03.TeamLeader2_Prov_BillingMode_Quarter = Item.Agent3_TeamLeader2_Prov_BillingMode_Quarter
                    tmpTeamLeaderItem03.TeamLeader2_Prov_BillingMode_Month = Item.Agent3_TeamLeader2_Prov_BillingMode_Month
                    tmpTeamLeaderItem03.TeamLeader2_Prov_BillingMode_HalfYear = Item.Agent3_TeamLeader2_Prov_BillingMode_HalfYear
                    tmpTeamLeaderItem03.Teamleader2_Prov_ToShedule = Item.Agent3_Teamleader2_Prov_ToShedule
                    tmpTeamLeaderItem03.TeamLeader2_Prov_ProductionArticle = Item.Agent3_TeamLeader2_Prov_ProductionArticle
                    tmpTeamLeaderItem03.TeamLeader2_Prov_FlatRateArticle = Item.Agent3_TeamLeader2_Prov_FlatRateArticle

                    ' Agent3's own fields are cleared only after they were copied into Agent1 and
                    ' the team leader slots, so each value is held once in this record.
                    tmpTeamLeaderItem03.Agent3_IdKey = Nothing
                    tmpTeamLeaderItem03.Agent3 = Nothing
                    tmpTeamLeaderItem03.Agent3_Advance_Base = Nothing
                    tmpTeamLeaderItem03.Agent3_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_FlatRateArticle = Nothing
                    tmpTeamLeaderItem03.Agent3_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    tmpTeamLeaderItem03.Agent3_TeamLeader1_IdKey = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1 = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_IdKey = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2 = Nothing

                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Advance_Base = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem03.Agent3_Teamleader1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader1_Prov_FlatRateArticle = Nothing

                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Advance_Base = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem03.Agent3_Teamleader2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem03.Agent3_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Both upseller groups are cleared, so this record carries only Agent3's data
                    ' in the Agent1 and team leader slots.
                    tmpTeamLeaderItem03.Upseller1 = Nothing

                    tmpTeamLeaderItem03.Upseller1_IdKey = Nothing
                    tmpTeamLeaderItem03.Upseller1_Advance_Base = Nothing
                    tmpTeamLeaderItem03.Upseller1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_FlatRateArticle = Nothing
                    tmpTeamLeaderItem03.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_IdKey = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1 = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_IdKey = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2 = Nothing

                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Advance_Base = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem03.Upseller1_Teamleader1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader1_Prov_FlatRateArticle = Nothing

                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Advance_Base = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem03.Upseller1_Teamleader2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem03.Upseller1_TeamLeader2_Prov_FlatRateArticle = Nothing

                    '-------------------------------------------------------------------------------------------#

                    tmpTeamLeaderItem03.Upseller2 = Nothing

                    tmpTeamLeaderItem03.Upseller2_IdKey = Nothing
                    tmpTeamLeaderItem03.Upseller2_Advance_Base = Nothing
                    tmpTeamLeaderItem03.Upseller2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_FlatRateArticle = Nothing
                    tmpTeamLeaderItem03.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_IdKey = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1 = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_IdKey = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2 = Nothing

                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Advance_Base = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem03.Upseller2_Teamleader1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader1_Prov_FlatRateArticle = Nothing

                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Advance_Base = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem03.Upseller2_Teamleader2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem03.Upseller2_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Agent3's record follows the main record in the list.
                    tmplist.Add(tmpTeamLeaderItem03)
                End If
                '----------------------------------------------------------------------------------------------------------------

                '--- teamleader 1th -----------------------------------------------------------------------------------------------
                If CanTeamLeader1 = True Then
                    ' This is Upseller1's record. It is cloned from Item for the same reason as
                    ' Agent3's: the shares start from the original values and the Upseller1 fields
                    ' are still filled.
                    Dim tmpTeamLeaderItem1 As clsAgreementInfoWithAddInfos = Item.Clone

                    ' Agent1 is replaced only when an Upseller1 object is loaded. The key below is
                    ' taken over in either case.
                    If tmpTeamLeaderItem1.Upseller1 IsNot Nothing Then
                        tmpTeamLeaderItem1.Agent1 = tmpTeamLeaderItem1.Upseller1.Clone
                    End If
                    ' Reads Upseller1_IdKey from this copy, so this line must stay above the point
                    ' where the copy's Upseller1 fields are cleared.
                    tmpTeamLeaderItem1.Agent1_Idkey = tmpTeamLeaderItem1.Upseller1_IdKey

                    ' Marks the record as Upseller1's, since after the clearing below Agent1 is
                    ' the only agent left in it.
                    tmpTeamLeaderItem1.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller1

                    '-- Splitt
                    tmpTeamLeaderItem1.PositionFullValue /= matMod2
                    ' This and the line above split by Upseller1's share. 1000 becomes 500 with
                    ' Agent3 and Upseller1 only, and 250 when all three roles are present.
                    tmpTeamLeaderItem1.PositionNettoFullValue /= matMod2

                    If tmpTeamLeaderItem1.Art1_Value IsNot Nothing Then tmpTeamLeaderItem1.Art1_Value /= matMod2
                    If tmpTeamLeaderItem1.Art2_Value IsNot Nothing Then tmpTeamLeaderItem1.Art2_Value /= matMod2
                    If tmpTeamLeaderItem1.Art3_Value IsNot Nothing Then tmpTeamLeaderItem1.Art3_Value /= matMod2

                    If tmpTeamLeaderItem1.Incoming_RepeatPosition IsNot Nothing Then tmpTeamLeaderItem1.Incoming_RepeatPosition /= matMod2
                    If tmpTeamLeaderItem1.Incoming_SingelPosition IsNot Nothing Then tmpTeamLeaderItem1.Incoming_SingelPosition /= matMod2

                    ' Upseller1's advances and commission rates move into the Agent1 slots, read
                    ' from Item. Rates are taken over whole; only amounts, counts and limits are
                    ' divided.
                    tmpTeamLeaderItem1.Agent1_Advance_Base = Item.Upseller1_Advance_Base
                    tmpTeamLeaderItem1.Agent1_AdvanceMaxMonth = Item.Upseller1_AdvanceMaxMonth
                    tmpTeamLeaderItem1.Agent1_Prov_RepeatAgreement = Item.Upseller1_Prov_RepeatAgreement
                    tmpTeamLeaderItem1.Agent1_Prov_NewAgreement = Item.Upseller1_Prov_NewAgreement
                    tmpTeamLeaderItem1.Agent1_Prov_BillingMode_Year = Item.Upseller1_Prov_BillingMode_Year
                    tmpTeamLeaderItem1.Agent1_Prov_BillingMode_SingelSplit = Item.Upseller1_Prov_BillingMode_SingelSplit
                    tmpTeamLeaderItem1.Agent1_Prov_BillingMode_Singel = Item.Upseller1_Prov_BillingMode_Singel
                    tmpTeamLeaderItem1.Agent1_Prov_BillingMode_Quarter = Item.Upseller1_Prov_BillingMode_Quarter
                    tmpTeamLeaderItem1.Agent1_Prov_BillingMode_Month = Item.Upseller1_Prov_BillingMode_Month
                    tmpTeamLeaderItem1.Agent1_Prov_BillingMode_HalfYear = Item.Upseller1_Prov_BillingMode_HalfYear
                    tmpTeamLeaderItem1.Agent1_Prov_ToShedule = Item.Upseller1_Prov_ToShedule
                    tmpTeamLeaderItem1.Agent1_Prov_FocusBoni = Item.Upseller1_Prov_FocusBoni
                    tmpTeamLeaderItem1.Agent1_TeamLeader1_Prov_FocusBoni = Item.Upseller1_TeamLeader1_Prov_FocusBoni
                    tmpTeamLeaderItem1.Agent1_TeamLeader2_Prov_FocusBoni = Item.Upseller1_TeamLeader2_Prov_FocusBoni

                    ' FocusBoni_Mvp still holds the full value cloned from Item, so this gives
                    ' Upseller1's share independent of the other records.
                    tmpTeamLeaderItem1.FocusBoni_Mvp /= matMod2

                    tmpTeamLeaderItem1.Agent1_Prov_ProductionArticle = Item.Upseller1_Prov_ProductionArticle
                    tmpTeamLeaderItem1.Agent1_Prov_FlatRateArticle = Item.Upseller1_Prov_FlatRateArticle
                    ' The lower limit comes from Upseller1's own limit and is divided by
                    ' Upseller1's share. A limit of 400 becomes 200 when Upseller1 takes half and
                    ' 100 when it takes a quarter.
                    tmpTeamLeaderItem1.Agent1_Prov_ProductionFlatRateArticle_LowerLimit = Item.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit / matMod2

                    ' Counts take Upseller1's share, the same divisor as its amounts.
                    tmpTeamLeaderItem1.CountValue /= matMod2

                    ' Upseller1's first team leader goes into the TeamLeader1 slot. The key is
                    ' always copied, the object only when Item has one.
                    tmpTeamLeaderItem1.TeamLeader1_IdKey = Item.Upseller1_TeamLeader1_IdKey
                    If Item.Upseller1_TeamLeader1 IsNot Nothing Then
                        tmpTeamLeaderItem1.TeamLeader1 = Item.Upseller1_TeamLeader1.Clone
                    End If
                    tmpTeamLeaderItem1.TeamLeader1_Advance_Base = Item.Upseller1_TeamLeader1_Advance_Base
                    tmpTeamLeaderItem1.TeamLeader1_AdvanceMaxMonth = Item.Upseller1_TeamLeader1_AdvanceMaxMonth
                    tmpTeamLeaderItem1.TeamLeader1_Prov_RepeatAgreement = Item.Upseller1_TeamLeader1_Prov_RepeatAgreement
                    tmpTeamLeaderItem1.TeamLeader1_Prov_NewAgreement = Item.Upseller1_TeamLeader1_Prov_NewAgreement
                    tmpTeamLeaderItem1.TeamLeader1_Prov_BillingMode_Year = Item.Upseller1_TeamLeader1_Prov_BillingMode_Year
                    tmpTeamLeaderItem1.TeamLeader1_Prov_BillingMode_SingelSplit = Item.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit
                    tmpTeamLeaderItem1.TeamLeader1_Prov_BillingMode_Singel = Item.Upseller1_TeamLeader1_Prov_BillingMode_Singel
                    tmpTeamLeaderItem1.TeamLeader1_Prov_BillingMode_Quarter = Item.Upseller1_TeamLeader1_Prov_BillingMode_Quarter
                    tmpTeamLeaderItem1.TeamLeader1_Prov_BillingMode_Month = Item.Upseller1_TeamLeader1_Prov_BillingMode_Month
                    tmpTeamLeaderItem1.TeamLeader1_Prov_BillingMode_HalfYear = Item.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear
                    tmpTeamLeaderItem1.Teamleader1_Prov_ToShedule = Item.Upseller1_Teamleader1_Prov_ToShedule
                    tmpTeamLeaderItem1.TeamLeader1_Prov_ProductionArticle = Item.Upseller1_TeamLeader1_Prov_ProductionArticle
                    tmpTeamLeaderItem1.TeamLeader1_Prov_FlatRateArticle = Item.Upseller1_TeamLeader1_Prov_FlatRateArticle


                    ' Upseller1's second team leader goes into the TeamLeader2 slot, with the key
                    ' always copied and the object only when present.
                    tmpTeamLeaderItem1.TeamLeader2_IdKey = Item.Upseller1_TeamLeader2_IdKey
                    If Item.Upseller1_TeamLeader2 IsNot Nothing Then
                        tmpTeamLeaderItem1.TeamLeader2 = Item.Upseller1_TeamLeader2.Clone
                    End If
                    tmpTeamLeaderItem1.TeamLeader2_Advance_Base = Item.Upseller1_TeamLeader2_Advance_Base
                    tmpTeamLeaderItem1.TeamLeader2_AdvanceMaxMonth = Item.Upseller1_TeamLeader2_AdvanceMaxMonth
                    tmpTeamLeaderItem1.TeamLeader2_Prov_RepeatAgreement = Item.Upseller1_TeamLeader2_Prov_RepeatAgreement
                    tmpTeamLeaderItem1.TeamLeader2_Prov_NewAgreement = Item.Upseller1_TeamLeader2_Prov_NewAgreement
                    tmpTeamLeaderItem1.TeamLeader2_Prov_BillingMode_Year = Item.Upseller1_TeamLeader2_Prov_BillingMode_Year
                    tmpTeamLeaderItem1.TeamLeader2_Prov_BillingMode_SingelSplit = Item.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit
                    tmpTeamLeaderItem1.TeamLeader2_Prov_BillingMode_Singel = Item.Upseller1_TeamLeader2_Prov_BillingMode_Singel
                    tmpTeamLeaderItem1.TeamLeader2_Prov_BillingMode_Quarter = Item.Upseller1_TeamLeader2_Prov_BillingMode_Quarter
                    tmpTeamLeaderItem1.TeamLeader2_Prov_BillingMode_Month = Item.Upseller1_TeamLeader2_Prov_BillingMode_Month
                    tmpTeamLeaderItem1.TeamLeader2_Prov_BillingMode_HalfYear = Item.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear
                    tmpTeamLeaderItem1.Teamleader2_Prov_ToShedule = Item.Upseller1_Teamleader2_Prov_ToShedule
                    tmpTeamLeaderItem1.TeamLeader2_Prov_ProductionArticle = Item.Upseller1_TeamLeader2_Prov_ProductionArticle
                    tmpTeamLeaderItem1.TeamLeader2_Prov_FlatRateArticle = Item.Upseller1_TeamLeader2_Prov_FlatRateArticle


                    ' Agent3's group is cleared, since this record stands for Upseller1 alone.
                    tmpTeamLeaderItem1.Agent3_IdKey = Nothing
                    tmpTeamLeaderItem1.Agent3 = Nothing
                    tmpTeamLeaderItem1.Agent3_Advance_Base = Nothing
                    tmpTeamLeaderItem1.Agent3_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_FlatRateArticle = Nothing
                    tmpTeamLeaderItem1.Agent3_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    tmpTeamLeaderItem1.Agent3_TeamLeader1_IdKey = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1 = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_IdKey = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2 = Nothing

                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Advance_Base = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem1.Agent3_Teamleader1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader1_Prov_FlatRateArticle = Nothing

                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Advance_Base = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem1.Agent3_Teamleader2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem1.Agent3_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Upseller1's own fields are cleared after they were copied into Agent1 and
                    ' the team leader slots.
                    tmpTeamLeaderItem1.Upseller1 = Nothing

                    tmpTeamLeaderItem1.Upseller1_IdKey = Nothing
                    tmpTeamLeaderItem1.Upseller1_Advance_Base = Nothing
                    tmpTeamLeaderItem1.Upseller1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_FlatRateArticle = Nothing
                    tmpTeamLeaderItem1.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_IdKey = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1 = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_IdKey = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2 = Nothing

                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Advance_Base = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem1.Upseller1_Teamleader1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader1_Prov_FlatRateArticle = Nothing

                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Advance_Base = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem1.Upseller1_Teamleader2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem1.Upseller1_TeamLeader2_Prov_FlatRateArticle = Nothing


                    ' Upseller2's group is cleared, since this record stands for Upseller1 alone.
                    tmpTeamLeaderItem1.Upseller2 = Nothing

                    tmpTeamLeaderItem1.Upseller2_IdKey = Nothing
                    tmpTeamLeaderItem1.Upseller2_Advance_Base = Nothing
                    tmpTeamLeaderItem1.Upseller2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_FlatRateArticle = Nothing
                    tmpTeamLeaderItem1.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_IdKey = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1 = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_IdKey = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2 = Nothing

                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Advance_Base = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem1.Upseller2_Teamleader1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader1_Prov_FlatRateArticle = Nothing

                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Advance_Base = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem1.Upseller2_Teamleader2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem1.Upseller2_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Upseller1's record follows the main record and Agent3's, if that one was
                    ' built.
                    tmplist.Add(tmpTeamLeaderItem1)
                End If
                '----------------------------------------------------------------------------------------------------------------

                If CanTeamLeader2 = True Then
                    ' This is Upseller2's record. It is cloned from Item, so the shares start from
                    ' the original values and the Upseller2 fields are still filled.
                    Dim tmpTeamLeaderItem2 As clsAgreementInfoWithAddInfos = Item.Clone

                    ' Agent1 is replaced only when Item has an Upseller2 object. The key below is
                    ' taken over in either case.
                    If Item.Upseller2 IsNot Nothing Then
                        tmpTeamLeaderItem2.Agent1 = Item.Upseller2.Clone
                    End If
                    ' Reads Upseller2_IdKey from this copy, so this line must stay above the point
                    ' where the copy's Upseller2 fields are cleared.
                    tmpTeamLeaderItem2.Agent1_Idkey = tmpTeamLeaderItem2.Upseller2_IdKey

                    ' Marks the record as Upseller2's, since after the clearing below Agent1 is
                    ' the only agent left in it.
                    tmpTeamLeaderItem2.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller2

                    '-- Splitt
                    tmpTeamLeaderItem2.PositionFullValue /= matMod3
                    ' This and the line above split by Upseller2's share. 1000 becomes 250 in
                    ' every listed combination that includes Upseller2.
                    tmpTeamLeaderItem2.PositionNettoFullValue /= matMod3

                    If tmpTeamLeaderItem2.Art1_Value IsNot Nothing Then tmpTeamLeaderItem2.Art1_Value /= matMod3
                    If tmpTeamLeaderItem2.Art2_Value IsNot Nothing Then tmpTeamLeaderItem2.Art2_Value /= matMod3
                    If tmpTeamLeaderItem2.Art3_Value IsNot Nothing Then tmpTeamLeaderItem2.Art3_Value /= matMod3

                    If tmpTeamLeaderItem2.Incoming_RepeatPosition IsNot Nothing Then tmpTeamLeaderItem2.Incoming_RepeatPosition /= matMod3
                    If tmpTeamLeaderItem2.Incoming_SingelPosition IsNot Nothing Then tmpTeamLeaderItem2.Incoming_SingelPosition /= matMod3

                    ' Upseller2's advances and commission rates move into the Agent1 slots, read
                    ' from Item. Rates are taken over whole; only amounts, counts and limits are
                    ' divided.
                    tmpTeamLeaderItem2.Agent1_Advance_Base = Item.Upseller2_Advance_Base
                    tmpTeamLeaderItem2.Agent1_AdvanceMaxMonth = Item.Upseller2_AdvanceMaxMonth
                    tmpTeamLeaderItem2.Agent1_Prov_RepeatAgreement = Item.Upseller2_Prov_RepeatAgreement
                    tmpTeamLeaderItem2.Agent1_Prov_NewAgreement = Item.Upseller2_Prov_NewAgreement
                    tmpTeamLeaderItem2.Agent1_Prov_BillingMode_Year = Item.Upseller2_Prov_BillingMode_Year
                    tmpTeamLeaderItem2.Agent1_Prov_BillingMode_SingelSplit = Item.Upseller2_Prov_BillingMode_SingelSplit
                    tmpTeamLeaderItem2.Agent1_Prov_BillingMode_Singel = Item.Upseller2_Prov_BillingMode_Singel
                    tmpTeamLeaderItem2.Agent1_Prov_BillingMode_Quarter = Item.Upseller2_Prov_BillingMode_Quarter
                    tmpTeamLeaderItem2.Agent1_Prov_BillingMode_Month = Item.Upseller2_Prov_BillingMode_Month
                    tmpTeamLeaderItem2.Agent1_Prov_BillingMode_HalfYear = Item.Upseller2_Prov_BillingMode_HalfYear
                    tmpTeamLeaderItem2.Agent1_Prov_ToShedule = Item.Upseller2_Prov_ToShedule
                    tmpTeamLeaderItem2.Agent1_Prov_FocusBoni = Item.Upseller2_Prov_FocusBoni
                    tmpTeamLeaderItem2.Agent1_TeamLeader1_Prov_FocusBoni = Item.Upseller2_TeamLeader1_Prov_FocusBoni
                    tmpTeamLeaderItem2.Agent1_TeamLeader2_Prov_FocusBoni = Item.Upseller2_TeamLeader2_Prov_FocusBoni

                    ' FocusBoni_Mvp still holds the full value cloned from Item, so this gives
                    ' Upseller2's share independent of the other records.
                    tmpTeamLeaderItem2.FocusBoni_Mvp /= matMod3

                    tmpTeamLeaderItem2.Agent1_Prov_ProductionArticle = Item.Upseller2_Prov_ProductionArticle
                    tmpTeamLeaderItem2.Agent1_Prov_FlatRateArticle = Item.Upseller2_Prov_FlatRateArticle
                    ' The lower limit comes from Upseller2's own limit and is divided by
                    ' Upseller2's share. A limit of 400 becomes 100 in every combination listed
                    ' above that includes Upseller2.
                    tmpTeamLeaderItem2.Agent1_Prov_ProductionFlatRateArticle_LowerLimit = Item.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit / matMod3

                    ' Counts take Upseller2's share, the same divisor as its amounts.
                    tmpTeamLeaderItem2.CountValue = tmpTeamLeaderItem2.CountValue / matMod3

                    ' Upseller2's first team leader goes into the TeamLeader1 slot. The key is
                    ' always copied, the object only when Item has one.
                    tmpTeamLeaderItem2.TeamLeader1_IdKey = Item.Upseller2_TeamLeader1_IdKey
                    If Item.Upseller2_TeamLeader1 IsNot Nothing Then
                        tmpTeamLeaderItem2.TeamLeader1 = Item.Upseller2_TeamLeader1.Clone
                    End If
                    tmpTeamLeaderItem2.TeamLeader1_Advance_Base = Item.Upseller2_TeamLeader1_Advance_Base
                    tmpTeamLeaderItem2.TeamLeader1_AdvanceMaxMonth = Item.Upseller2_TeamLeader1_AdvanceMaxMonth
                    tmpTeamLeaderItem2.TeamLeader1_Prov_RepeatAgreement = Item.Upseller2_TeamLeader1_Prov_RepeatAgreement
                    tmpTeamLeaderItem2.TeamLeader1_Prov_NewAgreement = Item.Upseller2_TeamLeader1_Prov_NewAgreement
                    tmpTeamLeaderItem2.TeamLeader1_Prov_BillingMode_Year = Item.Upseller2_TeamLeader1_Prov_BillingMode_Year
                    tmpTeamLeaderItem2.TeamLeader1_Prov_BillingMode_SingelSplit = Item.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit
                    tmpTeamLeaderItem2.TeamLeader1_Prov_BillingMode_Singel = Item.Upseller2_TeamLeader1_Prov_BillingMode_Singel
                    tmpTeamLeaderItem2.TeamLeader1_Prov_BillingMode_Quarter = Item.Upseller2_TeamLeader1_Prov_BillingMode_Quarter
                    tmpTeamLeaderItem2.TeamLeader1_Prov_BillingMode_Month = Item.Upseller2_TeamLeader1_Prov_BillingMode_Month
                    tmpTeamLeaderItem2.TeamLeader1_Prov_BillingMode_HalfYear = Item.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear
                    tmpTeamLeaderItem2.Teamleader1_Prov_ToShedule = Item.Upseller2_Teamleader1_Prov_ToShedule
                    tmpTeamLeaderItem2.TeamLeader1_Prov_ProductionArticle = Item.Upseller2_TeamLeader1_Prov_ProductionArticle
                    tmpTeamLeaderItem2.TeamLeader1_Prov_FlatRateArticle = Item.Upseller2_TeamLeader1_Prov_FlatRateArticle


                    ' Upseller2's second team leader goes into the TeamLeader2 slot, with the key
                    ' always copied and the object only when present.
                    tmpTeamLeaderItem2.TeamLeader2_IdKey = Item.Upseller2_TeamLeader2_IdKey
                    If Item.Upseller2_TeamLeader2 IsNot Nothing Then
                        tmpTeamLeaderItem2.TeamLeader2 = Item.Upseller2_TeamLeader2.Clone
                    End If
                    tmpTeamLeaderItem2.TeamLeader2_Advance_Base = Item.Upseller2_TeamLeader2_Advance_Base
                    tmpTeamLeaderItem2.TeamLeader2_AdvanceMaxMonth = Item.Upseller2_TeamLeader2_AdvanceMaxMonth
                    tmpTeamLeaderItem2.TeamLeader2_Prov_RepeatAgreement = Item.Upseller2_TeamLeader2_Prov_RepeatAgreement
                    tmpTeamLeaderItem2.TeamLeader2_Prov_NewAgreement = Item.Upseller2_TeamLeader2_Prov_NewAgreement
                    tmpTeamLeaderItem2.TeamLeader2_Prov_BillingMode_Year = Item.Upseller2_TeamLeader2_Prov_BillingMode_Year
                    tmpTeamLeaderItem2.TeamLeader2_Prov_BillingMode_SingelSplit = Item.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit
                    tmpTeamLeaderItem2.TeamLeader2_Prov_BillingMode_Singel = Item.Upseller2_TeamLeader2_Prov_BillingMode_Singel
                    tmpTeamLeaderItem2.TeamLeader2_Prov_BillingMode_Quarter = Item.Upseller2_TeamLeader2_Prov_BillingMode_Quarter
                    tmpTeamLeaderItem2.TeamLeader2_Prov_BillingMode_Month = Item.Upseller2_TeamLeader2_Prov_BillingMode_Month
                    tmpTeamLeaderItem2.TeamLeader2_Prov_BillingMode_HalfYear = Item.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear
                    tmpTeamLeaderItem2.Teamleader2_Prov_ToShedule = Item.Upseller2_Teamleader2_Prov_ToShedule
                    tmpTeamLeaderItem2.TeamLeader2_Prov_ProductionArticle = Item.Upseller2_TeamLeader2_Prov_ProductionArticle
                    tmpTeamLeaderItem2.TeamLeader2_Prov_FlatRateArticle = Item.Upseller2_TeamLeader2_Prov_FlatRateArticle


                    ' Agent3's group is cleared, since this record stands for Upseller2 alone.
                    tmpTeamLeaderItem2.Agent3_IdKey = Nothing
                    tmpTeamLeaderItem2.Agent3 = Nothing
                    tmpTeamLeaderItem2.Agent3_Advance_Base = Nothing
                    tmpTeamLeaderItem2.Agent3_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_FlatRateArticle = Nothing
                    tmpTeamLeaderItem2.Agent3_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    tmpTeamLeaderItem2.Agent3_TeamLeader1_IdKey = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1 = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_IdKey = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2 = Nothing

                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Advance_Base = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem2.Agent3_Teamleader1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader1_Prov_FlatRateArticle = Nothing

                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Advance_Base = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem2.Agent3_Teamleader2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem2.Agent3_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Upseller1's group is cleared, since this record stands for Upseller2 alone.
                    tmpTeamLeaderItem2.Upseller1 = Nothing

                    tmpTeamLeaderItem2.Upseller1_IdKey = Nothing
                    tmpTeamLeaderItem2.Upseller1_Advance_Base = Nothing
                    tmpTeamLeaderItem2.Upseller1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_FlatRateArticle = Nothing
                    tmpTeamLeaderItem2.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_IdKey = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1 = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_IdKey = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2 = Nothing

                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Advance_Base = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem2.Upseller1_Teamleader1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader1_Prov_FlatRateArticle = Nothing

                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Advance_Base = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem2.Upseller1_Teamleader2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem2.Upseller1_TeamLeader2_Prov_FlatRateArticle = Nothing


                    ' Upseller2's own fields are cleared after they were copied into Agent1 and
                    ' the team leader slots.
                    tmpTeamLeaderItem2.Upseller2 = Nothing

                    tmpTeamLeaderItem2.Upseller2_IdKey = Nothing
                    tmpTeamLeaderItem2.Upseller2_Advance_Base = Nothing
                    tmpTeamLeaderItem2.Upseller2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_FocusBoni = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_FlatRateArticle = Nothing
                    tmpTeamLeaderItem2.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_IdKey = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1 = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_IdKey = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2 = Nothing

                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Advance_Base = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem2.Upseller2_Teamleader1_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader1_Prov_FlatRateArticle = Nothing

                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Advance_Base = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_AdvanceMaxMonth = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_RepeatAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_NewAgreement = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_BillingMode_Year = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_BillingMode_Month = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    tmpTeamLeaderItem2.Upseller2_Teamleader2_Prov_ToShedule = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_ProductionArticle = Nothing
                    tmpTeamLeaderItem2.Upseller2_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Upseller2's record is always the last one in the list.
                    tmplist.Add(tmpTeamLeaderItem2)
                End If
            Else
                ' The caller's own instance goes into the list here, not a clone. Changes made
                ' later to the returned record therefore also change Item.
                tmplist.Add(Item)
            End If

            ' The list holds the main record plus one record per present role, or only Item when
            ' no role is present.
            Return tmplist
        End Function

    End Class

End Namespace
