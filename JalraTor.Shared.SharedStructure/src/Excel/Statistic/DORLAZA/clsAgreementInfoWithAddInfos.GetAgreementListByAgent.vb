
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

            ' Records are added in the order they are built. Both paths below add at least one
            ' record, so the caller never gets an empty list.
            Dim tmplist = New List(Of clsAgreementInfoWithAddInfos)

            ' These starting values are the same as the Else branch below. Every branch of the If
            ' chain sets all four divisors, so none of these values is read before it is
            ' overwritten. After the chain each divisor is 0, 1, 2 or 4, so the split never
            ' divides by three.
            Dim MainAgentDivisor As Decimal = 1
            ' Agent3Divisor is used only inside the block guarded by CanAgent3. Whenever that flag
            ' is True, the chain has set it to 2 or 4, so a zero here is never used to divide.
            Dim Agent3Divisor As Decimal = 0
            ' Upseller1's share depends only on whether Upseller2 is present. It is 4, a quarter,
            ' when both upsellers are present and 2, a half, when Upseller2 is absent. Whether
            ' Agent3 is present makes no difference.
            Dim Upseller1Divisor As Decimal = 0
            ' Upseller2 mirrors Upseller1: a quarter when Upseller1 is present as well, otherwise
            ' a half. It is used only inside the CanUpseller2 block.
            Dim Upseller2Divisor As Decimal = 0

            ' A role counts as present only when its key has a value of zero or more. A missing or
            ' negative key leaves that role out of the split. Agent3 is decided by Agent3_IdKey
            ' and the two upsellers by Upseller1_IdKey and Upseller2_IdKey. Their team leader keys
            ' play no part in this decision.
            Dim CanAgent3 As Boolean = (Item.Agent3_IdKey.HasValue AndAlso Item.Agent3_IdKey.Value >= 0)
            ' Only a key of Nothing or a negative number leaves Upseller1 out. A key of -1 gives
            ' False and a key of 0 gives True.
            Dim CanUpseller1 As Boolean = (Item.Upseller1_IdKey.HasValue AndAlso Item.Upseller1_IdKey.Value >= 0)
            ' The same test is applied to Upseller2_IdKey on its own. It does not depend on
            ' Upseller1, so Upseller2 can be present while Upseller1 is absent.
            Dim CanUpseller2 As Boolean = (Item.Upseller2_IdKey.HasValue AndAlso Item.Upseller2_IdKey.Value >= 0)

            ' Divisors for each combination of extra roles: MainAgentDivisor is the main agent's
            ' share, Agent3Divisor Agent3's, Upseller1Divisor Upseller1's and Upseller2Divisor
            ' Upseller2's. In the seven listed
            ' branches the reciprocals add up to one, so the split records together keep the
            ' original totals. With PositionFullValue 1000, all three roles give 250 to each of
            ' four records. Agent3 with Upseller1 gives 250, 250 and 500 for Upseller1. Both
            ' upsellers without Agent3 give 500 for the main agent and 250 for each upseller. A
            ' single extra role gives 500 and 500. In these seven branches a divisor of zero only
            ' belongs to a role that is absent.
            If CanAgent3 = True And CanUpseller1 = True And CanUpseller2 = True Then
                ' Whenever at least one upseller is present, the upsellers together take one half.
                ' The main agent and Agent3 take the other half. Here that gives four quarters:
                ' 1000 becomes 250 in each record, and 4 × 250 gives back 1000.
                MainAgentDivisor = 4
                ' Agent3 takes a quarter whenever an upseller is also present. It takes half only
                ' when it is the only extra role.
                Agent3Divisor = 4
                ' Both upsellers are present, so they share the upsellers' half: Upseller1 gets
                ' 1/4 and Upseller2 gets 1/4.
                Upseller1Divisor = 4
                ' With these four divisors, an Art1_Value of 80 becomes 20 in each of the four
                ' records.
                Upseller2Divisor = 4
            ElseIf CanAgent3 = False And CanUpseller1 = True And CanUpseller2 = True Then
                ' Without Agent3 the main agent keeps the non-upseller half alone, so 1000 gives
                ' 500 for the main agent.
                MainAgentDivisor = 2
                ' CanAgent3 is False in this branch, so the Agent3 block is skipped and this zero
                ' is never used.
                Agent3Divisor = 0
                ' Each upseller gets a quarter, so 1000 gives 250 for Upseller1 and 250 for
                ' Upseller2. That is the half the main agent does not keep: 500 + 250 + 250 =
                ' 1000.
                Upseller1Divisor = 4
                ' Same share as Upseller1, because both upsellers are present.
                Upseller2Divisor = 4
            ElseIf CanAgent3 = True And CanUpseller1 = True And CanUpseller2 = False Then
                ' Agent3 shares the non-upseller half with the main agent, so each of them takes
                ' 1/4 and 1000 gives 250 for each.
                MainAgentDivisor = 4
                ' Agent3 is paired with an upseller here, so it gets a quarter rather than a half.
                Agent3Divisor = 4
                ' Upseller2 is absent, so Upseller1 carries the whole upsellers' half: 1000 gives
                ' 500. Check: 250 + 250 + 500 = 1000.
                Upseller1Divisor = 2
                ' CanUpseller2 is False in this branch, so this zero is never used to divide.
                Upseller2Divisor = 0
            ElseIf CanAgent3 = False And CanUpseller1 = True And CanUpseller2 = False Then
                ' Upseller1 is the only extra role, so the record splits into two halves: 1000
                ' gives 500 for the main agent and 500 for Upseller1.
                MainAgentDivisor = 2
                ' No Agent3 record is built in this branch, so this value is not read.
                Agent3Divisor = 0
                ' Upseller1 is the only upseller, so it takes the full upsellers' half.
                Upseller1Divisor = 2
                ' Unused, because Upseller2's block is skipped when its flag is False.
                Upseller2Divisor = 0
            ElseIf CanAgent3 = True And CanUpseller1 = False And CanUpseller2 = False Then
                ' Agent3 is the only extra role, so there are two records of one half each. A
                ' PositionNettoFullValue of 840 becomes 420 in both, and 420 + 420 = 840.
                MainAgentDivisor = 2
                ' Half for Agent3, matching the main agent's half above.
                Agent3Divisor = 2
                ' No upseller is present, so neither upseller divisor is used.
                Upseller1Divisor = 0
                ' Unused, because CanUpseller2 is False here.
                Upseller2Divisor = 0
            ElseIf CanAgent3 = True And CanUpseller1 = False And CanUpseller2 = True Then
                ' Agent3 and Upseller2 together mirror the Agent3-with-Upseller1 branch. The main
                ' agent and Agent3 take a quarter each, and Upseller2 takes the upsellers' half.
                MainAgentDivisor = 4
                ' Agent3 gets a quarter because an upseller is present as well.
                Agent3Divisor = 4
                ' CanUpseller1 is False in this branch, so the Upseller1 block is skipped and this
                ' zero is not read.
                Upseller1Divisor = 0
                ' Upseller2 carries the upsellers' half alone. 1000 gives 500 for Upseller2 and
                ' 250 each for the main agent and Agent3.
                Upseller2Divisor = 2
            ElseIf CanAgent3 = False And CanUpseller1 = False And CanUpseller2 = True Then
                ' Upseller2 is the only extra role, so 1000 splits into 500 and 500, as in the
                ' branch where Upseller1 is the only extra role.
                MainAgentDivisor = 2
                ' No Agent3 record is built here, so this value is not read.
                Agent3Divisor = 0
                ' No Upseller1 record is built here, so this value is not read.
                Upseller1Divisor = 0
                ' Upseller2's record takes the other half. An Incoming_RepeatPosition of 300
                ' becomes 150 in both records.
                Upseller2Divisor = 2
            Else
                ' With no extra role the main share stays whole, and the record is returned below
                ' without a split.
                MainAgentDivisor = 1
                ' All three flags are False in this branch, so the split block below is skipped
                ' and these zeros never reach a division.
                Agent3Divisor = 0
                ' Kept at zero, like the other role divisors, for the case with no extra role.
                Upseller1Divisor = 0
                ' Kept at zero for the case with no extra role. The following If sends this case
                ' straight to the Else that returns Item.
                Upseller2Divisor = 0
            End If

            ' One present role is enough to split. The main-agent record is then always built, and
            ' each role record only when that role's own flag is set.
            If CanAgent3 = True Or CanUpseller1 = True Or CanUpseller2 = True Then

                ' This is the main agent's copy. It is cloned from Item so that Item keeps its
                ' full amounts and role fields, which the role copies below read from. Its Agent1
                ' fields, team leaders and Agent1_IdKey_Type stay as cloned. Only the shares
                ' change and the other roles are cleared.
                Dim MainAgentCopy As clsAgreementInfoWithAddInfos = Item.Clone

                '-- Splitt
                MainAgentCopy.PositionFullValue /= MainAgentDivisor
                ' This and the line above split the amounts by the main share. PositionFullValue
                ' 1000 and PositionNettoFullValue 840 become 250 and 210 when all three extra
                ' roles are present.
                MainAgentCopy.PositionNettoFullValue /= MainAgentDivisor

                ' The Art and Incoming values are divided only when set, so an empty value stays
                ' empty.
                If MainAgentCopy.Art1_Value IsNot Nothing Then MainAgentCopy.Art1_Value /= MainAgentDivisor
                ' Art2_Value is checked and divided like Art1_Value. With only Upseller1 present,
                ' an Art2_Value of 60 becomes 30 here. Upseller1's record divides Item's 60 on its
                ' own, also to 30.
                If MainAgentCopy.Art2_Value IsNot Nothing Then MainAgentCopy.Art2_Value /= MainAgentDivisor
                ' Art3_Value takes the same main share. With all three roles present, 40 becomes
                ' 10 in each of the four records.
                If MainAgentCopy.Art3_Value IsNot Nothing Then MainAgentCopy.Art3_Value /= MainAgentDivisor

                ' With Agent3 as the only extra role, an Incoming_RepeatPosition of 300 becomes
                ' 150 here. Agent3's record gets the other 150 by dividing Item's undivided 300 by
                ' its own divisor.
                If MainAgentCopy.Incoming_RepeatPosition IsNot Nothing Then MainAgentCopy.Incoming_RepeatPosition /= MainAgentDivisor
                ' Incoming_SingelPosition follows the same Nothing check. A record with no single
                ' position therefore has none in any of the split records, because each role copy
                ' applies the same check.
                If MainAgentCopy.Incoming_SingelPosition IsNot Nothing Then MainAgentCopy.Incoming_SingelPosition /= MainAgentDivisor

                ' The focus bonus base and the production flat-rate lower limit use the same share
                ' as the amounts, so limit and amounts keep their ratio in every record. A limit
                ' of 400 with amounts of 1000 becomes 100 with 250.
                MainAgentCopy.FocusBoni_Mvp /= MainAgentDivisor
                ' The main record divides the Agent1 limit it already holds from the clone. Each
                ' role record instead replaces its Agent1 limit with the role's own limit from
                ' Item, divided by the role's share.
                MainAgentCopy.Agent1_Prov_ProductionFlatRateArticle_LowerLimit /= MainAgentDivisor

                ' The main agent's record keeps no Agent3 or upseller data. That data appears only
                ' in the role records built below.
                MainAgentCopy.Agent3_IdKey = Nothing
                ' The Agent3 object is cleared together with its key. Code that checks either
                ' Agent3 or Agent3_IdKey on the main record therefore finds no Agent3.
                MainAgentCopy.Agent3 = Nothing
                ' Agent3's advance base and maximum advance month are cleared here. In Agent3's
                ' record they appear in the Agent1 advance slots instead.
                MainAgentCopy.Agent3_Advance_Base = Nothing
                MainAgentCopy.Agent3_AdvanceMaxMonth = Nothing
                MainAgentCopy.Agent3_Prov_RepeatAgreement = Nothing
                MainAgentCopy.Agent3_Prov_NewAgreement = Nothing
                ' The six billing-mode rates are cleared as one run: Year, SingelSplit, Singel,
                ' Quarter, Month and HalfYear. The role blocks copy the same six for each role. A
                ' billing mode added to the class has to be handled in each of these runs to stay
                ' out of the main record.
                MainAgentCopy.Agent3_Prov_BillingMode_Year = Nothing
                MainAgentCopy.Agent3_Prov_BillingMode_SingelSplit = Nothing
                MainAgentCopy.Agent3_Prov_BillingMode_Singel = Nothing
                MainAgentCopy.Agent3_Prov_BillingMode_Quarter = Nothing
                MainAgentCopy.Agent3_Prov_BillingMode_Month = Nothing
                MainAgentCopy.Agent3_Prov_BillingMode_HalfYear = Nothing
                MainAgentCopy.Agent3_Prov_ToShedule = Nothing
                ' Agent3's focus bonus rate and the focus bonus rates of its two team leaders
                ' belong to the Agent3 group. They are cleared with Agent3's rates, not with the
                ' team leader groups further down.
                MainAgentCopy.Agent3_Prov_FocusBoni = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_FocusBoni = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_FocusBoni = Nothing
                ' Agent3's production and flat-rate article rates are cleared here. In Agent3's
                ' record they move undivided into the Agent1 slots.
                MainAgentCopy.Agent3_Prov_ProductionArticle = Nothing
                MainAgentCopy.Agent3_Prov_FlatRateArticle = Nothing
                ' Agent3's lower limit is dropped. It appears again, divided by Agent3's share,
                ' only in Agent3's record.
                MainAgentCopy.Agent3_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                ' The keys and objects of Agent3's team leaders are cleared in pairs. No team
                ' leader key is left without its object in the Agent3 group, and no object without
                ' its key.
                MainAgentCopy.Agent3_TeamLeader1_IdKey = Nothing
                MainAgentCopy.Agent3_TeamLeader1 = Nothing
                MainAgentCopy.Agent3_TeamLeader2_IdKey = Nothing
                MainAgentCopy.Agent3_TeamLeader2 = Nothing

                ' The first team leader of Agent3 has thirteen rate fields. The same thirteen are
                ' copied into the TeamLeader1 slot of Agent3's record below, so the two lists must
                ' stay in step.
                MainAgentCopy.Agent3_TeamLeader1_Advance_Base = Nothing
                MainAgentCopy.Agent3_TeamLeader1_AdvanceMaxMonth = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_RepeatAgreement = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_NewAgreement = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_BillingMode_Year = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_BillingMode_Singel = Nothing
                ' The team leader's billing-mode rates are cleared mode by mode, as for Agent3
                ' itself.
                MainAgentCopy.Agent3_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_BillingMode_Month = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                MainAgentCopy.Agent3_Teamleader1_Prov_ToShedule = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_ProductionArticle = Nothing
                MainAgentCopy.Agent3_TeamLeader1_Prov_FlatRateArticle = Nothing

                ' The second team leader's group has the same thirteen fields as the first. It is
                ' cleared on its own, so it ends up empty whether or not Agent3's first team
                ' leader was set.
                MainAgentCopy.Agent3_TeamLeader2_Advance_Base = Nothing
                MainAgentCopy.Agent3_TeamLeader2_AdvanceMaxMonth = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_RepeatAgreement = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_NewAgreement = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_BillingMode_Year = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_BillingMode_Singel = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_BillingMode_Month = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                ' Cleared alongside the other Agent3_TeamLeader2 rates, so nothing of that group
                ' remains in the main record.
                MainAgentCopy.Agent3_Teamleader2_Prov_ToShedule = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_ProductionArticle = Nothing
                MainAgentCopy.Agent3_TeamLeader2_Prov_FlatRateArticle = Nothing

                ' Upseller1 and its team leaders are cleared from the main agent's record.
                MainAgentCopy.Upseller1 = Nothing

                ' The split was decided once from Item before this point. Clearing Upseller1_IdKey
                ' on the copy does not change CanUpseller1 or which role records are built.
                MainAgentCopy.Upseller1_IdKey = Nothing
                ' Upseller1's advance fields are cleared whether CanUpseller1 is True or False.
                ' The main record is built the same way for every combination that has at least
                ' one role.
                MainAgentCopy.Upseller1_Advance_Base = Nothing
                MainAgentCopy.Upseller1_AdvanceMaxMonth = Nothing
                MainAgentCopy.Upseller1_Prov_RepeatAgreement = Nothing
                MainAgentCopy.Upseller1_Prov_NewAgreement = Nothing
                ' Upseller1's six billing-mode rates go the same way as Agent3's. In Upseller1's
                ' record they fill the Agent1 billing-mode slots.
                MainAgentCopy.Upseller1_Prov_BillingMode_Year = Nothing
                MainAgentCopy.Upseller1_Prov_BillingMode_SingelSplit = Nothing
                MainAgentCopy.Upseller1_Prov_BillingMode_Singel = Nothing
                MainAgentCopy.Upseller1_Prov_BillingMode_Quarter = Nothing
                MainAgentCopy.Upseller1_Prov_BillingMode_Month = Nothing
                MainAgentCopy.Upseller1_Prov_BillingMode_HalfYear = Nothing
                MainAgentCopy.Upseller1_Prov_ToShedule = Nothing
                ' Upseller1's focus bonus rate and its team leaders' focus bonus rates are part of
                ' this group. In Upseller1's record they move into the three Agent1 focus bonus
                ' slots.
                MainAgentCopy.Upseller1_Prov_FocusBoni = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_FocusBoni = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_FocusBoni = Nothing
                MainAgentCopy.Upseller1_Prov_ProductionArticle = Nothing
                MainAgentCopy.Upseller1_Prov_FlatRateArticle = Nothing
                ' With only Upseller1 present, an Upseller1 limit of 600 appears as 300 in
                ' Upseller1's record. It does not appear in this one.
                MainAgentCopy.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                ' Team leader keys and objects of Upseller1 are cleared in pairs, as for Agent3.
                MainAgentCopy.Upseller1_TeamLeader1_IdKey = Nothing
                MainAgentCopy.Upseller1_TeamLeader1 = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_IdKey = Nothing
                MainAgentCopy.Upseller1_TeamLeader2 = Nothing

                ' These are the thirteen rate fields of Upseller1's first team leader. They match
                ' the run copied into TeamLeader1 in Upseller1's record.
                MainAgentCopy.Upseller1_TeamLeader1_Advance_Base = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_AdvanceMaxMonth = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_RepeatAgreement = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_NewAgreement = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_BillingMode_Year = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_BillingMode_Singel = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_BillingMode_Month = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                MainAgentCopy.Upseller1_Teamleader1_Prov_ToShedule = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_ProductionArticle = Nothing
                MainAgentCopy.Upseller1_TeamLeader1_Prov_FlatRateArticle = Nothing

                ' The same thirteen fields for Upseller1's second team leader. They match the
                ' TeamLeader2 run in Upseller1's record.
                MainAgentCopy.Upseller1_TeamLeader2_Advance_Base = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_AdvanceMaxMonth = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_RepeatAgreement = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_NewAgreement = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_BillingMode_Year = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_BillingMode_Singel = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_BillingMode_Month = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                MainAgentCopy.Upseller1_Teamleader2_Prov_ToShedule = Nothing
                MainAgentCopy.Upseller1_TeamLeader2_Prov_ProductionArticle = Nothing
                ' From here on the main record holds no Upseller1 data in any group.
                MainAgentCopy.Upseller1_TeamLeader2_Prov_FlatRateArticle = Nothing
                ' Upseller2 is cleared here, and its key, rates and team leaders below.
                MainAgentCopy.Upseller2 = Nothing
                '-------------------------------------------------------------------------------------------#
                MainAgentCopy.Upseller2_IdKey = Nothing
                ' Upseller2's advance base and maximum advance month are cleared whatever
                ' CanUpseller2 holds.
                MainAgentCopy.Upseller2_Advance_Base = Nothing
                MainAgentCopy.Upseller2_AdvanceMaxMonth = Nothing
                MainAgentCopy.Upseller2_Prov_RepeatAgreement = Nothing
                MainAgentCopy.Upseller2_Prov_NewAgreement = Nothing
                ' Upseller2's billing-mode run is cleared mode by mode, matching the six modes
                ' copied in Upseller2's record.
                MainAgentCopy.Upseller2_Prov_BillingMode_Year = Nothing
                MainAgentCopy.Upseller2_Prov_BillingMode_SingelSplit = Nothing
                MainAgentCopy.Upseller2_Prov_BillingMode_Singel = Nothing
                MainAgentCopy.Upseller2_Prov_BillingMode_Quarter = Nothing
                MainAgentCopy.Upseller2_Prov_BillingMode_Month = Nothing
                MainAgentCopy.Upseller2_Prov_BillingMode_HalfYear = Nothing
                MainAgentCopy.Upseller2_Prov_ToShedule = Nothing
                ' Upseller2's focus bonus rates for itself and its team leaders are cleared with
                ' its other rates.
                MainAgentCopy.Upseller2_Prov_FocusBoni = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_FocusBoni = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_FocusBoni = Nothing
                MainAgentCopy.Upseller2_Prov_ProductionArticle = Nothing
                MainAgentCopy.Upseller2_Prov_FlatRateArticle = Nothing
                ' Upseller2's own lower limit is cleared. Only Upseller2's record carries it, in
                ' its Agent1 limit slot.
                MainAgentCopy.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                ' Keys and objects of Upseller2's team leaders are cleared together.
                MainAgentCopy.Upseller2_TeamLeader1_IdKey = Nothing
                MainAgentCopy.Upseller2_TeamLeader1 = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_IdKey = Nothing
                MainAgentCopy.Upseller2_TeamLeader2 = Nothing

                ' The thirteen rate fields of Upseller2's first team leader. Upseller2's record
                ' copies them into TeamLeader1.
                MainAgentCopy.Upseller2_TeamLeader1_Advance_Base = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_AdvanceMaxMonth = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_RepeatAgreement = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_NewAgreement = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_BillingMode_Year = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_BillingMode_Singel = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_BillingMode_Month = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                MainAgentCopy.Upseller2_Teamleader1_Prov_ToShedule = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_ProductionArticle = Nothing
                MainAgentCopy.Upseller2_TeamLeader1_Prov_FlatRateArticle = Nothing

                ' The thirteen rate fields of Upseller2's second team leader, copied into
                ' TeamLeader2 in Upseller2's record.
                MainAgentCopy.Upseller2_TeamLeader2_Advance_Base = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_AdvanceMaxMonth = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_RepeatAgreement = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_NewAgreement = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_BillingMode_Year = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_BillingMode_Singel = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_BillingMode_Month = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                MainAgentCopy.Upseller2_Teamleader2_Prov_ToShedule = Nothing
                MainAgentCopy.Upseller2_TeamLeader2_Prov_ProductionArticle = Nothing
                ' All three role groups are now empty in the main record. Only the Agent1 fields
                ' and TeamLeader1 and TeamLeader2 remain as cloned from Item.
                MainAgentCopy.Upseller2_TeamLeader2_Prov_FlatRateArticle = Nothing

                ' Divided by the same main share as the amounts, so count and amounts of this
                ' record stay in proportion.
                MainAgentCopy.CountValue /= MainAgentDivisor

                ' The main record always goes into the list first, ahead of any role record.
                tmplist.Add(MainAgentCopy)
                '----------------------------------------------------------------------------------------------------------------

                '--- agent 3 -----------------------------------------------------------------------------------------------------
                If CanAgent3 = True Then
                    ' This is Agent3's record. It is cloned from Item, not from the main copy, so
                    ' its shares are divided from the undivided original values and its Agent3
                    ' fields are still filled when they are read.
                    Dim Agent3Copy As clsAgreementInfoWithAddInfos = Item.Clone

                    ' Agent1 is replaced only when an Agent3 object is loaded. The key on the next
                    ' line is taken over in either case.
                    If Agent3Copy.Agent3 IsNot Nothing Then
                        ' Agent1 receives a clone of the Agent3 object, the same way team leader
                        ' objects are taken over below. If Agent3 is Nothing and Agent3_IdKey is
                        ' 5, Agent1_Idkey becomes 5 while Agent1 keeps the object cloned from
                        ' Item.
                        Agent3Copy.Agent1 = Agent3Copy.Agent3.Clone
                    End If
                    ' Reads Agent3_IdKey from this copy, so this line must stay above the point
                    ' where the copy's Agent3 fields are cleared.
                    Agent3Copy.Agent1_Idkey = Agent3Copy.Agent3_IdKey

                    ' Marks which role this record stands for, since after the clearing below
                    ' Agent1 is the only agent left in it.
                    Agent3Copy.Agent1_IdKey_Type = enumAgent1IdKeyType.Agent3

                    '-- Splitt
                    Agent3Copy.PositionFullValue /= Agent3Divisor
                    ' This and the line above split by Agent3's share. 1000 becomes 500 when
                    ' Agent3 is the only extra role and 250 when all three are present.
                    Agent3Copy.PositionNettoFullValue /= Agent3Divisor

                    ' The Art values are divided from Item's full amounts, not from the main
                    ' record's. With all three roles present, an Art1_Value of 200 becomes 50 here
                    ' and 50 in the main record. Over the four records, 4 × 50 gives back 200.
                    If Agent3Copy.Art1_Value IsNot Nothing Then Agent3Copy.Art1_Value /= Agent3Divisor
                    ' Art2_Value takes Agent3's share. Left as Nothing when it was Nothing.
                    If Agent3Copy.Art2_Value IsNot Nothing Then Agent3Copy.Art2_Value /= Agent3Divisor
                    ' Art3_Value takes Agent3's share. Left as Nothing when it was Nothing.
                    If Agent3Copy.Art3_Value IsNot Nothing Then Agent3Copy.Art3_Value /= Agent3Divisor

                    ' With only Agent3 and Upseller2 present, an Incoming_RepeatPosition of 800
                    ' becomes 200 here, 200 in the main record and 400 in Upseller2's. The sum is
                    ' 800.
                    If Agent3Copy.Incoming_RepeatPosition IsNot Nothing Then Agent3Copy.Incoming_RepeatPosition /= Agent3Divisor
                    ' Incoming_SingelPosition is divided by Agent3's share only when it is set.
                    If Agent3Copy.Incoming_SingelPosition IsNot Nothing Then Agent3Copy.Incoming_SingelPosition /= Agent3Divisor


                    ' Agent3's advances and commission rates move into the Agent1 slots, read from
                    ' Item. Rates are taken over whole; only amounts, counts and limits are
                    ' divided.
                    Agent3Copy.Agent1_Advance_Base = Item.Agent3_Advance_Base
                    ' The main agent's value in Agent1 is overwritten. Code that reads
                    ' Agent1_AdvanceMaxMonth from this record sees Agent3's setting.
                    Agent3Copy.Agent1_AdvanceMaxMonth = Item.Agent3_AdvanceMaxMonth
                    Agent3Copy.Agent1_Prov_RepeatAgreement = Item.Agent3_Prov_RepeatAgreement
                    Agent3Copy.Agent1_Prov_NewAgreement = Item.Agent3_Prov_NewAgreement
                    ' Each billing-mode rate overwrites its Agent1 counterpart, even with Nothing
                    ' when Agent3 has no rate for that mode. None of the main agent's billing-mode
                    ' rates survives in this record.
                    Agent3Copy.Agent1_Prov_BillingMode_Year = Item.Agent3_Prov_BillingMode_Year
                    Agent3Copy.Agent1_Prov_BillingMode_SingelSplit = Item.Agent3_Prov_BillingMode_SingelSplit
                    Agent3Copy.Agent1_Prov_BillingMode_Singel = Item.Agent3_Prov_BillingMode_Singel
                    Agent3Copy.Agent1_Prov_BillingMode_Quarter = Item.Agent3_Prov_BillingMode_Quarter
                    Agent3Copy.Agent1_Prov_BillingMode_Month = Item.Agent3_Prov_BillingMode_Month
                    Agent3Copy.Agent1_Prov_BillingMode_HalfYear = Item.Agent3_Prov_BillingMode_HalfYear
                    ' Agent3's ToShedule value replaces the main agent's in Agent1.
                    Agent3Copy.Agent1_Prov_ToShedule = Item.Agent3_Prov_ToShedule
                    ' The three focus bonus rates fill the Agent1 focus bonus slots. The Agent1
                    ' team leader focus bonus slots then hold the rates of Agent3's team leaders,
                    ' matching the team leaders placed in TeamLeader1 and TeamLeader2 below.
                    Agent3Copy.Agent1_Prov_FocusBoni = Item.Agent3_Prov_FocusBoni
                    Agent3Copy.Agent1_TeamLeader1_Prov_FocusBoni = Item.Agent3_TeamLeader1_Prov_FocusBoni
                    Agent3Copy.Agent1_TeamLeader2_Prov_FocusBoni = Item.Agent3_TeamLeader2_Prov_FocusBoni

                    ' FocusBoni_Mvp still holds the full value cloned from Item, so this gives
                    ' Agent3's share independent of the main record.
                    Agent3Copy.FocusBoni_Mvp /= Agent3Divisor

                    ' Agent3's production and flat-rate article rates are taken over undivided. Of
                    ' the Agent1 rate fields set here, only the lower limit on the following lines
                    ' is divided.
                    Agent3Copy.Agent1_Prov_ProductionArticle = Item.Agent3_Prov_ProductionArticle
                    ' Together with the assignments above, all seventeen Agent3 rate and limit
                    ' fields cleared later in this block have first been moved into Agent1.
                    Agent3Copy.Agent1_Prov_FlatRateArticle = Item.Agent3_Prov_FlatRateArticle
                    ' The lower limit comes from Agent3's own limit, not from the main agent's,
                    ' and is divided by Agent3's share. A limit of 400 becomes 100 when all three
                    ' roles are present and 200 when Agent3 is the only extra role.
                    Agent3Copy.Agent1_Prov_ProductionFlatRateArticle_LowerLimit = Item.Agent3_Prov_ProductionFlatRateArticle_LowerLimit / Agent3Divisor

                    ' Counts take Agent3's share, the same divisor as its amounts.
                    Agent3Copy.CountValue /= Agent3Divisor

                    ' Agent3's first team leader goes into the TeamLeader1 slot. The key is always
                    ' copied, even when it is empty. The object is copied only when Item has one;
                    ' otherwise TeamLeader1 keeps the object cloned from Item.
                    Agent3Copy.TeamLeader1_IdKey = Item.Agent3_TeamLeader1_IdKey
                    ' When Item has no Agent3_TeamLeader1 object, TeamLeader1 still holds the main
                    ' agent's first team leader object, while TeamLeader1_IdKey holds Agent3's
                    ' key, which may be Nothing.
                    If Item.Agent3_TeamLeader1 IsNot Nothing Then
                        Agent3Copy.TeamLeader1 = Item.Agent3_TeamLeader1.Clone
                    End If
                    ' The team leader slots are overwritten one field at a time. Each of the
                    ' thirteen assignments also writes Nothing when Agent3's team leader has no
                    ' value, so none of the main agent's first team leader rates stays behind.
                    Agent3Copy.TeamLeader1_Advance_Base = Item.Agent3_TeamLeader1_Advance_Base
                    Agent3Copy.TeamLeader1_AdvanceMaxMonth = Item.Agent3_TeamLeader1_AdvanceMaxMonth
                    Agent3Copy.TeamLeader1_Prov_RepeatAgreement = Item.Agent3_TeamLeader1_Prov_RepeatAgreement
                    Agent3Copy.TeamLeader1_Prov_NewAgreement = Item.Agent3_TeamLeader1_Prov_NewAgreement
                    Agent3Copy.TeamLeader1_Prov_BillingMode_Year = Item.Agent3_TeamLeader1_Prov_BillingMode_Year
                    Agent3Copy.TeamLeader1_Prov_BillingMode_SingelSplit = Item.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit
                    ' Agent3's first team leader's Singel billing rate replaces the main agent's
                    ' team leader rate.
                    Agent3Copy.TeamLeader1_Prov_BillingMode_Singel = Item.Agent3_TeamLeader1_Prov_BillingMode_Singel
                    Agent3Copy.TeamLeader1_Prov_BillingMode_Quarter = Item.Agent3_TeamLeader1_Prov_BillingMode_Quarter
                    Agent3Copy.TeamLeader1_Prov_BillingMode_Month = Item.Agent3_TeamLeader1_Prov_BillingMode_Month
                    Agent3Copy.TeamLeader1_Prov_BillingMode_HalfYear = Item.Agent3_TeamLeader1_Prov_BillingMode_HalfYear
                    Agent3Copy.Teamleader1_Prov_ToShedule = Item.Agent3_Teamleader1_Prov_ToShedule
                    Agent3Copy.TeamLeader1_Prov_ProductionArticle = Item.Agent3_TeamLeader1_Prov_ProductionArticle
                    ' After this line the TeamLeader1 rates of Agent3's record belong entirely to
                    ' Agent3's first team leader.
                    Agent3Copy.TeamLeader1_Prov_FlatRateArticle = Item.Agent3_TeamLeader1_Prov_FlatRateArticle


                    ' Agent3's second team leader goes into the TeamLeader2 slot, by the same
                    ' rule: the key is always copied, the object only when present.
                    Agent3Copy.TeamLeader2_IdKey = Item.Agent3_TeamLeader2_IdKey
                    ' Same check as for the first team leader. TeamLeader2 changes only when Item
                    ' has an Agent3_TeamLeader2 object.
                    If Item.Agent3_TeamLeader2 IsNot Nothing Then
                        Agent3Copy.TeamLeader2 = Item.Agent3_TeamLeader2.Clone
                    End If
                    ' The thirteen TeamLeader2 fields are overwritten, with Nothing where Agent3's
                    ' second team leader has no value.
                    Agent3Copy.TeamLeader2_Advance_Base = Item.Agent3_TeamLeader2_Advance_Base
                    Agent3Copy.TeamLeader2_AdvanceMaxMonth = Item.Agent3_TeamLeader2_AdvanceMaxMonth
                    Agent3Copy.TeamLeader2_Prov_RepeatAgreement = Item.Agent3_TeamLeader2_Prov_RepeatAgreement
                    Agent3Copy.TeamLeader2_Prov_NewAgreement = Item.Agent3_TeamLeader2_Prov_NewAgreement
                    Agent3Copy.TeamLeader2_Prov_BillingMode_Year = Item.Agent3_TeamLeader2_Prov_BillingMode_Year
                    Agent3Copy.TeamLeader2_Prov_BillingMode_SingelSplit = Item.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit
                    Agent3Copy.TeamLeader2_Prov_BillingMode_Singel = Item.Agent3_TeamLeader2_Prov_BillingMode_Singel
                    Agent3Copy.TeamLeader2_Prov_BillingMode_Quarter = Item.Agent3_TeamLeader2_Prov_BillingMode_Quarter
                    Agent3Copy.TeamLeader2_Prov_BillingMode_Month = Item.Agent3_TeamLeader2_Prov_BillingMode_Month
                    Agent3Copy.TeamLeader2_Prov_BillingMode_HalfYear = Item.Agent3_TeamLeader2_Prov_BillingMode_HalfYear
                    Agent3Copy.Teamleader2_Prov_ToShedule = Item.Agent3_Teamleader2_Prov_ToShedule
                    Agent3Copy.TeamLeader2_Prov_ProductionArticle = Item.Agent3_TeamLeader2_Prov_ProductionArticle
                    ' With this line Agent3's record holds Agent3's team leaders in both team
                    ' leader slots.
                    Agent3Copy.TeamLeader2_Prov_FlatRateArticle = Item.Agent3_TeamLeader2_Prov_FlatRateArticle

                    ' Agent3's own fields are cleared only after they were copied into Agent1 and
                    ' the team leader slots, so each value is held once in this record.
                    Agent3Copy.Agent3_IdKey = Nothing
                    ' The Agent3 object is cleared after its clone went into Agent1 above. Moving
                    ' this clearing ahead of that assignment would leave Agent1 holding the main
                    ' agent's object.
                    Agent3Copy.Agent3 = Nothing
                    Agent3Copy.Agent3_Advance_Base = Nothing
                    Agent3Copy.Agent3_AdvanceMaxMonth = Nothing
                    Agent3Copy.Agent3_Prov_RepeatAgreement = Nothing
                    Agent3Copy.Agent3_Prov_NewAgreement = Nothing
                    Agent3Copy.Agent3_Prov_BillingMode_Year = Nothing
                    Agent3Copy.Agent3_Prov_BillingMode_SingelSplit = Nothing
                    Agent3Copy.Agent3_Prov_BillingMode_Singel = Nothing
                    Agent3Copy.Agent3_Prov_BillingMode_Quarter = Nothing
                    Agent3Copy.Agent3_Prov_BillingMode_Month = Nothing
                    Agent3Copy.Agent3_Prov_BillingMode_HalfYear = Nothing
                    Agent3Copy.Agent3_Prov_ToShedule = Nothing
                    ' The focus bonus rates were moved into Agent1 above, so clearing them here
                    ' leaves each rate in one place only.
                    Agent3Copy.Agent3_Prov_FocusBoni = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_FocusBoni = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_FocusBoni = Nothing
                    Agent3Copy.Agent3_Prov_ProductionArticle = Nothing
                    Agent3Copy.Agent3_Prov_FlatRateArticle = Nothing
                    ' Agent3's limit was read from Item above. Clearing the copy's value here does
                    ' not touch the divided limit already in Agent1.
                    Agent3Copy.Agent3_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    ' Agent3's team leader keys and objects are cleared, because their values now
                    ' sit in TeamLeader1 and TeamLeader2.
                    Agent3Copy.Agent3_TeamLeader1_IdKey = Nothing
                    Agent3Copy.Agent3_TeamLeader1 = Nothing
                    Agent3Copy.Agent3_TeamLeader2_IdKey = Nothing
                    Agent3Copy.Agent3_TeamLeader2 = Nothing

                    ' The thirteen fields copied into TeamLeader1 above are cleared from the
                    ' Agent3 group.
                    Agent3Copy.Agent3_TeamLeader1_Advance_Base = Nothing
                    Agent3Copy.Agent3_TeamLeader1_AdvanceMaxMonth = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_RepeatAgreement = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_NewAgreement = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_BillingMode_Year = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_BillingMode_Month = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    Agent3Copy.Agent3_Teamleader1_Prov_ToShedule = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_ProductionArticle = Nothing
                    Agent3Copy.Agent3_TeamLeader1_Prov_FlatRateArticle = Nothing

                    ' The thirteen fields copied into TeamLeader2 are cleared from the Agent3
                    ' group.
                    Agent3Copy.Agent3_TeamLeader2_Advance_Base = Nothing
                    Agent3Copy.Agent3_TeamLeader2_AdvanceMaxMonth = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_RepeatAgreement = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_NewAgreement = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_BillingMode_Year = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_BillingMode_Month = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    Agent3Copy.Agent3_Teamleader2_Prov_ToShedule = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_ProductionArticle = Nothing
                    Agent3Copy.Agent3_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Both upseller groups are cleared, so this record carries only Agent3's data
                    ' in the Agent1 and team leader slots.
                    Agent3Copy.Upseller1 = Nothing

                    ' Every returned record clears Upseller1_IdKey. Among the returned records,
                    ' only Upseller1's own record refers to Upseller1, and it does so through
                    ' Agent1_Idkey.
                    Agent3Copy.Upseller1_IdKey = Nothing
                    Agent3Copy.Upseller1_Advance_Base = Nothing
                    Agent3Copy.Upseller1_AdvanceMaxMonth = Nothing
                    Agent3Copy.Upseller1_Prov_RepeatAgreement = Nothing
                    Agent3Copy.Upseller1_Prov_NewAgreement = Nothing
                    Agent3Copy.Upseller1_Prov_BillingMode_Year = Nothing
                    Agent3Copy.Upseller1_Prov_BillingMode_SingelSplit = Nothing
                    Agent3Copy.Upseller1_Prov_BillingMode_Singel = Nothing
                    Agent3Copy.Upseller1_Prov_BillingMode_Quarter = Nothing
                    Agent3Copy.Upseller1_Prov_BillingMode_Month = Nothing
                    Agent3Copy.Upseller1_Prov_BillingMode_HalfYear = Nothing
                    Agent3Copy.Upseller1_Prov_ToShedule = Nothing
                    ' Upseller1's focus bonus rates are cleared, so Agent3's record carries only
                    ' Agent3's focus bonus rates in Agent1.
                    Agent3Copy.Upseller1_Prov_FocusBoni = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_FocusBoni = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_FocusBoni = Nothing
                    Agent3Copy.Upseller1_Prov_ProductionArticle = Nothing
                    Agent3Copy.Upseller1_Prov_FlatRateArticle = Nothing
                    ' Upseller1's lower limit is dropped. Agent3's record keeps only Agent3's
                    ' divided limit.
                    Agent3Copy.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    ' Upseller1's team leader keys and objects are cleared in pairs.
                    Agent3Copy.Upseller1_TeamLeader1_IdKey = Nothing
                    Agent3Copy.Upseller1_TeamLeader1 = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_IdKey = Nothing
                    Agent3Copy.Upseller1_TeamLeader2 = Nothing

                    ' Upseller1's first team leader group is cleared, the same run as in the main
                    ' record.
                    Agent3Copy.Upseller1_TeamLeader1_Advance_Base = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_AdvanceMaxMonth = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_RepeatAgreement = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_NewAgreement = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_BillingMode_Year = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_BillingMode_Month = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    Agent3Copy.Upseller1_Teamleader1_Prov_ToShedule = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_ProductionArticle = Nothing
                    Agent3Copy.Upseller1_TeamLeader1_Prov_FlatRateArticle = Nothing

                    ' Upseller1's second team leader group is cleared as well.
                    Agent3Copy.Upseller1_TeamLeader2_Advance_Base = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_AdvanceMaxMonth = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_RepeatAgreement = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_NewAgreement = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_BillingMode_Year = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_BillingMode_Month = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    Agent3Copy.Upseller1_Teamleader2_Prov_ToShedule = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_ProductionArticle = Nothing
                    Agent3Copy.Upseller1_TeamLeader2_Prov_FlatRateArticle = Nothing

                    '-------------------------------------------------------------------------------------------#

                    Agent3Copy.Upseller2 = Nothing

                    ' Upseller2's key is cleared, so Agent3's record refers to no upseller.
                    Agent3Copy.Upseller2_IdKey = Nothing
                    Agent3Copy.Upseller2_Advance_Base = Nothing
                    Agent3Copy.Upseller2_AdvanceMaxMonth = Nothing
                    Agent3Copy.Upseller2_Prov_RepeatAgreement = Nothing
                    Agent3Copy.Upseller2_Prov_NewAgreement = Nothing
                    Agent3Copy.Upseller2_Prov_BillingMode_Year = Nothing
                    Agent3Copy.Upseller2_Prov_BillingMode_SingelSplit = Nothing
                    Agent3Copy.Upseller2_Prov_BillingMode_Singel = Nothing
                    Agent3Copy.Upseller2_Prov_BillingMode_Quarter = Nothing
                    Agent3Copy.Upseller2_Prov_BillingMode_Month = Nothing
                    Agent3Copy.Upseller2_Prov_BillingMode_HalfYear = Nothing
                    Agent3Copy.Upseller2_Prov_ToShedule = Nothing
                    ' Upseller2's focus bonus rates are cleared with the rest of its group.
                    Agent3Copy.Upseller2_Prov_FocusBoni = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_FocusBoni = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_FocusBoni = Nothing
                    Agent3Copy.Upseller2_Prov_ProductionArticle = Nothing
                    Agent3Copy.Upseller2_Prov_FlatRateArticle = Nothing
                    ' Upseller2's lower limit is cleared. Only Upseller2's own record carries it.
                    Agent3Copy.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    ' Upseller2's team leader keys and objects are cleared together.
                    Agent3Copy.Upseller2_TeamLeader1_IdKey = Nothing
                    Agent3Copy.Upseller2_TeamLeader1 = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_IdKey = Nothing
                    Agent3Copy.Upseller2_TeamLeader2 = Nothing

                    ' Upseller2's first team leader group is cleared.
                    Agent3Copy.Upseller2_TeamLeader1_Advance_Base = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_AdvanceMaxMonth = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_RepeatAgreement = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_NewAgreement = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_BillingMode_Year = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_BillingMode_Month = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    Agent3Copy.Upseller2_Teamleader1_Prov_ToShedule = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_ProductionArticle = Nothing
                    Agent3Copy.Upseller2_TeamLeader1_Prov_FlatRateArticle = Nothing

                    ' Upseller2's second team leader group is cleared.
                    Agent3Copy.Upseller2_TeamLeader2_Advance_Base = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_AdvanceMaxMonth = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_RepeatAgreement = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_NewAgreement = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_BillingMode_Year = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_BillingMode_Month = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    Agent3Copy.Upseller2_Teamleader2_Prov_ToShedule = Nothing
                    Agent3Copy.Upseller2_TeamLeader2_Prov_ProductionArticle = Nothing
                    ' Agent3's record now holds data only in Agent1, TeamLeader1 and TeamLeader2,
                    ' with Agent1_IdKey_Type set to Agent3. Its amounts hold Agent3's share.
                    Agent3Copy.Upseller2_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Agent3's record follows the main record in the list.
                    tmplist.Add(Agent3Copy)
                End If
                '----------------------------------------------------------------------------------------------------------------

                '--- teamleader 1th -----------------------------------------------------------------------------------------------
                If CanUpseller1 = True Then
                    ' This is Upseller1's record. It is cloned from Item for the same reason as
                    ' Agent3's: the shares start from the original values and the Upseller1 fields
                    ' are still filled.
                    Dim Upseller1Copy As clsAgreementInfoWithAddInfos = Item.Clone

                    ' Agent1 is replaced only when an Upseller1 object is loaded. The key below is
                    ' taken over in either case.
                    If Upseller1Copy.Upseller1 IsNot Nothing Then
                        ' The Upseller1 object is cloned into Agent1, so in this record Agent1
                        ' stands for Upseller1. When the object is Nothing, Agent1 keeps the
                        ' object cloned from Item while Agent1_Idkey still takes Upseller1's key.
                        Upseller1Copy.Agent1 = Upseller1Copy.Upseller1.Clone
                    End If
                    ' Reads Upseller1_IdKey from this copy, so this line must stay above the point
                    ' where the copy's Upseller1 fields are cleared.
                    Upseller1Copy.Agent1_Idkey = Upseller1Copy.Upseller1_IdKey

                    ' Marks the record as Upseller1's, since after the clearing below Agent1 is
                    ' the only agent left in it.
                    Upseller1Copy.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller1

                    '-- Splitt
                    Upseller1Copy.PositionFullValue /= Upseller1Divisor
                    ' This and the line above split by Upseller1's share. 1000 becomes 500 with
                    ' Agent3 and Upseller1 only, and 250 when all three roles are present.
                    Upseller1Copy.PositionNettoFullValue /= Upseller1Divisor

                    ' With both upsellers present and no Agent3, an Art1_Value of 200 becomes 50
                    ' here, 100 in the main record and 50 in Upseller2's. The sum is 200.
                    If Upseller1Copy.Art1_Value IsNot Nothing Then Upseller1Copy.Art1_Value /= Upseller1Divisor
                    ' Art2_Value is divided by Upseller1's share only when it is set.
                    If Upseller1Copy.Art2_Value IsNot Nothing Then Upseller1Copy.Art2_Value /= Upseller1Divisor
                    ' Art3_Value is divided by Upseller1's share only when it is set.
                    If Upseller1Copy.Art3_Value IsNot Nothing Then Upseller1Copy.Art3_Value /= Upseller1Divisor

                    ' With only Agent3 and Upseller1 present, an Incoming_SingelPosition of 120
                    ' becomes 60 here and 30 in each of the main and Agent3 records.
                    If Upseller1Copy.Incoming_RepeatPosition IsNot Nothing Then Upseller1Copy.Incoming_RepeatPosition /= Upseller1Divisor
                    ' Incoming_SingelPosition is left as Nothing when Item had none.
                    If Upseller1Copy.Incoming_SingelPosition IsNot Nothing Then Upseller1Copy.Incoming_SingelPosition /= Upseller1Divisor

                    ' Upseller1's advances and commission rates move into the Agent1 slots, read
                    ' from Item. Rates are taken over whole; only amounts, counts and limits are
                    ' divided.
                    Upseller1Copy.Agent1_Advance_Base = Item.Upseller1_Advance_Base
                    ' Upseller1's maximum advance month replaces the main agent's value in Agent1.
                    Upseller1Copy.Agent1_AdvanceMaxMonth = Item.Upseller1_AdvanceMaxMonth
                    Upseller1Copy.Agent1_Prov_RepeatAgreement = Item.Upseller1_Prov_RepeatAgreement
                    Upseller1Copy.Agent1_Prov_NewAgreement = Item.Upseller1_Prov_NewAgreement
                    ' Each of the six billing-mode rates overwrites its Agent1 counterpart,
                    ' including with Nothing, so no main agent rate survives in this record.
                    Upseller1Copy.Agent1_Prov_BillingMode_Year = Item.Upseller1_Prov_BillingMode_Year
                    Upseller1Copy.Agent1_Prov_BillingMode_SingelSplit = Item.Upseller1_Prov_BillingMode_SingelSplit
                    Upseller1Copy.Agent1_Prov_BillingMode_Singel = Item.Upseller1_Prov_BillingMode_Singel
                    Upseller1Copy.Agent1_Prov_BillingMode_Quarter = Item.Upseller1_Prov_BillingMode_Quarter
                    Upseller1Copy.Agent1_Prov_BillingMode_Month = Item.Upseller1_Prov_BillingMode_Month
                    Upseller1Copy.Agent1_Prov_BillingMode_HalfYear = Item.Upseller1_Prov_BillingMode_HalfYear
                    ' Upseller1's ToShedule value replaces the main agent's in Agent1.
                    Upseller1Copy.Agent1_Prov_ToShedule = Item.Upseller1_Prov_ToShedule
                    ' The three focus bonus rates fill the Agent1 focus bonus slots. The team
                    ' leader focus bonus slots then match the Upseller1 team leaders placed below.
                    Upseller1Copy.Agent1_Prov_FocusBoni = Item.Upseller1_Prov_FocusBoni
                    Upseller1Copy.Agent1_TeamLeader1_Prov_FocusBoni = Item.Upseller1_TeamLeader1_Prov_FocusBoni
                    Upseller1Copy.Agent1_TeamLeader2_Prov_FocusBoni = Item.Upseller1_TeamLeader2_Prov_FocusBoni

                    ' FocusBoni_Mvp still holds the full value cloned from Item, so this gives
                    ' Upseller1's share independent of the other records.
                    Upseller1Copy.FocusBoni_Mvp /= Upseller1Divisor

                    ' The production and flat-rate article rates are taken over undivided. Only
                    ' the limit that follows is divided.
                    Upseller1Copy.Agent1_Prov_ProductionArticle = Item.Upseller1_Prov_ProductionArticle
                    Upseller1Copy.Agent1_Prov_FlatRateArticle = Item.Upseller1_Prov_FlatRateArticle
                    ' The lower limit comes from Upseller1's own limit and is divided by
                    ' Upseller1's share. A limit of 400 becomes 200 when Upseller1 takes half and
                    ' 100 when it takes a quarter.
                    Upseller1Copy.Agent1_Prov_ProductionFlatRateArticle_LowerLimit = Item.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit / Upseller1Divisor

                    ' Counts take Upseller1's share, the same divisor as its amounts.
                    Upseller1Copy.CountValue /= Upseller1Divisor

                    ' Upseller1's first team leader goes into the TeamLeader1 slot. The key is
                    ' always copied, the object only when Item has one.
                    Upseller1Copy.TeamLeader1_IdKey = Item.Upseller1_TeamLeader1_IdKey
                    ' When Item has no Upseller1_TeamLeader1 object, TeamLeader1 still holds the
                    ' main agent's first team leader object beside Upseller1's team leader key.
                    If Item.Upseller1_TeamLeader1 IsNot Nothing Then
                        Upseller1Copy.TeamLeader1 = Item.Upseller1_TeamLeader1.Clone
                    End If
                    ' All thirteen TeamLeader1 fields are overwritten, with Nothing where
                    ' Upseller1's team leader has no value.
                    Upseller1Copy.TeamLeader1_Advance_Base = Item.Upseller1_TeamLeader1_Advance_Base
                    Upseller1Copy.TeamLeader1_AdvanceMaxMonth = Item.Upseller1_TeamLeader1_AdvanceMaxMonth
                    Upseller1Copy.TeamLeader1_Prov_RepeatAgreement = Item.Upseller1_TeamLeader1_Prov_RepeatAgreement
                    Upseller1Copy.TeamLeader1_Prov_NewAgreement = Item.Upseller1_TeamLeader1_Prov_NewAgreement
                    Upseller1Copy.TeamLeader1_Prov_BillingMode_Year = Item.Upseller1_TeamLeader1_Prov_BillingMode_Year
                    Upseller1Copy.TeamLeader1_Prov_BillingMode_SingelSplit = Item.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit
                    Upseller1Copy.TeamLeader1_Prov_BillingMode_Singel = Item.Upseller1_TeamLeader1_Prov_BillingMode_Singel
                    Upseller1Copy.TeamLeader1_Prov_BillingMode_Quarter = Item.Upseller1_TeamLeader1_Prov_BillingMode_Quarter
                    Upseller1Copy.TeamLeader1_Prov_BillingMode_Month = Item.Upseller1_TeamLeader1_Prov_BillingMode_Month
                    Upseller1Copy.TeamLeader1_Prov_BillingMode_HalfYear = Item.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear
                    Upseller1Copy.Teamleader1_Prov_ToShedule = Item.Upseller1_Teamleader1_Prov_ToShedule
                    Upseller1Copy.TeamLeader1_Prov_ProductionArticle = Item.Upseller1_TeamLeader1_Prov_ProductionArticle
                    ' After this line the TeamLeader1 rates belong entirely to Upseller1's first
                    ' team leader.
                    Upseller1Copy.TeamLeader1_Prov_FlatRateArticle = Item.Upseller1_TeamLeader1_Prov_FlatRateArticle


                    ' Upseller1's second team leader goes into the TeamLeader2 slot, with the key
                    ' always copied and the object only when present.
                    Upseller1Copy.TeamLeader2_IdKey = Item.Upseller1_TeamLeader2_IdKey
                    ' TeamLeader2 is replaced only when Item has an Upseller1_TeamLeader2 object.
                    If Item.Upseller1_TeamLeader2 IsNot Nothing Then
                        Upseller1Copy.TeamLeader2 = Item.Upseller1_TeamLeader2.Clone
                    End If
                    ' The thirteen TeamLeader2 fields are overwritten from Upseller1's second team
                    ' leader.
                    Upseller1Copy.TeamLeader2_Advance_Base = Item.Upseller1_TeamLeader2_Advance_Base
                    Upseller1Copy.TeamLeader2_AdvanceMaxMonth = Item.Upseller1_TeamLeader2_AdvanceMaxMonth
                    Upseller1Copy.TeamLeader2_Prov_RepeatAgreement = Item.Upseller1_TeamLeader2_Prov_RepeatAgreement
                    Upseller1Copy.TeamLeader2_Prov_NewAgreement = Item.Upseller1_TeamLeader2_Prov_NewAgreement
                    Upseller1Copy.TeamLeader2_Prov_BillingMode_Year = Item.Upseller1_TeamLeader2_Prov_BillingMode_Year
                    Upseller1Copy.TeamLeader2_Prov_BillingMode_SingelSplit = Item.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit
                    Upseller1Copy.TeamLeader2_Prov_BillingMode_Singel = Item.Upseller1_TeamLeader2_Prov_BillingMode_Singel
                    Upseller1Copy.TeamLeader2_Prov_BillingMode_Quarter = Item.Upseller1_TeamLeader2_Prov_BillingMode_Quarter
                    Upseller1Copy.TeamLeader2_Prov_BillingMode_Month = Item.Upseller1_TeamLeader2_Prov_BillingMode_Month
                    Upseller1Copy.TeamLeader2_Prov_BillingMode_HalfYear = Item.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear
                    Upseller1Copy.Teamleader2_Prov_ToShedule = Item.Upseller1_Teamleader2_Prov_ToShedule
                    Upseller1Copy.TeamLeader2_Prov_ProductionArticle = Item.Upseller1_TeamLeader2_Prov_ProductionArticle
                    ' Both team leader slots now carry Upseller1's team leaders.
                    Upseller1Copy.TeamLeader2_Prov_FlatRateArticle = Item.Upseller1_TeamLeader2_Prov_FlatRateArticle


                    ' Agent3's group is cleared, since this record stands for Upseller1 alone.
                    Upseller1Copy.Agent3_IdKey = Nothing
                    ' Agent3's group is cleared here even when CanAgent3 was True. Agent3 has its
                    ' own record from the earlier block, so its data appears in no other record.
                    Upseller1Copy.Agent3 = Nothing
                    Upseller1Copy.Agent3_Advance_Base = Nothing
                    Upseller1Copy.Agent3_AdvanceMaxMonth = Nothing
                    Upseller1Copy.Agent3_Prov_RepeatAgreement = Nothing
                    Upseller1Copy.Agent3_Prov_NewAgreement = Nothing
                    Upseller1Copy.Agent3_Prov_BillingMode_Year = Nothing
                    Upseller1Copy.Agent3_Prov_BillingMode_SingelSplit = Nothing
                    Upseller1Copy.Agent3_Prov_BillingMode_Singel = Nothing
                    Upseller1Copy.Agent3_Prov_BillingMode_Quarter = Nothing
                    Upseller1Copy.Agent3_Prov_BillingMode_Month = Nothing
                    Upseller1Copy.Agent3_Prov_BillingMode_HalfYear = Nothing
                    Upseller1Copy.Agent3_Prov_ToShedule = Nothing
                    ' Agent3's focus bonus rates are cleared, so the only focus bonus rates left
                    ' in this record are Upseller1's in Agent1.
                    Upseller1Copy.Agent3_Prov_FocusBoni = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_FocusBoni = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_FocusBoni = Nothing
                    Upseller1Copy.Agent3_Prov_ProductionArticle = Nothing
                    Upseller1Copy.Agent3_Prov_FlatRateArticle = Nothing
                    ' Agent3's lower limit is cleared. Upseller1's record keeps only Upseller1's
                    ' divided limit.
                    Upseller1Copy.Agent3_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    ' Agent3's team leader keys and objects are cleared in pairs.
                    Upseller1Copy.Agent3_TeamLeader1_IdKey = Nothing
                    Upseller1Copy.Agent3_TeamLeader1 = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_IdKey = Nothing
                    Upseller1Copy.Agent3_TeamLeader2 = Nothing

                    ' Agent3's first team leader group is cleared.
                    Upseller1Copy.Agent3_TeamLeader1_Advance_Base = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_AdvanceMaxMonth = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_RepeatAgreement = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_NewAgreement = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_BillingMode_Year = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_BillingMode_Month = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    Upseller1Copy.Agent3_Teamleader1_Prov_ToShedule = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_ProductionArticle = Nothing
                    Upseller1Copy.Agent3_TeamLeader1_Prov_FlatRateArticle = Nothing

                    ' Agent3's second team leader group is cleared.
                    Upseller1Copy.Agent3_TeamLeader2_Advance_Base = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_AdvanceMaxMonth = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_RepeatAgreement = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_NewAgreement = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_BillingMode_Year = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_BillingMode_Month = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    Upseller1Copy.Agent3_Teamleader2_Prov_ToShedule = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_ProductionArticle = Nothing
                    Upseller1Copy.Agent3_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Upseller1's own fields are cleared after they were copied into Agent1 and
                    ' the team leader slots.
                    Upseller1Copy.Upseller1 = Nothing

                    ' Upseller1_IdKey is cleared only after Agent1_Idkey has taken its value. From
                    ' here on Upseller1 is known in this record through Agent1 alone.
                    Upseller1Copy.Upseller1_IdKey = Nothing
                    Upseller1Copy.Upseller1_Advance_Base = Nothing
                    Upseller1Copy.Upseller1_AdvanceMaxMonth = Nothing
                    Upseller1Copy.Upseller1_Prov_RepeatAgreement = Nothing
                    Upseller1Copy.Upseller1_Prov_NewAgreement = Nothing
                    Upseller1Copy.Upseller1_Prov_BillingMode_Year = Nothing
                    Upseller1Copy.Upseller1_Prov_BillingMode_SingelSplit = Nothing
                    Upseller1Copy.Upseller1_Prov_BillingMode_Singel = Nothing
                    Upseller1Copy.Upseller1_Prov_BillingMode_Quarter = Nothing
                    Upseller1Copy.Upseller1_Prov_BillingMode_Month = Nothing
                    Upseller1Copy.Upseller1_Prov_BillingMode_HalfYear = Nothing
                    Upseller1Copy.Upseller1_Prov_ToShedule = Nothing
                    ' The focus bonus rates were moved into Agent1 above, so clearing them here
                    ' leaves each rate in one place.
                    Upseller1Copy.Upseller1_Prov_FocusBoni = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_FocusBoni = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_FocusBoni = Nothing
                    Upseller1Copy.Upseller1_Prov_ProductionArticle = Nothing
                    Upseller1Copy.Upseller1_Prov_FlatRateArticle = Nothing
                    ' Upseller1's limit was read from Item above. Clearing it here leaves the
                    ' divided Agent1 limit unchanged.
                    Upseller1Copy.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    ' Upseller1's team leader keys and objects are cleared, because their values
                    ' now sit in the team leader slots.
                    Upseller1Copy.Upseller1_TeamLeader1_IdKey = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1 = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_IdKey = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2 = Nothing

                    ' The thirteen fields copied into TeamLeader1 are cleared from the Upseller1
                    ' group.
                    Upseller1Copy.Upseller1_TeamLeader1_Advance_Base = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_AdvanceMaxMonth = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_RepeatAgreement = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_NewAgreement = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_BillingMode_Year = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_BillingMode_Month = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    Upseller1Copy.Upseller1_Teamleader1_Prov_ToShedule = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_ProductionArticle = Nothing
                    Upseller1Copy.Upseller1_TeamLeader1_Prov_FlatRateArticle = Nothing

                    ' The thirteen fields copied into TeamLeader2 are cleared from the Upseller1
                    ' group.
                    Upseller1Copy.Upseller1_TeamLeader2_Advance_Base = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_AdvanceMaxMonth = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_RepeatAgreement = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_NewAgreement = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_BillingMode_Year = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_BillingMode_Month = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    Upseller1Copy.Upseller1_Teamleader2_Prov_ToShedule = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_ProductionArticle = Nothing
                    Upseller1Copy.Upseller1_TeamLeader2_Prov_FlatRateArticle = Nothing


                    ' Upseller2's group is cleared, since this record stands for Upseller1 alone.
                    Upseller1Copy.Upseller2 = Nothing

                    ' Upseller2's key is cleared, so only Upseller2's own record refers to it.
                    Upseller1Copy.Upseller2_IdKey = Nothing
                    Upseller1Copy.Upseller2_Advance_Base = Nothing
                    Upseller1Copy.Upseller2_AdvanceMaxMonth = Nothing
                    Upseller1Copy.Upseller2_Prov_RepeatAgreement = Nothing
                    Upseller1Copy.Upseller2_Prov_NewAgreement = Nothing
                    Upseller1Copy.Upseller2_Prov_BillingMode_Year = Nothing
                    Upseller1Copy.Upseller2_Prov_BillingMode_SingelSplit = Nothing
                    Upseller1Copy.Upseller2_Prov_BillingMode_Singel = Nothing
                    Upseller1Copy.Upseller2_Prov_BillingMode_Quarter = Nothing
                    Upseller1Copy.Upseller2_Prov_BillingMode_Month = Nothing
                    Upseller1Copy.Upseller2_Prov_BillingMode_HalfYear = Nothing
                    Upseller1Copy.Upseller2_Prov_ToShedule = Nothing
                    ' Upseller2's focus bonus rates are cleared with the rest of its group.
                    Upseller1Copy.Upseller2_Prov_FocusBoni = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_FocusBoni = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_FocusBoni = Nothing
                    Upseller1Copy.Upseller2_Prov_ProductionArticle = Nothing
                    Upseller1Copy.Upseller2_Prov_FlatRateArticle = Nothing
                    ' Upseller2's lower limit is cleared.
                    Upseller1Copy.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    ' Upseller2's team leader keys and objects are cleared together.
                    Upseller1Copy.Upseller2_TeamLeader1_IdKey = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1 = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_IdKey = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2 = Nothing

                    ' Upseller2's first team leader group is cleared.
                    Upseller1Copy.Upseller2_TeamLeader1_Advance_Base = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_AdvanceMaxMonth = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_RepeatAgreement = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_NewAgreement = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_BillingMode_Year = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_BillingMode_Month = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    Upseller1Copy.Upseller2_Teamleader1_Prov_ToShedule = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_ProductionArticle = Nothing
                    Upseller1Copy.Upseller2_TeamLeader1_Prov_FlatRateArticle = Nothing

                    ' Upseller2's second team leader group is cleared.
                    Upseller1Copy.Upseller2_TeamLeader2_Advance_Base = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_AdvanceMaxMonth = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_RepeatAgreement = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_NewAgreement = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_BillingMode_Year = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_BillingMode_Month = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    Upseller1Copy.Upseller2_Teamleader2_Prov_ToShedule = Nothing
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_ProductionArticle = Nothing
                    ' Upseller1's record is complete. Agent1 holds Upseller1, the team leader
                    ' slots hold Upseller1's team leaders, and the amounts hold Upseller1's share.
                    Upseller1Copy.Upseller2_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Upseller1's record follows the main record and Agent3's, if that one was
                    ' built.
                    tmplist.Add(Upseller1Copy)
                End If
                '----------------------------------------------------------------------------------------------------------------

                If CanUpseller2 = True Then
                    ' This is Upseller2's record. It is cloned from Item, so the shares start from
                    ' the original values and the Upseller2 fields are still filled.
                    Dim Upseller2Copy As clsAgreementInfoWithAddInfos = Item.Clone

                    ' Agent1 is replaced only when Item has an Upseller2 object. The key below is
                    ' taken over in either case.
                    If Item.Upseller2 IsNot Nothing Then
                        ' The check and the clone read Item.Upseller2 rather than the copy's
                        ' Upseller2 field. The result goes into Agent1 as in the other role
                        ' blocks.
                        Upseller2Copy.Agent1 = Item.Upseller2.Clone
                    End If
                    ' Reads Upseller2_IdKey from this copy, so this line must stay above the point
                    ' where the copy's Upseller2 fields are cleared.
                    Upseller2Copy.Agent1_Idkey = Upseller2Copy.Upseller2_IdKey

                    ' Marks the record as Upseller2's, since after the clearing below Agent1 is
                    ' the only agent left in it.
                    Upseller2Copy.Agent1_IdKey_Type = enumAgent1IdKeyType.Upseller2

                    '-- Splitt
                    Upseller2Copy.PositionFullValue /= Upseller2Divisor
                    ' This and the line above split by Upseller2's share. 1000 becomes 250 in
                    ' every listed combination that includes Upseller2.
                    Upseller2Copy.PositionNettoFullValue /= Upseller2Divisor

                    ' Upseller2's divisor is 4 only when Upseller1 is also present, otherwise 2.
                    ' An Art1_Value of 200 becomes 50 with both upsellers and 100 when Upseller2
                    ' is the only upseller, with or without Agent3.
                    If Upseller2Copy.Art1_Value IsNot Nothing Then Upseller2Copy.Art1_Value /= Upseller2Divisor
                    ' Art2_Value is divided by Upseller2's share only when it is set.
                    If Upseller2Copy.Art2_Value IsNot Nothing Then Upseller2Copy.Art2_Value /= Upseller2Divisor
                    ' Art3_Value is divided by Upseller2's share only when it is set.
                    If Upseller2Copy.Art3_Value IsNot Nothing Then Upseller2Copy.Art3_Value /= Upseller2Divisor

                    ' With Upseller2 as the only extra role, an Incoming_RepeatPosition of 300
                    ' becomes 150 here and 150 in the main record.
                    If Upseller2Copy.Incoming_RepeatPosition IsNot Nothing Then Upseller2Copy.Incoming_RepeatPosition /= Upseller2Divisor
                    ' Incoming_SingelPosition is left as Nothing when Item had none.
                    If Upseller2Copy.Incoming_SingelPosition IsNot Nothing Then Upseller2Copy.Incoming_SingelPosition /= Upseller2Divisor

                    ' Upseller2's advances and commission rates move into the Agent1 slots, read
                    ' from Item. Rates are taken over whole; only amounts, counts and limits are
                    ' divided.
                    Upseller2Copy.Agent1_Advance_Base = Item.Upseller2_Advance_Base
                    ' Upseller2's maximum advance month replaces the main agent's value in Agent1.
                    Upseller2Copy.Agent1_AdvanceMaxMonth = Item.Upseller2_AdvanceMaxMonth
                    Upseller2Copy.Agent1_Prov_RepeatAgreement = Item.Upseller2_Prov_RepeatAgreement
                    Upseller2Copy.Agent1_Prov_NewAgreement = Item.Upseller2_Prov_NewAgreement
                    ' Each billing-mode rate overwrites its Agent1 counterpart, including with
                    ' Nothing.
                    Upseller2Copy.Agent1_Prov_BillingMode_Year = Item.Upseller2_Prov_BillingMode_Year
                    Upseller2Copy.Agent1_Prov_BillingMode_SingelSplit = Item.Upseller2_Prov_BillingMode_SingelSplit
                    Upseller2Copy.Agent1_Prov_BillingMode_Singel = Item.Upseller2_Prov_BillingMode_Singel
                    Upseller2Copy.Agent1_Prov_BillingMode_Quarter = Item.Upseller2_Prov_BillingMode_Quarter
                    Upseller2Copy.Agent1_Prov_BillingMode_Month = Item.Upseller2_Prov_BillingMode_Month
                    Upseller2Copy.Agent1_Prov_BillingMode_HalfYear = Item.Upseller2_Prov_BillingMode_HalfYear
                    ' Upseller2's ToShedule value replaces the main agent's in Agent1.
                    Upseller2Copy.Agent1_Prov_ToShedule = Item.Upseller2_Prov_ToShedule
                    ' The three focus bonus rates fill the Agent1 focus bonus slots, matching the
                    ' Upseller2 team leaders placed below.
                    Upseller2Copy.Agent1_Prov_FocusBoni = Item.Upseller2_Prov_FocusBoni
                    Upseller2Copy.Agent1_TeamLeader1_Prov_FocusBoni = Item.Upseller2_TeamLeader1_Prov_FocusBoni
                    Upseller2Copy.Agent1_TeamLeader2_Prov_FocusBoni = Item.Upseller2_TeamLeader2_Prov_FocusBoni

                    ' FocusBoni_Mvp still holds the full value cloned from Item, so this gives
                    ' Upseller2's share independent of the other records.
                    Upseller2Copy.FocusBoni_Mvp /= Upseller2Divisor

                    ' Upseller2's production and flat-rate article rates are taken over undivided.
                    ' The limit that follows gives 200 from 400 when Upseller2 takes half and 100
                    ' when it takes a quarter.
                    Upseller2Copy.Agent1_Prov_ProductionArticle = Item.Upseller2_Prov_ProductionArticle
                    Upseller2Copy.Agent1_Prov_FlatRateArticle = Item.Upseller2_Prov_FlatRateArticle
                    ' The lower limit comes from Upseller2's own limit and is divided by
                    ' Upseller2's share. A limit of 400 becomes 100 in every combination listed
                    ' above that includes Upseller2.
                    Upseller2Copy.Agent1_Prov_ProductionFlatRateArticle_LowerLimit = Item.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit / Upseller2Divisor

                    ' Counts take Upseller2's share, the same divisor as its amounts.
                    Upseller2Copy.CountValue = Upseller2Copy.CountValue / Upseller2Divisor

                    ' Upseller2's first team leader goes into the TeamLeader1 slot. The key is
                    ' always copied, the object only when Item has one.
                    Upseller2Copy.TeamLeader1_IdKey = Item.Upseller2_TeamLeader1_IdKey
                    ' When Item has no Upseller2_TeamLeader1 object, TeamLeader1 still holds the
                    ' main agent's first team leader object beside Upseller2's key.
                    If Item.Upseller2_TeamLeader1 IsNot Nothing Then
                        Upseller2Copy.TeamLeader1 = Item.Upseller2_TeamLeader1.Clone
                    End If
                    ' All thirteen TeamLeader1 fields are overwritten, with Nothing where
                    ' Upseller2's team leader has no value.
                    Upseller2Copy.TeamLeader1_Advance_Base = Item.Upseller2_TeamLeader1_Advance_Base
                    Upseller2Copy.TeamLeader1_AdvanceMaxMonth = Item.Upseller2_TeamLeader1_AdvanceMaxMonth
                    Upseller2Copy.TeamLeader1_Prov_RepeatAgreement = Item.Upseller2_TeamLeader1_Prov_RepeatAgreement
                    Upseller2Copy.TeamLeader1_Prov_NewAgreement = Item.Upseller2_TeamLeader1_Prov_NewAgreement
                    Upseller2Copy.TeamLeader1_Prov_BillingMode_Year = Item.Upseller2_TeamLeader1_Prov_BillingMode_Year
                    Upseller2Copy.TeamLeader1_Prov_BillingMode_SingelSplit = Item.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit
                    Upseller2Copy.TeamLeader1_Prov_BillingMode_Singel = Item.Upseller2_TeamLeader1_Prov_BillingMode_Singel
                    Upseller2Copy.TeamLeader1_Prov_BillingMode_Quarter = Item.Upseller2_TeamLeader1_Prov_BillingMode_Quarter
                    Upseller2Copy.TeamLeader1_Prov_BillingMode_Month = Item.Upseller2_TeamLeader1_Prov_BillingMode_Month
                    Upseller2Copy.TeamLeader1_Prov_BillingMode_HalfYear = Item.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear
                    Upseller2Copy.Teamleader1_Prov_ToShedule = Item.Upseller2_Teamleader1_Prov_ToShedule
                    Upseller2Copy.TeamLeader1_Prov_ProductionArticle = Item.Upseller2_TeamLeader1_Prov_ProductionArticle
                    ' After this line the TeamLeader1 rates belong to Upseller2's first team
                    ' leader.
                    Upseller2Copy.TeamLeader1_Prov_FlatRateArticle = Item.Upseller2_TeamLeader1_Prov_FlatRateArticle


                    ' Upseller2's second team leader goes into the TeamLeader2 slot, with the key
                    ' always copied and the object only when present.
                    Upseller2Copy.TeamLeader2_IdKey = Item.Upseller2_TeamLeader2_IdKey
                    ' TeamLeader2 is replaced only when Item has an Upseller2_TeamLeader2 object.
                    If Item.Upseller2_TeamLeader2 IsNot Nothing Then
                        Upseller2Copy.TeamLeader2 = Item.Upseller2_TeamLeader2.Clone
                    End If
                    ' The thirteen TeamLeader2 fields are overwritten from Upseller2's second team
                    ' leader.
                    Upseller2Copy.TeamLeader2_Advance_Base = Item.Upseller2_TeamLeader2_Advance_Base
                    Upseller2Copy.TeamLeader2_AdvanceMaxMonth = Item.Upseller2_TeamLeader2_AdvanceMaxMonth
                    Upseller2Copy.TeamLeader2_Prov_RepeatAgreement = Item.Upseller2_TeamLeader2_Prov_RepeatAgreement
                    Upseller2Copy.TeamLeader2_Prov_NewAgreement = Item.Upseller2_TeamLeader2_Prov_NewAgreement
                    Upseller2Copy.TeamLeader2_Prov_BillingMode_Year = Item.Upseller2_TeamLeader2_Prov_BillingMode_Year
                    Upseller2Copy.TeamLeader2_Prov_BillingMode_SingelSplit = Item.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit
                    Upseller2Copy.TeamLeader2_Prov_BillingMode_Singel = Item.Upseller2_TeamLeader2_Prov_BillingMode_Singel
                    Upseller2Copy.TeamLeader2_Prov_BillingMode_Quarter = Item.Upseller2_TeamLeader2_Prov_BillingMode_Quarter
                    Upseller2Copy.TeamLeader2_Prov_BillingMode_Month = Item.Upseller2_TeamLeader2_Prov_BillingMode_Month
                    Upseller2Copy.TeamLeader2_Prov_BillingMode_HalfYear = Item.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear
                    Upseller2Copy.Teamleader2_Prov_ToShedule = Item.Upseller2_Teamleader2_Prov_ToShedule
                    Upseller2Copy.TeamLeader2_Prov_ProductionArticle = Item.Upseller2_TeamLeader2_Prov_ProductionArticle
                    ' Both team leader slots now carry Upseller2's team leaders.
                    Upseller2Copy.TeamLeader2_Prov_FlatRateArticle = Item.Upseller2_TeamLeader2_Prov_FlatRateArticle


                    ' Agent3's group is cleared, since this record stands for Upseller2 alone.
                    Upseller2Copy.Agent3_IdKey = Nothing
                    ' Agent3's group is cleared even when CanAgent3 was True. Agent3's data stays
                    ' in Agent3's own record only.
                    Upseller2Copy.Agent3 = Nothing
                    Upseller2Copy.Agent3_Advance_Base = Nothing
                    Upseller2Copy.Agent3_AdvanceMaxMonth = Nothing
                    Upseller2Copy.Agent3_Prov_RepeatAgreement = Nothing
                    Upseller2Copy.Agent3_Prov_NewAgreement = Nothing
                    Upseller2Copy.Agent3_Prov_BillingMode_Year = Nothing
                    Upseller2Copy.Agent3_Prov_BillingMode_SingelSplit = Nothing
                    Upseller2Copy.Agent3_Prov_BillingMode_Singel = Nothing
                    Upseller2Copy.Agent3_Prov_BillingMode_Quarter = Nothing
                    Upseller2Copy.Agent3_Prov_BillingMode_Month = Nothing
                    Upseller2Copy.Agent3_Prov_BillingMode_HalfYear = Nothing
                    Upseller2Copy.Agent3_Prov_ToShedule = Nothing
                    ' Agent3's focus bonus rates are cleared.
                    Upseller2Copy.Agent3_Prov_FocusBoni = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_FocusBoni = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_FocusBoni = Nothing
                    Upseller2Copy.Agent3_Prov_ProductionArticle = Nothing
                    Upseller2Copy.Agent3_Prov_FlatRateArticle = Nothing
                    ' Agent3's lower limit is cleared, so Agent1 holds the only limit in this
                    ' record.
                    Upseller2Copy.Agent3_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    ' Agent3's team leader keys and objects are cleared in pairs.
                    Upseller2Copy.Agent3_TeamLeader1_IdKey = Nothing
                    Upseller2Copy.Agent3_TeamLeader1 = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_IdKey = Nothing
                    Upseller2Copy.Agent3_TeamLeader2 = Nothing

                    ' Agent3's first team leader group is cleared.
                    Upseller2Copy.Agent3_TeamLeader1_Advance_Base = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_AdvanceMaxMonth = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_RepeatAgreement = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_NewAgreement = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_BillingMode_Year = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_BillingMode_Month = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    Upseller2Copy.Agent3_Teamleader1_Prov_ToShedule = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_ProductionArticle = Nothing
                    Upseller2Copy.Agent3_TeamLeader1_Prov_FlatRateArticle = Nothing

                    ' Agent3's second team leader group is cleared.
                    Upseller2Copy.Agent3_TeamLeader2_Advance_Base = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_AdvanceMaxMonth = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_RepeatAgreement = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_NewAgreement = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_BillingMode_Year = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_BillingMode_Month = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    Upseller2Copy.Agent3_Teamleader2_Prov_ToShedule = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_ProductionArticle = Nothing
                    Upseller2Copy.Agent3_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Upseller1's group is cleared, since this record stands for Upseller2 alone.
                    Upseller2Copy.Upseller1 = Nothing

                    ' Upseller1's key is cleared even when CanUpseller1 was True. Upseller1's own
                    ' record already carries its data.
                    Upseller2Copy.Upseller1_IdKey = Nothing
                    Upseller2Copy.Upseller1_Advance_Base = Nothing
                    Upseller2Copy.Upseller1_AdvanceMaxMonth = Nothing
                    Upseller2Copy.Upseller1_Prov_RepeatAgreement = Nothing
                    Upseller2Copy.Upseller1_Prov_NewAgreement = Nothing
                    Upseller2Copy.Upseller1_Prov_BillingMode_Year = Nothing
                    Upseller2Copy.Upseller1_Prov_BillingMode_SingelSplit = Nothing
                    Upseller2Copy.Upseller1_Prov_BillingMode_Singel = Nothing
                    Upseller2Copy.Upseller1_Prov_BillingMode_Quarter = Nothing
                    Upseller2Copy.Upseller1_Prov_BillingMode_Month = Nothing
                    Upseller2Copy.Upseller1_Prov_BillingMode_HalfYear = Nothing
                    Upseller2Copy.Upseller1_Prov_ToShedule = Nothing
                    ' Upseller1's focus bonus rates are cleared.
                    Upseller2Copy.Upseller1_Prov_FocusBoni = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_FocusBoni = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_FocusBoni = Nothing
                    Upseller2Copy.Upseller1_Prov_ProductionArticle = Nothing
                    Upseller2Copy.Upseller1_Prov_FlatRateArticle = Nothing
                    ' Upseller1's lower limit is cleared.
                    Upseller2Copy.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    ' Upseller1's team leader keys and objects are cleared together.
                    Upseller2Copy.Upseller1_TeamLeader1_IdKey = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1 = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_IdKey = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2 = Nothing

                    ' Upseller1's first team leader group is cleared.
                    Upseller2Copy.Upseller1_TeamLeader1_Advance_Base = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_AdvanceMaxMonth = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_RepeatAgreement = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_NewAgreement = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_BillingMode_Year = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_BillingMode_Month = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    Upseller2Copy.Upseller1_Teamleader1_Prov_ToShedule = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_ProductionArticle = Nothing
                    Upseller2Copy.Upseller1_TeamLeader1_Prov_FlatRateArticle = Nothing

                    ' Upseller1's second team leader group is cleared.
                    Upseller2Copy.Upseller1_TeamLeader2_Advance_Base = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_AdvanceMaxMonth = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_RepeatAgreement = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_NewAgreement = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_BillingMode_Year = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_BillingMode_Month = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    Upseller2Copy.Upseller1_Teamleader2_Prov_ToShedule = Nothing
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_ProductionArticle = Nothing
                    ' Upseller1's data is now absent from Upseller2's record.
                    Upseller2Copy.Upseller1_TeamLeader2_Prov_FlatRateArticle = Nothing


                    ' Upseller2's own fields are cleared after they were copied into Agent1 and
                    ' the team leader slots.
                    Upseller2Copy.Upseller2 = Nothing

                    ' Upseller2_IdKey is cleared after Agent1_Idkey has taken it. From here on
                    ' Upseller2 is known only through Agent1.
                    Upseller2Copy.Upseller2_IdKey = Nothing
                    Upseller2Copy.Upseller2_Advance_Base = Nothing
                    Upseller2Copy.Upseller2_AdvanceMaxMonth = Nothing
                    Upseller2Copy.Upseller2_Prov_RepeatAgreement = Nothing
                    Upseller2Copy.Upseller2_Prov_NewAgreement = Nothing
                    Upseller2Copy.Upseller2_Prov_BillingMode_Year = Nothing
                    Upseller2Copy.Upseller2_Prov_BillingMode_SingelSplit = Nothing
                    Upseller2Copy.Upseller2_Prov_BillingMode_Singel = Nothing
                    Upseller2Copy.Upseller2_Prov_BillingMode_Quarter = Nothing
                    Upseller2Copy.Upseller2_Prov_BillingMode_Month = Nothing
                    Upseller2Copy.Upseller2_Prov_BillingMode_HalfYear = Nothing
                    Upseller2Copy.Upseller2_Prov_ToShedule = Nothing
                    ' The focus bonus rates now sit only in the Agent1 slots.
                    Upseller2Copy.Upseller2_Prov_FocusBoni = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_FocusBoni = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_FocusBoni = Nothing
                    Upseller2Copy.Upseller2_Prov_ProductionArticle = Nothing
                    Upseller2Copy.Upseller2_Prov_FlatRateArticle = Nothing
                    ' Upseller2's limit was read from Item above. Clearing it here leaves the
                    ' divided Agent1 limit unchanged.
                    Upseller2Copy.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = Nothing


                    ' Upseller2's team leader keys and objects are cleared, because their values
                    ' now sit in the team leader slots.
                    Upseller2Copy.Upseller2_TeamLeader1_IdKey = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1 = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_IdKey = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2 = Nothing

                    ' The thirteen fields copied into TeamLeader1 are cleared from the Upseller2
                    ' group.
                    Upseller2Copy.Upseller2_TeamLeader1_Advance_Base = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_AdvanceMaxMonth = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_RepeatAgreement = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_NewAgreement = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_BillingMode_Year = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_BillingMode_Singel = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_BillingMode_Quarter = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_BillingMode_Month = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear = Nothing
                    Upseller2Copy.Upseller2_Teamleader1_Prov_ToShedule = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_ProductionArticle = Nothing
                    Upseller2Copy.Upseller2_TeamLeader1_Prov_FlatRateArticle = Nothing

                    ' The thirteen fields copied into TeamLeader2 are cleared from the Upseller2
                    ' group.
                    Upseller2Copy.Upseller2_TeamLeader2_Advance_Base = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_AdvanceMaxMonth = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_RepeatAgreement = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_NewAgreement = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_BillingMode_Year = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_BillingMode_Singel = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_BillingMode_Quarter = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_BillingMode_Month = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear = Nothing
                    Upseller2Copy.Upseller2_Teamleader2_Prov_ToShedule = Nothing
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_ProductionArticle = Nothing
                    ' Upseller2's record now carries Upseller2's data only through Agent1 and the
                    ' team leader slots, like the Agent3 and Upseller1 records.
                    Upseller2Copy.Upseller2_TeamLeader2_Prov_FlatRateArticle = Nothing

                    ' Upseller2's record is always the last one in the list.
                    tmplist.Add(Upseller2Copy)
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
